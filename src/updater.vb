' Checks a URL from the settings for the latest version string and, when it is newer than the
' running build, offers to open a download page. The form starts a timer on load, and its first
' tick reads the mode from a hidden label, runs the silent or the verbose check, then closes the
' form. Both checks share the same fetch, compare and prompt steps, and both write the fetched
' text to a label on the main form.
Imports System.Net
Imports System.IO

Public Class updater

    Private Sub updater_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        delayer1.Start()

    End Sub

    Private Sub delayer_Tick(sender As Object, e As EventArgs) Handles delayer1.Tick

        ' Stopping first makes the check run once, because the message boxes below keep pumping
        ' messages and a running timer could fire again while one is open.
        delayer1.Stop()

        ' The hidden label only carries the mode. "auto" speaks only when an update exists, while
        ' "forced" also reports offline, up-to-date and a failed check.
        If trigger.Text = "auto" Then

            CheckForUpdatesAuto()
            Me.Close()

        ElseIf trigger.Text = "forced" Then

            CheckForUpdatesForced()
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' When both strings parse as System.Version, "1.10" beats "1.9" because minor 10 exceeds 9; if
    ''' either fails to parse, the raw strings are compared instead.
    ''' </summary>
    Private Function IsNewerVersion(remote As String, current As String) As Boolean
        Dim remoteVersion As Version = Nothing
        Dim currentVersion As Version = Nothing
        If Version.TryParse(Trim(remote), remoteVersion) AndAlso Version.TryParse(current, currentVersion) Then
            Return remoteVersion > currentVersion
        End If
        Return remote > current
    End Function

    Public Sub CheckForUpdatesAuto()

        ' When offline, this returns silently, unlike the forced check.
        If My.Computer.Network.IsAvailable = False Then

            Exit Sub

        End If

        Try

            ' ask the user if he wants to update the app.

            Dim request As HttpWebRequest = WebRequest.Create(My.Settings.updater_url)
            Dim line As String
            ' The whole response body is taken as the version text, without splitting it into
            ' lines.
            Using response As HttpWebResponse = request.GetResponse(), sr As New StreamReader(response.GetResponseStream())
                line = sr.ReadToEnd()
            End Using
            Dim current_version As String = Application.ProductVersion

            ' The main form shows the fetched text whether or not it is newer.
            Main.versionlab.Text = line

            If IsNewerVersion(line, current_version) Then

                If My.Settings.lang = "default" Then

                    If MsgBox("The newest version of Hidden Fixer is already available. Do you want to update now?", MsgBoxStyle.YesNo, "Hidden Fixer 1.9 Updater") = MsgBoxResult.Yes Then

                        System.Diagnostics.Process.Start("http://website.example/p/downloads.html")

                    End If

                Else

                    Try

                        ' Entries 317 and 314 of the language box hold the translated prompt and
                        ' title; if either is missing, the exception is swallowed and no prompt
                        ' appears.
                        If MsgBox(Main.langbox.Lines(317), MsgBoxStyle.YesNo, Main.langbox.Lines(314)) = MsgBoxResult.Yes Then

                            System.Diagnostics.Process.Start("http://website.example/p/downloads.html")

                        End If

                    Catch ex As Exception

                    End Try

                End If

            Else

                Exit Sub

            End If


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same fetch and compare as the auto check, but reports every outcome to the user,
    ''' including being offline and errors.
    ''' </summary>
    Public Sub CheckForUpdatesForced()

        If My.Computer.Network.IsAvailable = False Then

            MsgBox("Sorry! Your internet connection is unavailable. Please connect to the internet before checking for updates.", MsgBoxStyle.Critical, "Hidden Fixer 1.9")
            Exit Sub

        End If

        Try

            ' ask the user if he wants to update the app.

            Dim request As HttpWebRequest = WebRequest.Create(My.Settings.updater_url)
            Dim line As String
            Using response As HttpWebResponse = request.GetResponse(), sr As New StreamReader(response.GetResponseStream())
                line = sr.ReadToEnd()
            End Using
            Dim current_version As String = Application.ProductVersion

            Main.versionlab.Text = line

            If IsNewerVersion(line, current_version) Then

                If My.Settings.lang = "default" Then

                    If MsgBox("The newest version of Hidden Fixer is already available. Do you want to update now?", MsgBoxStyle.YesNo, "Hidden Fixer 1.9 Updater") = MsgBoxResult.Yes Then

                        System.Diagnostics.Process.Start("http://website.example/p/downloads.html")

                    End If

                Else

                    Try

                        If MsgBox(Main.langbox.Lines(317), MsgBoxStyle.YesNo, Main.langbox.Lines(314)) = MsgBoxResult.Yes Then

                            System.Diagnostics.Process.Start("http://website.example/p/downloads.html")

                        End If

                    Catch ex As Exception

                    End Try


                End If

            Else

                If My.Settings.lang = "default" Then

                    MsgBox("You already have the newest version now. Thanks for keeping up-to-date!", MsgBoxStyle.Information, "Hidden Fixer 1.9 Updater")

                Else

                    Try

                        ' Entry 320 holds the translated up-to-date message.
                        MsgBox(Main.langbox.Lines(320), MsgBoxStyle.Information, Main.langbox.Lines(314))

                    Catch ex As Exception

                    End Try

                End If

            End If


        Catch ex As Exception
            ' Any failure in the request, read or compare is shown as its message here, whereas
            ' the auto check discards it.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Hidden Fixer 1.9")
        End Try

    End Sub


End Class
