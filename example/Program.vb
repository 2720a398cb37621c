' Example host: loads appControler as an application does and runs the job named by its first
' argument.
Module Program
    <STAThread>
    Function Main(ByVal args() As String) As Integer
        Dim app As New appControler.appControler(ConfigurationManager.AppSettings("ApplicationUsername"), ConfigurationManager.AppSettings("ApplicationPassword"), ConfigurationManager.AppSettings("ConnectionString"))
        Dim Abilities() As UserAbility = {New UserAbility With {.Id = 1, .AbibilityTitle = "فروش"}, New UserAbility With {.Id = 2, .AbibilityTitle = "گزارش ها"}}
        Dim isTrial As Boolean
        Select Case If(args.Length > 0, args(0), "")
            Case "register"
                Console.WriteLine("Registered: " & app.ShowRegistration("برنامه نمونه", Abilities, isTrial) & ", trial: " & isTrial)
            Case "pezeshkyar"
                Console.WriteLine("Registered: " & app.ShowPezeshkyarRegistration("برنامه نمونه", Abilities, isTrial) & ", trial: " & isTrial)
            Case "offline"
                Console.WriteLine("Registered: " & app.ShowOfflineRegistration())
            Case "support"
                ' Under Mono a service call made on the screen's own thread waits for the Windows
                ' Forms synchronization context that it blocks, so none is installed.
                WindowsFormsSynchronizationContext.AutoInstall = False
                app.ShowSupport()
            Case "backup"
                Console.WriteLine("Backup: " & app.get_backup(args(1), args(2), CByte(args(3))))
            Case "restore"
                Console.WriteLine("Restore: " & app.UseBackUp(args(1), args(2), CByte(args(3))))
            Case Else
                Console.WriteLine("Example register | pezeshkyar | offline | support | backup FILE OUT PASS | restore FILE OUT PASS")
                Return 1
        End Select
        Return 0
    End Function
End Module
