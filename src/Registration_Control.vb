''' <summary>
''' The licence check that the forms call. The product's registration code scheme is not part of
''' these files, so CheckCode accepts no code and the program stays the trial version. Rec records a
''' code under the Settings key only when CheckCode accepts it, and RegUser reads the recorded code
''' back through CheckCode, so a value written into the registry by hand registers nothing.
''' </summary>
Module Registration_Control

    Public Function RegUser() As Boolean
        Return CheckCode(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "RegistrationCode", ""))
    End Function

    Public Function CheckCode(ByVal code As String) As Boolean
        Return False
    End Function

    Public Function Rec(ByVal code As String) As Boolean
        If Not CheckCode(code) Then Return False
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "RegistrationCode", code)
        Return True
    End Function
End Module
