' Stand-in for the device's owner-information settings screen, which this machine does not have.
' It writes a name and an e-mail into the current user's registry value ControlPanel\Owner "owner",
' in the device's layout that Form1_Load reads: two bytes a character, the name from byte 0 (36
' characters) and the e-mail from byte 566 (37 characters). Usage: OwnerInfo.exe "name" "e-mail"
Public Module OwnerInfo

    Sub Main(ByVal args As String())
        Dim owner(639) As Byte
        Dim name As Byte() = Text.Encoding.Unicode.GetBytes(args(0))
        Dim email As Byte() = Text.Encoding.Unicode.GetBytes(args(1))
        Array.Copy(name, 0, owner, 0, Math.Min(name.Length, 72))
        Array.Copy(email, 0, owner, 566, Math.Min(email.Length, 74))
        Registry.CurrentUser.CreateSubKey("ControlPanel\Owner").SetValue("owner", owner)
    End Sub

End Module
