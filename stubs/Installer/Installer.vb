' Stand-in for the @WorkTools Windows installer: writes the registry values an install leaves
' under HKLM\Software\DordeTia Software\@WorkTools (Mono keeps the registry in files). It writes no
' serial: the program starts its own trial on the first run.
'   mono Installer.exe [Access|SQL] [user name] [company name]
Imports Microsoft.Win32

Module Installer

    Sub Main(ByVal args As String())
        Dim strType As String = "Access"
        If args.Length > 0 Then strType = args(0)
        If strType <> "Access" AndAlso strType <> "SQL" Then
            Console.Error.WriteLine("usage: Installer.exe [Access|SQL] [user name] [company name]")
            Environment.Exit(2)
        End If
        Dim dp As New DPAPIHelper.DataProtection("@WorkTools")
        Dim strRoot As String = "Software\DordeTia Software\@WorkTools"

        Using objKey As RegistryKey = Registry.LocalMachine.CreateSubKey(strRoot & "\Settings")
            objKey.SetValue("Type", dp.Encrypt(strType, DPAPIHelper.DataProtection.Store.USE_MACHINE_STORE))
            objKey.SetValue("Popup", "True")
        End Using
        Using objKey As RegistryKey = Registry.LocalMachine.CreateSubKey(strRoot & "\Registration")
            objKey.SetValue("FS", "1")
            objKey.SetValue("SerialNum", "")
            objKey.SetValue("UserName", If(args.Length > 1, args(1), Environment.UserName))
            objKey.SetValue("CompanyName", If(args.Length > 2, args(2), ""))
        End Using
        Console.WriteLine("@WorkTools (" & strType & " edition) installed.")
    End Sub

End Module
