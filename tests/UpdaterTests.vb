Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>The updater against the update server stand-in, and the version rule it uses.</summary>
Public Class UpdaterTests

    ''' <summary>
    ''' Call only inside a UI.Run body, because Fresh resets the settings before the body starts,
    ''' which would drop this updater_url. Binding to port 0 lets the system choose a free port; the
    ''' probe is stopped so the server can take that port.
    ''' </summary>
    Private Shared Function Serve(version As String) As UpdateServer.UpdateServer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Settings("updater_url") = "http://127.0.0.1:" & port & "/updater.txt"
        Return New UpdateServer.UpdateServer(port, version)
    End Function

    <Fact>
    Public Sub Newer_means_a_greater_version_else_greater_text()
        UI.Run(Sub()
                   Dim newer As MethodInfo = GetType(Hidden_Fixer.updater).GetMethod("IsNewerVersion", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Dim u As Hidden_Fixer.updater = Forms.updater
                   ' "1.10" beats "1.9" because 10 > 9 as version parts, though it sorts lower as
                   ' text.
                   Assert.True(CBool(newer.Invoke(u, {"1.10", "1.9"})))
                   ' A trailing line feed must not make an equal version count as newer.
                   Assert.False(CBool(newer.Invoke(u, {"1.9" & vbLf, "1.9"})))
                   Assert.False(CBool(newer.Invoke(u, {"1.8", "1.9"})))
                   ' "beta" is not a version, so the text order decides, and "b" sorts after "1".
                   Assert.True(CBool(newer.Invoke(u, {"beta", "1.9"})))
               End Sub)
    End Sub

    <Fact>
    Public Sub Check_for_updates_answers_from_the_server()
        UI.Run(Sub()
                   Dim server As UpdateServer.UpdateServer = Serve("1.10")
                   Try
                       ' No turns down the update offered for 1.10; the check still runs to its
                       ' end.
                       Answer(No)
                       Click(Forms.tool.update_butt)
                       Pump(10000, Function() Seen.Count = 1 AndAlso Not Forms.updater.Visible)
                       Assert.Equal("Hidden Fixer 1.9 Updater: The newest version of Hidden Fixer is already available. Do you want to update now?", Seen(0))
                       ' Main's version label shows the server's version even when the update is
                       ' declined.
                       Assert.Equal("1.10", Forms.Main.versionlab.Text)
                       ' Same as the running 1.9 from the dialog title, so the updater reports no
                       ' newer version.
                       server.Version = "1.9"
                       Answer(OK)
                       Click(Forms.tool.update_butt)
                       Pump(10000, Function() Seen.Count = 2 AndAlso Not Forms.updater.Visible)
                       Assert.Equal("Hidden Fixer 1.9 Updater: You already have the newest version now. Thanks for keeping up-to-date!", Seen(1))
                   Finally
                       server.Stop()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub Automatic_check_at_start_speaks_only_of_a_newer_version()
        UI.Run(Sub()
                   Dim server As UpdateServer.UpdateServer = Serve("1.8")
                   Try
                       ' Fresh turned the automatic check off; it must be on before Main is shown.
                       Settings.autoupdate = "true"
                       Forms.Main.Show()
                       Pump(10000, Function() Forms.Main.versionlab.Text = "1.8")
                       ' Gives a late dialog time to appear, so the empty Seen proves 1.8 raised
                       ' none.
                       Pump(500)
                       Assert.Equal("1.8", Forms.Main.versionlab.Text)
                       Assert.Empty(Seen)
                       ' The next access to Forms.Main builds a new form, whose Show checks again.
                       Forms.Main = Nothing
                       server.Version = "2.0"
                       Answer(No)
                       Forms.Main.Show()
                       Pump(10000, Function() Seen.Count = 1)
                       Assert.StartsWith("Hidden Fixer 1.9 Updater: The newest version", Seen(0))
                   Finally
                       server.Stop()
                   End Try
               End Sub)
    End Sub
End Class
