''' <summary>Main window: start with saved settings, pressed colours, pages, tray.</summary>
Public Class MainTests

    ''' <summary>The English template with every text line marked "T ", as a translated pack.</summary>
    Friend Shared Function TranslatedPack(dir As String) As String
        ' Line ends are made LF before splitting, so no line keeps a trailing CR that would end up
        ' after the mark.
        Dim lines As String() = Hidden_Fixer.My.Resources.Resources.HiddenFixer_19_English.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
        For i As Integer = 2 To lines.Length - 1
            If lines(i) <> "" AndAlso Not lines(i).StartsWith("#") Then lines(i) = "T " & lines(i)
        Next
        Dim pack As String = Path.Combine(dir, "pack.txt")
        File.WriteAllText(pack, String.Join(vbCrLf, lines))
        Return pack
    End Function

    <Fact>
    Public Sub Start_applies_saved_colours_image_pack_and_notify_button()
        UI.Run(Sub()
                   Dim d As String = TempDir()
                   Dim img As String = Path.Combine(d, "bg.png")
                   ' A real image file is needed: Main_Load swallows any load error and would
                   ' leave BackgroundImage Nothing.
                   Using b As New Bitmap(4, 4)
                       b.Save(img)
                   End Using
                   Settings.loctextcol = Color.Blue
                   Settings.textcol = Color.Green
                   Settings.backcol = Color.Yellow
                   Settings.backimg = img
                   Settings.backcol_norm = Color.Red
                   Settings.textcol_norm = Color.White
                   Settings.framecol_norm = Color.Black
                   Settings.notifyicon = "false"
                   ' A lang other than "default" makes Main_Load load this pack, so the labels
                   ' start out marked.
                   Settings.lang = TranslatedPack(d)
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   Assert.Equal(Color.Blue, main.locationlab.ForeColor)
                   Assert.Equal(Color.Green, main.developerlab.ForeColor)
                   Assert.Equal(Color.Green, main.ram_title.ForeColor)
                   Assert.Equal(Color.Yellow, main.BackColor)
                   Assert.NotNull(main.BackgroundImage)
                   Assert.Equal(Color.Red, main.browsebutt.BackColor)
                   Assert.Equal(Color.White, main.browselab2.ForeColor)
                   Assert.Equal(Color.Black, main.buttframe_bottom.BackColor)
                   Assert.False(main.notifybutt.Visible)
                   Assert.Equal("T Browse and FIX NOW", main.browselab1.Text)
                   ' FixChoice has not been shown yet, but loading the pack at start relabels it
                   ' as well.
                   Assert.Equal("T Deep Recovery", Forms.FixChoice.deep_lab.Text)
                   Assert.Equal("1.9", main.versionlab.Text)
                   ' The label is cleared, then messages are pumped for up to 2500 ms until the
                   ' checker timer writes it. NextValue is a Single that is stored in an Integer,
                   ' so the text is whole digits and "%", such as "12%".
                   main.cpu_lab.Text = ""
                   Pump(2500, Function() main.cpu_lab.Text <> "")
                   Assert.Matches("^\d+%$", main.cpu_lab.Text)
                   Assert.Matches("^\d+%$", main.ram_lab.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Browse_button_takes_pressed_colours_while_held()
        UI.Run(Sub()
                   Settings.backcol_click = Color.Navy
                   Settings.textcol_click = Color.Orange
                   Settings.framecol_click = Color.Lime
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   ' OnMouseDown is protected, so it is raised by name. browselab2 is one of the
                   ' sources of browsebutt_MouseDown, so pressing the label recolours the whole
                   ' button.
                   Raise(main.browselab2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 3, 3, 0))
                   Assert.Equal(Color.Navy, main.browsebutt.BackColor)
                   Assert.Equal(Color.Orange, main.browselab1.ForeColor)
                   Assert.Equal(Color.Lime, main.buttframe_right.BackColor)
                   Raise(main.browselab2, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 3, 3, 0))
                   ' The _norm colours were not set in this test, so mouse up restores their
                   ' default values.
                   Assert.Equal(Color.Gainsboro, main.browsebutt.BackColor)
                   Assert.Equal(Color.FromArgb(25, 25, 25), main.browselab1.ForeColor)
                   Assert.Equal(Color.FromArgb(221, 87, 87), main.buttframe_right.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub Pictures_and_tray_menu_open_their_page()
        UI.Run(Sub()
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   ' After each opening action, the settings window must be visible and exactly
                   ' one of the five pages, the expected one, must be showing.
                   Dim check = Sub(open As Action, page As Form)
                                   open()
                                   Assert.True(Forms.settings.Visible)
                                   For Each p As Form In {Forms.general, Forms.language, Forms.theme, Forms.tool, Forms.about}
                                       Assert.Equal(p Is page, p.Visible)
                                   Next
                               End Sub
                   check(Sub() Click(main.languages_pic), Forms.language)
                   check(Sub() Click(main.settings_pic), Forms.general)
                   check(Sub() Click(main.Themes_pic), Forms.theme)
                   check(Sub() main.Tools_con.PerformClick(), Forms.tool)
                   check(Sub() main.Abouts_con.PerformClick(), Forms.about)
                   check(Sub() main.Languages_con.PerformClick(), Forms.language)
                   check(Sub() main.Generals_con.PerformClick(), Forms.general)
                   check(Sub() main.Themes_con.PerformClick(), Forms.theme)
               End Sub)
    End Sub

    <Fact>
    Public Sub Notify_button_sends_Main_to_tray_and_menu_brings_it_back_or_exits()
        UI.Run(Sub()
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   ' notifybutt shows the tray icon and hides Main without closing it.
                   Click(main.notifybutt)
                   Assert.True(main.Notification.Visible)
                   Assert.False(main.Visible)
                   main.launchcon.PerformClick()
                   Assert.True(main.Visible)
                   ' endcon hides the tray icon and closes Main, and a form shown with Show is
                   ' disposed when it closes.
                   main.endcon.PerformClick()
                   Assert.False(main.Notification.Visible)
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub
End Class
