' A stand-in for the management server's SOAP web service, not part of the program: starts the
' stand-in on the port given, else on the port of the program's ManagerUrl setting.

Module Program

    Sub Main(ByVal args As String())
        Using manager As New Manager()
            manager.Start(If(args.Length > 0, CInt(args(0)), SettingPort()))
            Console.WriteLine(manager.Url)
            ' Runs until the process is killed, or Enter on a terminal.
            If Console.IsInputRedirected Then Threading.Thread.Sleep(Threading.Timeout.Infinite) Else Console.ReadLine()
        End Using
    End Sub

    ' The port of ManagerUrl in ConsoleApplication9.exe.config, or 18080.
    Private Function SettingPort() As Integer
        Try
            Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(DSMWebServiceAPIService).Assembly.Location)
            Dim section = CType(config.GetSection("applicationSettings/ConsoleApplication9.My.MySettings"), Configuration.ClientSettingsSection)
            Return New Uri(section.Settings.Get("ManagerUrl").Value.ValueXml.InnerText).Port
        Catch ex As Exception When TypeOf ex Is NullReferenceException OrElse TypeOf ex Is Configuration.ConfigurationException OrElse TypeOf ex Is UriFormatException
            Return 18080
        End Try
    End Function

End Module
