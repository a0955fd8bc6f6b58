' Opens the About dialog as the YDDOM program does, after doing the installer's part:
' the licensee is written under the key that About_Form reads.
Module Program
    <STAThread()> Sub Main(ByVal args As String())
        'Usage: Example.exe [UserName [Organization]]
        Dim generalKey As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Talleto\YDDOM\2.0\General")
        If args.Length > 0 Then generalKey.SetValue("UserName", args(0))
        If args.Length > 1 Then generalKey.SetValue("Organization", args(1))
        generalKey.Close()

        Dim about As New About_Form()
        about.ShowDialog()
    End Sub
End Module
