' Mirrors stored settings onto a form of checkboxes and writes each change back to My.Settings as
' the string "true" or "false". Load copies every setting into its box, and each Click handler
' then updates one setting. Unchecking the folder, system or hidden attribute options first asks
' for confirmation and re-checks the box if the user cancels. The startup option also adds or
' removes the program's entry under the machine-wide Run registry key, and the notify option
' changes controls on the Main form.
Imports Microsoft.Win32
Public Class general
    ''' <summary>
    ''' The handlers below use Click rather than CheckedChanged, so assigning Checked here does not
    ''' fire them and loading writes nothing back.
    ''' </summary>
    Private Sub general_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        notifycheck.Checked = My.Settings.notifyicon
        run_startupcheck.Checked = My.Settings.winstartup
        updatecheck.Checked = My.Settings.autoupdate
        opencheck.Checked = My.Settings.openafter
        readonlycheck.Checked = My.Settings.attrib_r
        archivecheck.Checked = My.Settings.attrib_a
        hiddencheck.Checked = My.Settings.attrib_h
        systemcheck.Checked = My.Settings.attrib_s
        folderscheck.Checked = My.Settings.attrib_dir
    End Sub
    ''' <summary>
    ''' Click runs after Checked has already flipped, so the branch reads the new state.
    ''' </summary>
    Private Sub notifycheck_Click(sender As Object, e As EventArgs) Handles notifycheck.Click
        If notifycheck.Checked = True Then
            Main.notifybutt.Visible = True
            My.Settings.notifyicon = "true"
        Else
            ' Turning the option off shows Main and hides Main.Notification, so the main form is
            ' left visible.
            Main.notifybutt.Visible = False
            Main.Show()
            Main.Notification.Visible = False
            My.Settings.notifyicon = "false"
        End If
    End Sub
    Private Sub folderscheck_Click(sender As Object, e As EventArgs) Handles folderscheck.Click
        If folderscheck.Checked = True Then
            My.Settings.attrib_dir = "true"
        Else
            ' With the "default" language the prompt is built-in English text; otherwise its
            ' message and title come from entries 338 and 335 of Main.langbox.Lines.
            If My.Settings.lang = "default" Then
                ' Answering Yes cancels: the box is set back to checked and attrib_dir keeps its
                ' previous value. Setting Checked in code does not raise Click again.
                If MsgBox("WARNING! This action may cause program unable to fix hidden files and folders. Do you want to cancel ?", MsgBoxStyle.YesNo, "Hidden Fixer 1.9") = MsgBoxResult.Yes Then
                    folderscheck.Checked = True
                Else
                    My.Settings.attrib_dir = "false"
                End If
            Else
                ' If reading the language entries or showing the prompt throws, the exception is
                ' swallowed and attrib_dir is not written.
                Try
                    If MsgBox(Main.langbox.Lines(338), MsgBoxStyle.YesNo, Main.langbox.Lines(335)) = MsgBoxResult.Yes Then
                        folderscheck.Checked = True
                    Else
                        My.Settings.attrib_dir = "false"
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same confirm-on-uncheck flow as folderscheck_Click, applied to attrib_s.
    ''' </summary>
    Private Sub systemcheck_Click(sender As Object, e As EventArgs) Handles systemcheck.Click
        If systemcheck.Checked = True Then
            My.Settings.attrib_s = "true"
        Else
            If My.Settings.lang = "default" Then
                If MsgBox("WARNING! This action may cause program unable to fix hidden files and folders. Do you want to cancel ?", MsgBoxStyle.YesNo, "Hidden Fixer 1.9") = MsgBoxResult.Yes Then
                    systemcheck.Checked = True
                Else
                    My.Settings.attrib_s = "false"
                End If
            Else
                Try
                    If MsgBox(Main.langbox.Lines(338), MsgBoxStyle.YesNo, Main.langbox.Lines(335)) = MsgBoxResult.Yes Then
                        systemcheck.Checked = True
                    Else
                        My.Settings.attrib_s = "false"
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same confirm-on-uncheck flow as folderscheck_Click, applied to attrib_h.
    ''' </summary>
    Private Sub hiddencheck_Click(sender As Object, e As EventArgs) Handles hiddencheck.Click
        If hiddencheck.Checked = True Then
            My.Settings.attrib_h = "true"
        Else
            If My.Settings.lang = "default" Then
                If MsgBox("WARNING! This action may cause program unable to fix hidden files and folders. Do you want to cancel ?", MsgBoxStyle.YesNo, "Hidden Fixer 1.9") = MsgBoxResult.Yes Then
                    hiddencheck.Checked = True
                Else
                    My.Settings.attrib_h = "false"
                End If
            Else
                Try
                    If MsgBox(Main.langbox.Lines(338), MsgBoxStyle.YesNo, Main.langbox.Lines(335)) = MsgBoxResult.Yes Then
                        hiddencheck.Checked = True
                    Else
                        My.Settings.attrib_h = "false"
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' The archive, read-only and open-after options are saved directly, with no confirmation.
    ''' </summary>
    Private Sub archivecheck_Click(sender As Object, e As EventArgs) Handles archivecheck.Click
        If archivecheck.Checked = True Then
            My.Settings.attrib_a = "true"
        Else
            My.Settings.attrib_a = "false"
        End If
    End Sub

    Private Sub readonlycheck_Click(sender As Object, e As EventArgs) Handles readonlycheck.Click
        If readonlycheck.Checked = True Then
            My.Settings.attrib_r = "true"
        Else
            My.Settings.attrib_r = "false"
        End If
    End Sub
    Private Sub opencheck_Click(sender As Object, e As EventArgs) Handles opencheck.Click
        If opencheck.Checked = True Then
            My.Settings.openafter = "true"
        Else
            My.Settings.openafter = "false"
        End If
    End Sub
    ''' <summary>
    ''' Stores the choice, then writes or deletes a Run value named by Application.ProductName and
    ''' holding the executable path. OpenSubKey is opened writable because SetValue and DeleteValue
    ''' need it.
    ''' </summary>
    Private Sub run_startupcheck_Click(sender As Object, e As EventArgs) Handles run_startupcheck.Click
        If run_startupcheck.Checked = True Then
            My.Settings.winstartup = "true"
            ' Any registry failure, such as lacking write access to HKLM, is caught and ignored.
            ' In that case winstartup is still saved even though the Run entry did not change.
            Try
                Using run As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                    run.SetValue(Application.ProductName, Application.ExecutablePath)
                End Using
            Catch ex As Exception

            End Try
        Else
            My.Settings.winstartup = "false"
            Try
                ' DeleteValue throws when the value does not exist, and that case is caught here
                ' as well.
                Using run As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                    run.DeleteValue(Application.ProductName)
                End Using
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Flips the stored string instead of reading updatecheck.Checked, so it matches the box only
    ''' while both started in sync at Load.
    ''' </summary>
    Private Sub updatecheck_Click(sender As Object, e As EventArgs) Handles updatecheck.Click
        If My.Settings.autoupdate = "true" Then
            My.Settings.autoupdate = "false"
        Else
            My.Settings.autoupdate = "true"
        End If
    End Sub

End Class
