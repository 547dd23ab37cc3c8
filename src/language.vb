' Runs the form that switches the program's interface language between built-in English text and a
' pack file of one string per line. Importing copies the chosen file to the temp folder, stores
' that path in My.Settings.lang and calls loadlang, which reads the file into Main's langbox and
' assigns its lines by fixed index to controls on Main, FixChoice, settings, general, this form,
' theme, tool, about and waitingform. The default button writes hard-coded English to the same
' controls and stores "default" in My.Settings.lang. A preview box holds a built-in English
' template that the open and save buttons write to disk as a starting point for new packs.
Imports System.IO
Public Class language
    ''' <summary>
    ''' Writer shared by the open and save handlers; each handler closes it right after writing, so
    ''' it never stays open between clicks.
    ''' </summary>
    Dim wt As StreamWriter
    ''' <summary>
    ''' langstream and langreader are created fresh on each loadlang call and closed before loadlang
    ''' relabels anything.
    ''' </summary>
    Dim langstream As FileStream
    Dim langreader As StreamReader
    Dim langencoding As System.Text.Encoding
    ''' <summary>
    ''' One dialog kept for the life of the form, so loadlang's caller resets its Title and Filter
    ''' on every import instead of relying on earlier values.
    ''' </summary>
    Dim opD As New OpenFileDialog
    Dim langfile As String = Nothing
    Private Sub language_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The preview always starts from the built-in English template resource, whatever language
        ' is active, so the open and save buttons export that text unless the user edits the box
        ' first.
        lang_prev_box.Text = My.Resources.HiddenFixer_19_English

    End Sub
    Private Sub open_butt_Click(sender As Object, e As EventArgs) Handles open_butt.Click
        ' The template goes into the user's Documents folder under a fixed file name, so each
        ' click replaces the same file.
        Dim templatepath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\HiddenFixer_19_English.txt"
        Try
            ' File.AppendText adds to an existing file, so deleting the old copy first is what
            ' makes the write below replace its contents rather than stacking a second template on
            ' the first.
            If My.Computer.FileSystem.FileExists(templatepath) = False Then
                GoTo xx
            Else
                Kill(templatepath)
            End If
