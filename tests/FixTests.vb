''' <summary>Browse and FIX NOW: Regular and Deep Recovery, and the rules the fix rests on.</summary>
Public Class FixTests

    ''' <summary>dir/top.txt, dir/sub and dir/sub/deep.txt, all read-only.</summary>
    Private Shared Function ReadOnlyTree() As String
        ' The tree gives one file at the top, one folder and one file below it, so each test can
        ' tell the depths apart by which of the three stay read-only.
        Dim d As String = TempDir()
        Directory.CreateDirectory(Path.Combine(d, "sub"))
        File.WriteAllText(Path.Combine(d, "top.txt"), "x")
        File.WriteAllText(Path.Combine(d, "sub", "deep.txt"), "x")
        For Each p As String In {"sub/deep.txt", "sub", "top.txt"}
            ' Or keeps the attributes the item already has, so only ReadOnly is added and the
            ' checks below see just the flag the fix is asked to clear.
            File.SetAttributes(Path.Combine(d, p), File.GetAttributes(Path.Combine(d, p)) Or FileAttributes.ReadOnly)
        Next
        Return d
    End Function

    Private Shared Function IsReadOnly(d As String, p As String) As Boolean
        Return File.GetAttributes(Path.Combine(d, p)).HasFlag(FileAttributes.ReadOnly)
    End Function

    <Fact>
    Public Sub Browse_and_regular_recovery_fixes_the_top_level_and_says_done()
        UI.Run(Sub()
                   Settings.attrib_r = "true"
                   Dim d As String = ReadOnlyTree()
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.Show()
                   main.browser.SelectedPath = d
                   ' Answers go to the dialogs in the order they open: the folder browser,
                   ' FixChoice with its regular choice, then the done message. Seen is indexed the
                   ' same way, so Seen(2) is that message as title and text.
                   Answer(OK, Sub(f) Click(Forms.FixChoice.reg_lab), OK)
                   Click(main.browselab1)
                   Assert.False(IsReadOnly(d, "top.txt"))
                   ' Regular recovery still changes the folder sub itself, because it is an entry
                   ' of d, but with deep False it never lists sub's own entries.
                   Assert.False(IsReadOnly(d, "sub"))
                   Assert.True(IsReadOnly(d, "sub/deep.txt"))
                   Assert.Equal("Hidden Fixer 1.9: Your hidden files and folders have been fixed.", Seen(2))
                   ' waitingform was shown and then hidden, so it has a handle but is not visible.
                   ' FixChoice closed through DialogResult is hidden, not disposed, so the next
                   ' browse reuses it.
                   Assert.True(Forms.waitingform.IsHandleCreated)
                   Assert.False(Forms.waitingform.Visible)
                   Assert.False(Forms.FixChoice.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Deep_recovery_reaches_every_depth_from_the_tray_menu()
        UI.Run(Sub()
                   Settings.attrib_r = "true"
                   Dim d As String = ReadOnlyTree()
                   Forms.Main.browser.SelectedPath = d
                   Answer(OK, Sub(f) Click(Forms.FixChoice.deep_pic), OK)
                   ' browsecon is one of the handlers' sources for browsebutt_Click, so the tray
                   ' menu runs the same path, and deep_pic is wired to deep_lab_Click.
                   Forms.Main.browsecon.PerformClick()
                   Assert.False(IsReadOnly(d, "top.txt"))
                   Assert.False(IsReadOnly(d, "sub/deep.txt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_changes_nothing()
        UI.Run(Sub()
                   Settings.attrib_r = "true"
                   Dim d As String = ReadOnlyTree()
                   Forms.Main.browser.SelectedPath = d
                   ' Only two answers: Cancel makes browsebutt_Click return before waitingform,
                   ' fixfolder or any message, which the count of 2 confirms.
                   Answer(OK, Sub(f) Click(Forms.FixChoice.cancel_lab))
                   Click(Forms.Main.browsebutt)
                   Assert.True(IsReadOnly(d, "top.txt"))
                   Assert.Equal(2, Seen.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Options_set_to_false_keep_their_attributes()
        UI.Run(Sub()
                   Dim d As String = ReadOnlyTree()
                   Settings.attrib_r = "false"
                   ' With every attrib_ option off, the mask stays 0, and And Not 0 leaves each
                   ' item's attributes unchanged.
                   Forms.Main.fixfolder(d, True)
                   Assert.True(IsReadOnly(d, "top.txt"))
                   Settings.attrib_r = "true"
                   Settings.attrib_dir = "false"
                   ' attrib_dir "false" skips SetAttributes on sub, but deep recovery still goes
                   ' into it, so deep.txt inside it is cleared.
                   Forms.Main.fixfolder(d, True)
                   Assert.True(IsReadOnly(d, "sub"))
                   Assert.False(IsReadOnly(d, "sub/deep.txt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub A_missing_folder_shows_the_error()
        UI.Run(Sub()
                   Dim d As String = TempDir()
                   Dim main As Hidden_Fixer.Main = Forms.Main
                   main.browser.SelectedPath = d
                   ' The folder is deleted while the browser dialog is open, so
                   ' GetFileSystemEntries throws when the fix starts; browsebutt_Click catches it
                   ' and shows its message, which names the path, under the program title.
                   Answer(Sub(f)
                              Directory.Delete(d)
                              f.DialogResult = DialogResult.OK
                          End Sub, Sub(f) Click(Forms.FixChoice.reg_lab), OK)
                   Click(main.browsebutt)
                   Assert.StartsWith("Hidden Fixer 1.9: ", Seen(2))
                   Assert.Contains(Path.GetFileName(d), Seen(2))
               End Sub)
    End Sub
End Class
