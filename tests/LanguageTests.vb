Imports System.Reflection

''' <summary>The Languages page: template, import, Default Language, Open Editor and Save As.</summary>
Public Class LanguageTests
    ''' <summary>
    ''' The English pack built into the program; it is the template that import, Open Editor and
    ''' Save As are checked against.
    ''' </summary>
    Private Shared ReadOnly Template As String = Hidden_Fixer.My.Resources.Resources.HiddenFixer_19_English

    ''' <summary>
    ''' Pick answers the open-file dialog with the pack's path, and OK closes the message that
    ''' follows the import.
    ''' </summary>
    Private Shared Sub Import(pack As String)
        Answer(Pick(pack), OK)
        Click(Forms.language.importlangbutt)
    End Sub

    ''' <summary>
    ''' Yes answers the question whether to go back to English, and OK the message after it.
    ''' </summary>
    Private Shared Sub DefaultLanguage()
        Answer(Yes, OK)
        Click(Forms.language.defaultlangbutt)
    End Sub

    ''' <summary>Every text that Import and Default Language set, on every form.</summary>
    Private Shared Function Labels() As List(Of String)
        ' These controls hold a file's text, the console script or values a timer refreshes, so
        ' their Text can differ between two snapshots for reasons that have nothing to do with the
        ' language.
        Dim skip As String() = {"langbox", "lang_prev_box", "hfconsole_box", "cpu_lab", "ram_lab", "net_lab"}
        Dim texts As New List(Of String)
        Dim main As Hidden_Fixer.Main = Forms.Main
        For Each f As Form In {main, Forms.FixChoice, Forms.settings, Forms.general, Forms.language, Forms.theme, Forms.tool, Forms.about, Forms.waitingform}
            texts.Add(f.Name & "=" & f.Text)
            ' Each entry carries the form and control names, so a failing comparison shows which
            ' label differs.
            texts.AddRange(All(f).Where(Function(c) Not skip.Contains(c.Name)).Select(Function(c) f.Name & "." & c.Name & "=" & c.Text))
        Next
        ' Menu items are not controls, so the tray menu and the Settings_con drop-down are read on
        ' their own.
        For Each item As ToolStripMenuItem In main.notifymenu.Items.Cast(Of ToolStripMenuItem)().Concat(main.Settings_con.DropDownItems.Cast(Of ToolStripMenuItem)())
            texts.Add(item.Name & "=" & item.Text)
        Next
        For Each pic As Control In {main.settings_pic, main.languages_pic, main.Themes_pic}
            ' Tooltips are held by describer, not by the pictures, so they are read from it.
            texts.Add(pic.Name & " tip=" & main.describer.GetToolTip(pic))
        Next
        ' Dialog descriptions and titles are relabelled too, though they belong to no form's
        ' controls.
        texts.Add(main.browser.Description)
        texts.Add(Forms.tool.browser.Description)
        texts.Add(Forms.language.save_dialog.Title)
        Return texts
    End Function

    <Fact>
    Public Sub Importing_the_template_leaves_every_label_as_Default_Language_sets_it()
        UI.Run(Sub()
                   Forms.Main.Show()
                   Dim d As String = TempDir()
                   ' The translated pack is imported first, and then Default Language, so the
                   ' snapshot holds what Default Language sets after a real change of language
                   ' rather than the designer's texts.
                   Import(MainTests.TranslatedPack(d))
                   DefaultLanguage()
                   Dim english As List(Of String) = Labels()
                   Dim english_file As String = Path.Combine(d, "english.txt")
                   File.WriteAllText(english_file, Template)
                   Import(english_file)
                   ' Equal snapshots mean each text line of the template matches what Default
                   ' Language sets, line for line.
                   Assert.Equal(english, Labels())
                   Assert.Equal("Imported Language: Language settings have been customized", Seen.Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub A_translated_pack_relabels_every_form_and_Default_Language_restores_it()
        UI.Run(Sub()
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   ' Seen(0) is the file picker, so Seen(1) is the message after the import,
                   ' already shown in the pack's marked words.
                   Import(MainTests.TranslatedPack(TempDir()))
                   Assert.Equal("T Imported Language: T Language settings have been customized", Seen(1))
                   ' A function, not an array, so each call reads the texts again after they have
                   ' been relabelled.
                   Dim texts = Function() New String() {main.browselab1.Text, main.endcon.Text, main.describer.GetToolTip(main.languages_pic),
                       Forms.FixChoice.cancel_lab.Text, Forms.settings.Text, Forms.general.optiongroup.Text, Forms.language.open_butt.Text,
                       Forms.theme.framecol_lab.Text, Forms.tool.hm_lab.Text, Forms.about.calldes.Text, Forms.waitingform.waitlab2.Text}
                   Dim english As String() = {"Browse and FIX NOW", "Exit Program", "Languages", "Cancel", "Tools and Settings", "Options",
                       "Open Editor", "Frame Color :", "Hidden Maker", "Call : +1 555 010 0100", "Please wait for few seconds"}
                   Assert.Equal(english.Select(Function(t) "T " & t), texts())
                   DefaultLanguage()
                   ' The question is still in the pack's words: the language goes back to English
                   ' only after Yes is answered.
                   Assert.Equal("T Default Language: T Do you want to go back to the default language, English?", Seen(2))
                   ' "default" is the value that Main_Load and browsebutt_Click test before they
                   ' use any pack line.
                   Assert.Equal("default", Settings.lang)
                   Assert.Equal(english, texts())
               End Sub)
    End Sub

    <Fact>
    Public Sub Open_Editor_and_Save_As_write_the_template_whole()
        UI.Run(Sub()
                   Dim l As Hidden_Fixer.language = Forms.language
                   l.Show()
                   Assert.Equal(Template, l.lang_prev_box.Text)
                   Dim edited As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "HiddenFixer_19_English.txt")
                   ' The file is first made far longer than the template, so an equal result shows
                   ' the whole file was replaced and no old tail was left behind.
                   File.WriteAllText(edited, New String("o"c, 50000))
                   Answer(OK)
                   l.open_butt.PerformClick()
                   Assert.Equal(Template, File.ReadAllText(edited))
                   Dim saved As String = Path.Combine(TempDir(), "pack.txt")
                   File.WriteAllText(saved, New String("o"c, 50000))
                   ' Pick answers the save dialog with a file that already exists; Yes answers the
                   ' question that follows.
                   Answer(Pick(saved), Yes)
                   l.save_butt.PerformClick()
                   Assert.Equal(Template, File.ReadAllText(saved))
               End Sub)
    End Sub
End Class