xx:
            wt = File.AppendText(templatepath)
            wt.Write(lang_prev_box.Text)
            wt.Close()
            ' Starting a .txt path hands it to the shell, which opens it in the program associated
            ' with text files.
            Process.Start(templatepath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub save_butt_Click(sender As Object, e As EventArgs) Handles save_butt.Click
        If save_dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Same delete-then-append pattern as the open button, so saving over an existing
                ' file replaces its contents; an error from the delete, for example a read-only
                ' target, is shown in a message box and nothing is written.
                If My.Computer.FileSystem.FileExists(save_dialog.FileName) = False Then
MAC:
                Else
                    Kill(save_dialog.FileName)
                End If
                wt = File.AppendText(save_dialog.FileName)
                wt.Write(lang_prev_box.Text)
                wt.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub langstat_SizeChanged(sender As Object, e As EventArgs) Handles langstat.SizeChanged
        ' Centres the label horizontally inside a 128-pixel-wide area at y 3. The division gives a
        ' Double that is converted to Integer with round-half-to-even: width 40 gives x 44, width
        ' 41 gives 43.5 which becomes 44, width 43 gives 42.5 which becomes 42.
        langstat.Location = New Point(((128 - langstat.Width) / 2), 3)
    End Sub

    Private Sub langstatfull_SizeChanged(sender As Object, e As EventArgs) Handles langstatfull.SizeChanged
        ' Same centring rule as langstat over the same 128-pixel width, but at y 61 so the full
        ' language name sits below the short code.
        langstatfull.Location = New Point(((128 - langstatfull.Width) / 2), 61)
    End Sub

    Private Sub downloadlangbutt_Click(sender As Object, e As EventArgs) Handles downloadlangbutt.Click
        ' The page address is handed to the shell, which opens it in the default browser; no check
        ' is made that it loads.
        Process.Start("http://langpacks.example/p/language-packs.html")
    End Sub

    Private Sub defaultlangbutt_Click(sender As Object, e As EventArgs) Handles defaultlangbutt.Click
        ' "default" is the sentinel stored in My.Settings.lang for the built-in English text; any
        ' other value is taken as the path of a pack file.
        If My.Settings.lang = "default" Then
            MsgBox("Sorry, you already defaulted language settings", MsgBoxStyle.OkOnly, "Hidden Fixer 1.9")
        Else
            Try
                ' Only reached when a pack is active, so the confirmation prompt and its title are
                ' taken from pack indices 344 and 341; a pack shorter than 345 lines throws here
                ' and the catch below shows the message instead.
                If MsgBox(Main.langbox.Lines(344), MsgBoxStyle.YesNo, Main.langbox.Lines(341)) = MsgBoxResult.Yes Then
                    ' The setting is switched before the controls are relabelled, so if a later
                    ' assignment throws, the setting already says "default" while some controls
                    ' still show pack text.
                    My.Settings.lang = "default"
                    ' Each block below sets the same controls that loadlang sets, in English. A
                    ' control added to loadlang needs a matching line here, or it keeps the pack's
                    ' text after a reset.
                    With Main
                        .locationlab.Text = "Hidden Fixer 1.9"
                        .describer.SetToolTip(.settings_pic, "Tools and Settings")
                        .describer.SetToolTip(.languages_pic, "Languages")
                        .describer.SetToolTip(.Themes_pic, "Themes")
                        .browselab1.Text = "Browse and FIX NOW"
                        .browselab2.Text = "ONE Click - All Clear"
                        .cpu_title.Text = "CPU :"
                        .ram_title.Text = "RAM :"
                        .developerlab.Text = "Privilor Ralnotor, Developer"
                        .browsecon.Text = "Browse and FIX NOW"
                        .launchcon.Text = "Launch Program"
                        .Settings_con.Text = "Settings"
                        .Generals_con.Text = "Generals"
                        .Languages_con.Text = "Languages"
                        .Themes_con.Text = "Themes"
                        .Tools_con.Text = "Tools"
                        .Abouts_con.Text = "Abouts"
                        .endcon.Text = "Exit Program"
                        .Closecon.Text = "Close Menu"
                        .browser.Description = "Choose your path to fix hidden files and folders."
                        .share_lab.Text = "Share To Your Friends"
                    End With
                    With FixChoice
                        .reg_lab.Text = "Regular Recovery"
                        .deep_lab.Text = "Deep Recovery"
                        .cancel_lab.Text = "Cancel"
                    End With
                    With settings
                        .Text = "Tools and Settings"
                        .generallab.Text = "Generals"
                        .languagelab.Text = "Languages"
                        .themelab.Text = "Themes"
                        .toollab.Text = "Tools"
                        .aboutlab.Text = "Abouts"
                    End With
                    With general
                        .optiongroup.Text = "Options"
                        .attributegroup.Text = "Attributes"
                        .run_startupcheck.Text = "Run at Windows Startup"
                        .notifycheck.Text = "Enable notification icon"
                        .updatecheck.Text = "Automatically update when newer version is available"
                        .opencheck.Text = "Open chosen directory location after fixed"
                        .readonlycheck.Text = "Fix 'Read-Only' file attribute"
                        .archivecheck.Text = "Fix 'Archive' file attribute"
                        ' The runs of spaces inside these three captions are part of the text and
                        ' pad the "(Recommended)" note to the right.
                        .hiddencheck.Text = "Fix 'Hidden' file attribute                 (Recommended)"
                        .systemcheck.Text = "Fix 'System' file attribute                  (Recommended)"
                        .folderscheck.Text = "Fix both files and folders system      (Recommended)"
                    End With
                    With Me
                        .importgroup.Text = "Languages Importation"
                        .makelanggroup.Text = "Make your own Language Packs"
                        .langstat.Text = "EN"
                        .langstatfull.Text = "English"
                        .importlangbutt.Text = "Import Language"
                        .defaultlangbutt.Text = "Default Language"
                        .downloadlangbutt.Text = "Download Language"
                        .open_butt.Text = "Open Editor"
                        .save_butt.Text = "Save As"
                        .notedes.Text = "*Note : These Language Packs are the text files. You can modify them everytime and everywhere."
                        .save_dialog.Title = "Save Language Pack As..."
                    End With
                    With theme
                        .mainmenu_group.Text = "Main Menu"
                        .browsebutt_group.Text = "Browse and FIX NOW button"
                        .loctextcol_lab.Text = "Location Text Color :"
                        .loctextcol_cusbutt.Text = "Customize"
                        .loctextcol_defbutt.Text = "Default"
                        .textcol_lab.Text = "Text Color :"
                        .textcol_cusbutt.Text = "Customize"
                        .textcol_defbutt.Text = "Default"
                        .backcol_lab.Text = "Background Color :"
                        .backcol_cusbutt.Text = "Customize"
                        .backcol_defbutt.Text = "Default"
                        .backimg_lab.Text = "Background Image :"
                        .backimg_cusbutt.Text = "Customize"
                        .backimg_defbutt.Text = "Default"
                        .backcol_lab2.Text = "Background Color :"
                        .backcol_normbutt.Text = "Normal"
                        .backcol_clickbutt.Text = "When Clicked"
                        .textcol_lab2.Text = "Text Color :"
                        .textcol_normbutt.Text = "Normal"
                        .textcol_clickbutt.Text = "When Clicked"
                        .framecol_lab.Text = "Frame Color :"
                        .framecol_normbutt.Text = "Normal"
                        .framecol_clickbutt.Text = "When Clicked"
                        .browsebutt_defbutt.Text = "Default"
                    End With
                    With tool
                        .hfconsole_lab.Text = "Hidden Fixer Console"
                        .hfconsole_des.Text = "A simple and universal version, using well in rush time once."
                        .tryconsole_butt.Text = "Try it"
                        .deployconsole_butt.Text = "Deploy it now"
                        .hm_lab.Text = "Hidden Maker"
                        .hm_des.Text = "An opposite program which allows you to hide your folders."
                        .hm_attrib.Text = "Add Attributes :"
                        .hm_readonlycheck.Text = "Read-Only"
                        .hm_archivecheck.Text = "Archive"
                        .hm_hiddencheck.Text = "Hidden"
                        .hm_browsebutt.Text = "Browse and ADD NOW"
                        .update_lab.Text = "Updater"
                        .update_des.Text = "Get more new features and offers by keeping up-to-date."
                        .update_butt.Text = "Check for updates"
                        .cpulab.Text = "CPU :"
                        .ramlab.Text = "RAM :"
                        .netlab.Text = "Connection :"
                        ' tool has its own folder browser, separate from Main's, with its own
                        ' description.
                        .browser.Description = "Choose your addable directory to add attributes to your folders."
                    End With
                    With about
                        .productdes.Text = "Hidden Fixer"
                        .calldes.Text = "Call : +1 555 010 0100"
                        .webdes.Text = "Website :"
                        .contact_us.Text = "Contact Us"
                        .contact_dev.Text = "Contact Developer"
                        .fb_lab.Text = "Our Facebook Page"
                        .youtube_lab.Text = "Our Youtube Channel"
                        .blogger_lab.Text = "More free software"
                        .dev_fb_lab.Text = "Follow on Facebook"
                        .dev_twitter_lab.Text = "Follow on Twitter"
                    End With
                    With waitingform
                        .waitlab1.Text = "Fixing hidden files and folders..."
                        .waitlab2.Text = "Please wait for few seconds"
                    End With
                    ' Main's langbox keeps the last pack's text after this reset; nothing here
                    ' clears it.
                    MsgBox("Language settings have been defaulted", MsgBoxStyle.Information, "Defaulted Language")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub importlangbutt_Click(sender As Object, e As EventArgs) Handles importlangbutt.Click
        Try
            ' With no pack loaded the dialog title is English; otherwise it comes from pack index
            ' 261, which needs Main's langbox to hold a pack already.
            If My.Settings.lang = "default" Then
                opD.Title = "Import Language..."
            Else
                opD.Title = Main.langbox.Lines(261)
            End If
            ' The Filter string pairs a label with a pattern, separated by |, so this offers two
            ' choices: .txt files and all files.
            opD.Filter = "Text Files (*.txt*)|*.txt|All Files (*.*)|*.*"
            If opD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                langfile = opD.FileName
                ' The pack is copied with overwrite enabled to one fixed temp file, so the setting
                ' points at the copy rather than the user's file. Later edits to the original have
                ' no effect until it is imported again, and each import replaces the previous
                ' copy.
                My.Computer.FileSystem.CopyFile(opD.FileName, My.Computer.FileSystem.SpecialDirectories.Temp & "\HiddenFixer_lang.txt", True)
                langfile = My.Computer.FileSystem.SpecialDirectories.Temp & "\HiddenFixer_lang.txt"
                ' loadlang opens whatever path My.Settings.lang holds, so the setting must be
                ' assigned before the call.
                My.Settings.lang = langfile
                loadlang()
                If My.Settings.lang = "default" Then
                    MsgBox("Language settings have been customized", MsgBoxStyle.Information, "Imported Language")
                Else
                    ' Success text comes from pack indices 362 and 359 of the pack just loaded.
                    MsgBox(Main.langbox.Lines(362), MsgBoxStyle.Information, Main.langbox.Lines(359))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the pack that My.Settings.lang names into Main's langbox and relabels every form from
    ''' it. Import and Main's start both call this; an exception goes to the caller.
    ''' </summary>
    Friend Sub loadlang()
        ' Encoding.Default is the system's ANSI code page on .NET Framework. The StreamReader
        ' still honours a byte-order mark, so a pack saved as UTF-8 with a BOM is read correctly,
        ' while one without a BOM is decoded with the ANSI page.
        langencoding = System.Text.Encoding.Default
        langstream = New FileStream(My.Settings.lang, FileMode.Open, FileAccess.Read)
        langreader = New StreamReader(langstream, langencoding)
        Main.langbox.Text = langreader.ReadToEnd()
        ' Closing the reader also closes the FileStream under it, so the pack file is released
        ' before any control is touched.
        langreader.Close()
        with Main
            ' Lines is zero-based, so index 5 is the sixth line of the pack as seen in a text
            ' editor. An index past the pack's last line throws IndexOutOfRangeException. Controls
            ' are assigned in the order written, so an error part-way leaves earlier forms
            ' relabelled and later ones unchanged. Example: a 300-line pack sets Main's first
            ' entries, then fails at index 371, and FixChoice onward keep their old text.
            .locationlab.Text = Main.langbox.Lines(5)
            .describer.SetToolTip(.settings_pic, Main.langbox.Lines(8))
            .describer.SetToolTip(.languages_pic, Main.langbox.Lines(11))
            .describer.SetToolTip(.Themes_pic, Main.langbox.Lines(14))
            .browselab1.Text = Main.langbox.Lines(17)
            .browselab2.Text = Main.langbox.Lines(20)
            .cpu_title.Text = Main.langbox.Lines(23)
            .ram_title.Text = Main.langbox.Lines(26)
            .developerlab.Text = Main.langbox.Lines(29)
            .browsecon.Text = Main.langbox.Lines(280)
            .launchcon.Text = Main.langbox.Lines(283)
            .Settings_con.Text = Main.langbox.Lines(286)
            .Generals_con.Text = Main.langbox.Lines(289)
            .Languages_con.Text = Main.langbox.Lines(292)
            .Themes_con.Text = Main.langbox.Lines(295)
            .Tools_con.Text = Main.langbox.Lines(298)
            .Abouts_con.Text = Main.langbox.Lines(301)
            .endcon.Text = Main.langbox.Lines(304)
            .Closecon.Text = Main.langbox.Lines(307)
            ' Main's folder browser description is a property of the dialog, not a control, and it
            ' still comes from the pack like the captions.
            .browser.Description = Main.langbox.Lines(258)
            .share_lab.Text = Main.langbox.Lines(371)
        end with
        with FixChoice
            .reg_lab.Text = Main.langbox.Lines(374)
            .deep_lab.Text = Main.langbox.Lines(377)
            .cancel_lab.Text = Main.langbox.Lines(380)
        end with
        with settings
            .Text = Main.langbox.Lines(36)
            .generallab.Text = Main.langbox.Lines(39)
            .languagelab.Text = Main.langbox.Lines(42)
            .themelab.Text = Main.langbox.Lines(45)
            .toollab.Text = Main.langbox.Lines(48)
            .aboutlab.Text = Main.langbox.Lines(51)
        end with
        With general
            .optiongroup.Text = Main.langbox.Lines(58)
            .attributegroup.Text = Main.langbox.Lines(61)
            .run_startupcheck.Text = Main.langbox.Lines(64)
            .notifycheck.Text = Main.langbox.Lines(67)
            .updatecheck.Text = Main.langbox.Lines(70)
            .opencheck.Text = Main.langbox.Lines(73)
            .readonlycheck.Text = Main.langbox.Lines(76)
            .archivecheck.Text = Main.langbox.Lines(79)
            .hiddencheck.Text = Main.langbox.Lines(82)
            .systemcheck.Text = Main.langbox.Lines(85)
            .folderscheck.Text = Main.langbox.Lines(88)
        End With
        With Me
            .importgroup.Text = Main.langbox.Lines(95)
            .makelanggroup.Text = Main.langbox.Lines(98)
            ' These two labels resize with their text, which triggers the SizeChanged handlers
            ' above to re-centre them.
            .langstat.Text = Main.langbox.Lines(101)
            .langstatfull.Text = Main.langbox.Lines(104)
            .importlangbutt.Text = Main.langbox.Lines(107)
            .defaultlangbutt.Text = Main.langbox.Lines(110)
            .downloadlangbutt.Text = Main.langbox.Lines(113)
            .open_butt.Text = Main.langbox.Lines(116)
            .save_butt.Text = Main.langbox.Lines(119)
            .notedes.Text = Main.langbox.Lines(122)
            ' The save dialog title lives in this form's designer component and is read from index
            ' 264.
            .save_dialog.Title = Main.langbox.Lines(264)
        End With
        With theme
            .mainmenu_group.Text = Main.langbox.Lines(129)
            .browsebutt_group.Text = Main.langbox.Lines(132)
            .loctextcol_lab.Text = Main.langbox.Lines(135)
            ' Several buttons share one pack line: every Customize button reads index 150, every
            ' Default button 153, every Normal button 156 and every When Clicked button 159, so a
            ' pack cannot give them different wording.
            .loctextcol_cusbutt.Text = Main.langbox.Lines(150)
            .loctextcol_defbutt.Text = Main.langbox.Lines(153)
            .textcol_lab.Text = Main.langbox.Lines(138)
            .textcol_cusbutt.Text = Main.langbox.Lines(150)
            .textcol_defbutt.Text = Main.langbox.Lines(153)
            .backcol_lab.Text = Main.langbox.Lines(141)
            .backcol_cusbutt.Text = Main.langbox.Lines(150)
            .backcol_defbutt.Text = Main.langbox.Lines(153)
            .backimg_lab.Text = Main.langbox.Lines(144)
            .backimg_cusbutt.Text = Main.langbox.Lines(150)
            .backimg_defbutt.Text = Main.langbox.Lines(153)
            ' The second pair of colour labels reuses indices 141 and 138, the same lines as the
            ' first pair.
            .backcol_lab2.Text = Main.langbox.Lines(141)
            .backcol_normbutt.Text = Main.langbox.Lines(156)
            .backcol_clickbutt.Text = Main.langbox.Lines(159)
            .textcol_lab2.Text = Main.langbox.Lines(138)
            .textcol_normbutt.Text = Main.langbox.Lines(156)
            .textcol_clickbutt.Text = Main.langbox.Lines(159)
            .framecol_lab.Text = Main.langbox.Lines(147)
            .framecol_normbutt.Text = Main.langbox.Lines(156)
            .framecol_clickbutt.Text = Main.langbox.Lines(159)
            .browsebutt_defbutt.Text = Main.langbox.Lines(153)
        End With
        With tool
            .hfconsole_lab.Text = Main.langbox.Lines(166)
            .hfconsole_des.Text = Main.langbox.Lines(169)
            .tryconsole_butt.Text = Main.langbox.Lines(172)
            .deployconsole_butt.Text = Main.langbox.Lines(175)
            .hm_lab.Text = Main.langbox.Lines(178)
            .hm_des.Text = Main.langbox.Lines(181)
            .hm_attrib.Text = Main.langbox.Lines(184)
            .hm_readonlycheck.Text = Main.langbox.Lines(187)
            .hm_archivecheck.Text = Main.langbox.Lines(190)
            .hm_hiddencheck.Text = Main.langbox.Lines(193)
            .hm_browsebutt.Text = Main.langbox.Lines(196)
            .update_lab.Text = Main.langbox.Lines(199)
            .update_des.Text = Main.langbox.Lines(202)
            .update_butt.Text = Main.langbox.Lines(205)
            .cpulab.Text = Main.langbox.Lines(214)
            .ramlab.Text = Main.langbox.Lines(217)
            .netlab.Text = Main.langbox.Lines(220)
            .browser.Description = Main.langbox.Lines(267)
        End With
        With about
            .productdes.Text = Main.langbox.Lines(227)
            ' Only the prefix comes from the pack (index 239); the number after it is fixed text
            ' appended here, so every pack shows the same number.
            .calldes.Text = Main.langbox.Lines(239) & " +1 555 010 0100"
            .webdes.Text = Main.langbox.Lines(242)
            ' The about links and the waiting form read the highest indices used (up to 438), so a
            ' pack needs at least 439 lines for loadlang to finish without throwing.
            .contact_us.Text = Main.langbox.Lines(420)
            .contact_dev.Text = Main.langbox.Lines(423)
            .fb_lab.Text = Main.langbox.Lines(426)
            .youtube_lab.Text = Main.langbox.Lines(429)
            .blogger_lab.Text = Main.langbox.Lines(432)
            .dev_fb_lab.Text = Main.langbox.Lines(435)
            .dev_twitter_lab.Text = Main.langbox.Lines(438)
        End With
        With waitingform
            .waitlab1.Text = Main.langbox.Lines(270)
            .waitlab2.Text = Main.langbox.Lines(273)
        End With
    End Sub
End Class
