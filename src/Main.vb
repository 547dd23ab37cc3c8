Imports System.IO
''' <summary>
''' The main window. It applies the saved settings at start, runs the fix from the browse button or
''' the tray menu, and opens the Tools and Settings pages.
''' </summary>
Public Class Main
    Dim CpuUsage As New PerformanceCounter("Processor", "% Processor Time", "_Total")
    Dim RamUsage As New PerformanceCounter("Memory", "% Committed Bytes In Use")
    Dim cpu As Integer
    Dim ram As Integer

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The same assignments that the Themes page makes when a colour is chosen.
        locationlab.ForeColor = My.Settings.loctextcol
        developerlab.ForeColor = My.Settings.textcol
        cpu_title.ForeColor = My.Settings.textcol
        ram_title.ForeColor = My.Settings.textcol
        Me.BackColor = My.Settings.backcol
        Try
            If My.Settings.backimg <> "" Then
                Me.BackgroundImage = Image.FromStream(New MemoryStream(File.ReadAllBytes(My.Settings.backimg)))
            End If
        Catch ex As Exception

        End Try
        buttcolors(My.Settings.backcol_norm, My.Settings.textcol_norm, My.Settings.framecol_norm)
        notifybutt.Visible = My.Settings.notifyicon
        versionlab.Text = Application.ProductVersion
        If My.Settings.lang <> "default" Then
            Try
                language.loadlang()
            Catch ex As Exception

            End Try
        End If
        checker.Start()
        If My.Settings.autoupdate = "true" Then
            updater.trigger.Text = "auto"
            updater.Show()
        End If
    End Sub

    Private Sub buttcolors(back As Color, text As Color, frame As Color)
        browsebutt.BackColor = back
        browselab1.ForeColor = text
        browselab2.ForeColor = text
        buttframe_left.BackColor = frame
        buttframe_top.BackColor = frame
        buttframe_right.BackColor = frame
        buttframe_bottom.BackColor = frame
    End Sub

    ''' <summary>
    ''' The browse button takes the pressed colours while it is held down.
    ''' </summary>
    Private Sub browsebutt_MouseDown(sender As Object, e As MouseEventArgs) Handles browsebutt.MouseDown, browselab1.MouseDown, browselab2.MouseDown
        buttcolors(My.Settings.backcol_click, My.Settings.textcol_click, My.Settings.framecol_click)
    End Sub

    Private Sub browsebutt_MouseUp(sender As Object, e As MouseEventArgs) Handles browsebutt.MouseUp, browselab1.MouseUp, browselab2.MouseUp
        buttcolors(My.Settings.backcol_norm, My.Settings.textcol_norm, My.Settings.framecol_norm)
    End Sub

    Private Sub browsebutt_Click(sender As Object, e As EventArgs) Handles browsebutt.Click, browselab1.Click, browselab2.Click, browsecon.Click
        If browser.ShowDialog() <> DialogResult.OK Then Exit Sub
        If FixChoice.ShowDialog() <> DialogResult.OK Then Exit Sub
        waitingform.Show()
        waitingform.Refresh()
        Try
            fixfolder(browser.SelectedPath, FixChoice.deep)
            waitingform.Hide()
            If My.Settings.lang = "default" Then
                MsgBox("Your hidden files and folders have been fixed.", MsgBoxStyle.Information, "Hidden Fixer 1.9")
            Else
                Try
                    MsgBox(langbox.Lines(326), MsgBoxStyle.Information, langbox.Lines(323))
                Catch langEx As Exception

                End Try
            End If
            If My.Settings.openafter = "true" Then
                Process.Start(browser.SelectedPath)
            End If
        Catch ex As Exception
            waitingform.Hide()
            If My.Settings.lang = "default" Then
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Hidden Fixer 1.9")
            Else
                Try
                    MsgBox(ex.Message, MsgBoxStyle.Critical, langbox.Lines(323))
                Catch langEx As Exception

                End Try
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Removes the attributes that the General page asks for from the items in path, and from every
    ''' depth below it when deep is True. Folders are changed only when attrib_dir is "true". An
    ''' item that can't be listed or changed is passed over; only an unreadable path itself throws.
    ''' </summary>
    Friend Sub fixfolder(path As String, deep As Boolean)
        Dim remove As FileAttributes = 0
        If My.Settings.attrib_r = "true" Then remove = remove Or FileAttributes.ReadOnly
        If My.Settings.attrib_a = "true" Then remove = remove Or FileAttributes.Archive
        If My.Settings.attrib_h = "true" Then remove = remove Or FileAttributes.Hidden
        If My.Settings.attrib_s = "true" Then remove = remove Or FileAttributes.System
        For Each item As String In Directory.GetFileSystemEntries(path)
            Dim isdir As Boolean = Directory.Exists(item)
            If Not isdir OrElse My.Settings.attrib_dir = "true" Then
                Try
                    File.SetAttributes(item, File.GetAttributes(item) And Not remove)
                Catch ex As Exception

                End Try
            End If
            ' A folder that could not be changed is still gone into.
            If isdir AndAlso deep Then
                Try
                    fixfolder(item, True)
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub

    Private Sub settings_pic_Click(sender As Object, e As EventArgs) Handles settings_pic.Click, Generals_con.Click
        settings.Show()
        settings.generallab_Click(sender, e)
    End Sub

    Private Sub languages_pic_Click(sender As Object, e As EventArgs) Handles languages_pic.Click, Languages_con.Click
        settings.Show()
        settings.languagelab_Click(sender, e)
    End Sub

    Private Sub Themes_pic_Click(sender As Object, e As EventArgs) Handles Themes_pic.Click, Themes_con.Click
        settings.Show()
        settings.themelab_Click(sender, e)
    End Sub

    Private Sub Tools_con_Click(sender As Object, e As EventArgs) Handles Tools_con.Click
        settings.Show()
        settings.toollab_Click(sender, e)
    End Sub

    Private Sub Abouts_con_Click(sender As Object, e As EventArgs) Handles Abouts_con.Click
        settings.Show()
        settings.aboutlab_Click(sender, e)
    End Sub

    Private Sub Settings_con_Click(sender As Object, e As EventArgs) Handles Settings_con.Click
        settings.Show()
    End Sub

    Private Sub notifybutt_Click(sender As Object, e As EventArgs) Handles notifybutt.Click
        Notification.Visible = True
        Me.Hide()
    End Sub

    Private Sub launchcon_Click(sender As Object, e As EventArgs) Handles launchcon.Click, Notification.MouseDoubleClick
        Me.Show()
    End Sub

    ''' <summary>
    ''' Closing the main window ends the program, and My.Application saves the settings then.
    ''' </summary>
    Private Sub endcon_Click(sender As Object, e As EventArgs) Handles endcon.Click
        Notification.Visible = False
        Me.Close()
    End Sub

    Private Sub checker_Tick(sender As Object, e As EventArgs) Handles checker.Tick
        cpu = CpuUsage.NextValue
        ram = RamUsage.NextValue
        cpu_lab.Text = cpu & "%"
        ram_lab.Text = ram & "%"
    End Sub
End Class
