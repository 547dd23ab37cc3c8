' A utility form that writes the console text box to a batch file, either running it from the
' Documents folder or saving it where the user chooses. It also refreshes CPU, memory and network
' labels on a timer, adds attributes to a chosen folder, and opens the updater form with its
' trigger set to "forced". Messages use built-in English when the lang setting is "default" and
' lines of Main.langbox otherwise; a failed lookup there shows nothing.
Imports System.IO

Public Class tool
    ''' <summary>
    ''' Shared by both batch-writing handlers, each of which opens and closes it within one click.
    ''' </summary>
    Dim wt As StreamWriter
    Dim path As String
    Dim CpuUsage As New PerformanceCounter("Processor", "% Processor Time", "_Total")
    Dim RamUsage As New PerformanceCounter("Memory", "% Committed Bytes In Use")
    Dim cpu As Integer
    Dim ram As Integer
    Private Sub tryconsole_butt_Click(sender As Object, e As EventArgs) Handles tryconsole_butt.Click
        Dim hfpath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\HFconsole_try.bat"
        Try
            ' Deleting first matters because File.AppendText would otherwise add the new text
            ' after the old file's contents.
            If My.Computer.FileSystem.FileExists(hfpath) = True Then
                Kill(hfpath)
            Else
            End If
            wt = File.AppendText(hfpath)
            wt.Write(Me.hfconsole_box.Text)
            wt.Close()
            ' Starting a .bat path runs it through its shell association; any error from deleting,
            ' writing or starting ends up in the message box.
            Process.Start(hfpath)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub deployconsole_butt_Click(sender As Object, e As EventArgs) Handles deployconsole_butt.Click
        Dim saving As DialogResult
        saving = Me.saveconsole_box.ShowDialog
        If saving = DialogResult.OK Then
            ' Same delete-then-append sequence as the try button, but with no Try, so a write
            ' error here is not caught in this handler.
            If My.Computer.FileSystem.FileExists(Me.saveconsole_box.FileName) = True Then
                Kill(Me.saveconsole_box.FileName)
            Else
            End If
            wt = File.AppendText(Me.saveconsole_box.FileName)
            wt.Write(Me.hfconsole_box.Text)
            wt.Close()
            If My.Settings.lang = "default" Then
                MsgBox("Hidden Fixer Console has been deployed at the choosen location here. You can use it once a file only then deploy another one by this program again whenever.", MsgBoxStyle.Information, "Hidden Fixer Tools")
            Else
                Try
                    ' If langbox has too few lines, the index error is swallowed and no
                    ' confirmation appears.
                    MsgBox(Main.langbox.Lines(350), MsgBoxStyle.Information, Main.langbox.Lines(347))
                Catch langEx As Exception

                End Try
            End If
        End If
    End Sub

    Private Sub tool_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.checker.Start()
    End Sub

    Private Sub checker_Tick(sender As Object, e As EventArgs) Handles checker.Tick
        ' NextValue returns a Single, and storing it in an Integer rounds to the nearest even
        ' value on ties (37.5 becomes 38, 36.5 becomes 36). The first reading of the processor
        ' counter is 0.
        cpu = CpuUsage.NextValue
        ram = RamUsage.NextValue
        Me.cpu_lab.Text = cpu & "%"
        Me.ram_lab.Text = ram & "%"
        If My.Computer.Network.IsAvailable = True Then
            Me.net_lab.Text = "Available"
        ElseIf My.Computer.Network.IsAvailable = False Then
            Me.net_lab.Text = "Unavailable"
        End If
    End Sub

    Private Sub hm_browsebutt_Click(sender As Object, e As EventArgs) Handles hm_browsebutt.Click
        Dim browsing As DialogResult
        browsing = Me.browser.ShowDialog
        If browsing = DialogResult.OK Then
            ' SelectedPath is a folder; each checked option re-reads the current attributes and
            ' ORs in one flag, so existing flags such as Directory are kept.
            path = Me.browser.SelectedPath
            Try
                If Me.hm_hiddencheck.Checked = True Then
                    File.SetAttributes(path, File.GetAttributes(path) Or IO.FileAttributes.Hidden)
                End If
                If Me.hm_archivecheck.Checked = True Then
                    File.SetAttributes(path, File.GetAttributes(path) Or IO.FileAttributes.Archive)
                End If
                If Me.hm_readonlycheck.Checked = True Then
                    File.SetAttributes(path, File.GetAttributes(path) Or IO.FileAttributes.ReadOnly)
                End If
                If My.Settings.lang = "default" Then
                    MsgBox("Your choosen directory has been added file attributes", MsgBoxStyle.Information, "Hidden Maker")
                Else
                    Try
                        MsgBox(Main.langbox.Lines(356), MsgBoxStyle.Information, Main.langbox.Lines(353))
                    Catch langEx As Exception

                    End Try
                End If
            Catch ex As Exception
                If My.Settings.lang = "default" Then
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Hidden Maker")
                Else
                    Try
                        MsgBox(ex.Message, MsgBoxStyle.Critical, Main.langbox.Lines(353))
                    Catch langEx As Exception

                    End Try
                End If

            End Try
        End If
    End Sub

    Private Sub updatebutt_Click(sender As Object, e As EventArgs) Handles update_butt.Click
        ' The trigger text is set before Show, so it is already in place when the updater form
        ' opens.
        updater.trigger.Text = "forced"
        updater.Show()
        updater.Focus()
    End Sub
End Class
