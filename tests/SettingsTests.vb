Imports Microsoft.Win32

''' <summary>The Tools and Settings window and its General, Themes, Tools and About pages.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub Entries_switch_pages_and_closing_only_hides()
        UI.Run(Sub()
                   Dim s As Hidden_Fixer.settings = Forms.settings
                   s.Show()
                   Assert.True(Forms.general.Visible)
                   Click(s.toolpic)
                   Assert.True(Forms.tool.Visible)
                   Assert.False(Forms.general.Visible)
                   ' The selected entry gets a background image and a WhiteSmoke label, and the
                   ' entry that was selected before loses its image.
                   Assert.NotNull(s.toolbutt.BackgroundImage)
                   Assert.Null(s.generalbutt.BackgroundImage)
                   Assert.Equal(Color.WhiteSmoke, s.toollab.ForeColor)
                   Click(s.aboutbutt)
                   Assert.True(Forms.about.Visible)
                   Assert.False(Forms.tool.Visible)
                   ' Closing the window by hand only hides it, so the instance and its pages
                   ' survive for the next Show.
                   s.Close()
                   Assert.False(s.Visible)
                   Assert.False(s.IsDisposed)
                   ' A Windows shutdown must not be cancelled, unlike an ordinary close.
                   Dim shutdown As New FormClosingEventArgs(CloseReason.WindowsShutDown, False)
                   Raise(s, "OnFormClosing", shutdown)
                   Assert.False(shutdown.Cancel)
               End Sub)
    End Sub

    <Fact>
    Public Sub General_boxes_are_saved_restored_and_guarded()
        UI.Run(Sub()
                   ' Values set before the page is shown must appear as ticks when it loads.
                   Settings.attrib_a = "true"
                   Settings.openafter = "true"
                   Forms.Main.Show()
                   Dim g As Hidden_Fixer.general = Forms.general
                   g.Show()
                   Assert.True(g.archivecheck.Checked)
                   Assert.True(g.opencheck.Checked)
                   Assert.False(g.readonlycheck.Checked)
                   ' These boxes change their setting without any message, which Seen.Count 0
                   ' confirms.
                   Click(g.readonlycheck)
                   Click(g.archivecheck)
                   Click(g.updatecheck)
                   Assert.Equal(0, Seen.Count)
                   Answer(Yes)
                   ' Ticking Hidden asks first, and Yes keeps the tick and stores "true".
                   Click(g.hiddencheck)
                   Assert.True(g.hiddencheck.Checked)
                   Assert.Equal("true", Settings.attrib_h)
                   Answer(No)
                   ' Ticking folders shows a warning, Seen(1) after the Hidden question; No leaves
                   ' attrib_dir "false".
                   Click(g.folderscheck)
                   Assert.Equal("false", Settings.attrib_dir)
                   Assert.StartsWith("Hidden Fixer 1.9: WARNING!", Seen(1))
                   ' The notify box shows or hides Main's notify button at once, without waiting
                   ' for a restart.
                   Click(g.notifycheck)
                   Assert.False(Forms.Main.notifybutt.Visible)
                   Click(g.notifycheck)
                   Assert.True(Forms.Main.notifybutt.Visible)
                   Settings.Save()
                   ' Save and Reload must bring back every changed value: attrib_r and autoupdate
                   ' are turned on, attrib_a is turned off, notifyicon is toggled twice back to
                   ' "true", and attrib_h is kept by the Yes answer.
                   Settings.Reload()
                   Assert.Equal({"true", "false", "true", "false", "true", "true"}, {Settings.attrib_r, Settings.attrib_a, Settings.autoupdate, Settings.attrib_dir, Settings.notifyicon, Settings.attrib_h})
                   ' textcol is never set here, so it still holds its default, and reading DimGray
                   ' after Save and Reload shows that an unchanged setting survives the round
                   ' trip, which MySettings_SettingsSaving arranges.
                   Assert.Equal(Color.DimGray, Settings.textcol)
               End Sub)
    End Sub

    <Fact>
    Public Sub Run_at_startup_writes_and_removes_the_Run_value()
        UI.Run(Sub()
                   Const run As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
                   ' The Run key is created first so the test does not depend on it already
                   ' existing in the registry.
                   Registry.LocalMachine.CreateSubKey(run).Close()
                   Dim g As Hidden_Fixer.general = Forms.general
                   g.Show()
                   Click(g.run_startupcheck)
                   Assert.Equal("true", Settings.winstartup)
                   ' Ticking writes a value named "Hidden Fixer" holding the program's path under
                   ' the machine-wide Run key, and unticking deletes it.
                   Assert.Equal(Application.ExecutablePath, Registry.LocalMachine.OpenSubKey(run).GetValue("Hidden Fixer"))
                   Click(g.run_startupcheck)
                   Assert.Equal("false", Settings.winstartup)
                   Assert.Null(Registry.LocalMachine.OpenSubKey(run).GetValue("Hidden Fixer"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Themes_change_Main_at_once_and_Default_restores()
        UI.Run(Sub()
                   Dim t As Hidden_Fixer.theme = Forms.theme
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   t.Show()
                   ' Each answer sets the picker's colour while its dialog is open and then closes
                   ' it with OK, so the button reads that colour back.
                   Dim colour = Function(c As Color) Sub(f As Form)
                                                        t.ColorPicker.Color = c
                                                        f.DialogResult = DialogResult.OK
                                                    End Sub
                   ' Four answers, taken in the order of the four button clicks below.
                   Answer(colour(Color.Blue), colour(Color.Green), colour(Color.Red), colour(Color.Purple))
                   t.loctextcol_cusbutt.PerformClick()
                   t.textcol_cusbutt.PerformClick()
                   t.framecol_normbutt.PerformClick()
                   t.backcol_clickbutt.PerformClick()
                   Assert.Equal(Color.Blue, main.locationlab.ForeColor)
                   Assert.Equal(Color.Blue, t.loctextcol_prev.BackColor)
                   Assert.Equal(Color.Green, main.cpu_title.ForeColor)
                   Assert.Equal(Color.Red, main.buttframe_top.BackColor)
                   Assert.Equal(Color.Purple, Settings.backcol_click)
                   ' A new pressed colour is only stored: the button keeps its normal colour until
                   ' it is pressed.
                   Assert.Equal(Color.Gainsboro, main.browsebutt.BackColor)
                   Dim img As String = Path.Combine(TempDir(), "bg.png")
                   Using b As New Bitmap(4, 4)
                       b.Save(img)
                   End Using
                   Answer(Pick(img))
                   t.backimg_cusbutt.PerformClick()
                   Assert.Equal(img, Settings.backimg)
                   Assert.NotNull(main.BackgroundImage)
                   ' The default image button clears both the stored path, to "", and Main's
                   ' image.
                   t.backimg_defbutt.PerformClick()
                   Assert.Null(main.BackgroundImage)
                   Assert.Equal("", Settings.backimg)
                   t.loctextcol_defbutt.PerformClick()
                   ' The button's default restores both its normal and its pressed colours, so
                   ' backcol_click returns to its default too.
                   t.browsebutt_defbutt.PerformClick()
                   Assert.Equal(Color.Firebrick, main.locationlab.ForeColor)
                   Assert.Equal(Color.FromArgb(221, 87, 87), main.buttframe_top.BackColor)
                   Assert.Equal(Color.FromArgb(127, 127, 127), Settings.backcol_click)
               End Sub)
    End Sub

    <Fact>
    Public Sub Tools_console_try_deploy_and_Hidden_Maker()
        UI.Run(Sub()
                   Dim t As Hidden_Fixer.tool = Forms.tool
                   t.Show()
                   Dim tried As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "HFconsole_try.bat")
                   ' The file is made longer than the script first, so an equal result shows it
                   ' was replaced whole.
                   File.WriteAllText(tried, New String("o"c, 5000))
                   Answer(OK)
                   t.tryconsole_butt.PerformClick()
                   Assert.Equal(t.hfconsole_box.Text, File.ReadAllText(tried))
                   ' The console script clears the hidden, system and read-only flags with attrib.
                   Assert.Contains("attrib -h -s -r", t.hfconsole_box.Text)
                   Dim d As String = TempDir()
                   Dim deployed As String = Path.Combine(d, "console.bat")
                   ' Pick answers the save dialog and OK the message after it; that message is
                   ' Seen(2), because the try's message and the save dialog come first.
                   Answer(Pick(deployed), OK)
                   t.deployconsole_butt.PerformClick()
                   Assert.Equal(t.hfconsole_box.Text, File.ReadAllText(deployed))
                   Assert.StartsWith("Hidden Fixer Tools: Hidden Fixer Console has been deployed", Seen(2))
                   t.hm_readonlycheck.Checked = True
                   t.browser.SelectedPath = d
                   ' One answer for the folder browser and one for the message, which is Seen(4),
                   ' the fifth dialog in this test.
                   Answer(OK, OK)
                   t.hm_browsebutt.PerformClick()
                   Assert.True(File.GetAttributes(d).HasFlag(FileAttributes.ReadOnly))
                   Assert.Equal("Hidden Maker: Your choosen directory has been added file attributes", Seen(4))
                   t.cpu_lab.Text = ""
                   ' The page has its own timer, which fills cpu_lab the same way as on Main.
                   Pump(2500, Function() t.cpu_lab.Text <> "")
                   Assert.Matches("^\d+%$", t.cpu_lab.Text)
                   ' net_lab shows only one of two words, whichever network check result the page
                   ' found.
                   Assert.Contains(t.net_lab.Text, {"Available", "Unavailable"})
               End Sub)
    End Sub

    ''' <summary>Under Mono, Process.Start of a page fails: each link reaches it all the same.</summary>
    <Fact>
    Public Sub About_links_hand_their_page_to_Process_Start()
        UI.Run(Sub()
                   Dim a As Hidden_Fixer.about = Forms.about
                   For Each c As Control In {a.fb_butt, a.youtube_lab, a.dev_twitter_pic, a.blogger_butt, a.dev_fb_lab, a.melrolin_logo}
                       ' Each click is expected to throw; Record.Exception returns the exception,
                       ' and a stack trace naming Process.Start shows the handler got as far as
                       ' starting the page.
                       Dim ex As Exception = Record.Exception(Sub() Click(c))
                       Assert.Contains("System.Diagnostics.Process.Start", ex.StackTrace)
                   Next
               End Sub)
    End Sub
End Class
