''' <summary>
''' Acts as a settings window that hosts five child forms (general, language, theme, tool and about)
''' as pages inside the form_control container and switches between them from a sidebar. Load embeds
''' every page once and shows general first. Each sidebar click handler shares one pattern: it marks
''' its own entry with the Bar image and WhiteSmoke text, dims the other four to no image and
''' Gainsboro, then shows its page and hides the rest. A user's close only hides the window, so the
''' embedded pages and their state are reused when it is shown again.
''' </summary>
Public Class settings

    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A Form must have TopLevel set to False before it is added to another control's Controls
        ' collection; WinForms throws an ArgumentException for a top-level form.
        general.TopLevel = False
        language.TopLevel = False
        theme.TopLevel = False
        tool.TopLevel = False
        about.TopLevel = False
        form_control.Controls.Add(general)
        form_control.Controls.Add(language)
        form_control.Controls.Add(theme)
        form_control.Controls.Add(tool)
        form_control.Controls.Add(about)
        ' Only general starts visible, but this method sets no sidebar highlight, so the entry
        ' styling is left as it already is until the first click.
        general.Show()
        language.Hide()
        theme.Hide()
        tool.Hide()
        about.Hide()
    End Sub

    ''' <summary>
    ''' The label, picture and button of an entry all route to one handler, so a click on any part
    ''' selects it. Each handler resets all five entries and all five pages, so adding a page means
    ''' updating Load and every handler.
    ''' </summary>
    Friend Sub generallab_Click(sender As Object, e As EventArgs) Handles generallab.Click, generalpic.Click, generalbutt.Click
        generalbutt.BackgroundImage = My.Resources.Bar
        generallab.ForeColor = Color.WhiteSmoke
        languagebutt.BackgroundImage = Nothing
        languagelab.ForeColor = Color.Gainsboro
        themebutt.BackgroundImage = Nothing
        themelab.ForeColor = Color.Gainsboro
        toolbutt.BackgroundImage = Nothing
        toollab.ForeColor = Color.Gainsboro
        aboutbutt.BackgroundImage = Nothing
        aboutlab.ForeColor = Color.Gainsboro
        ' Show and Hide only toggle visibility of the pages already parented in form_control. No
        ' page is recreated, so values entered on a page survive switching away and back.
        general.Show()
        language.Hide()
        theme.Hide()
        tool.Hide()
        about.Hide()
    End Sub

    ''' <summary>
    ''' Same steps as the general handler, with language as the selected entry and the only visible
    ''' page.
    ''' </summary>
    Friend Sub languagelab_Click(sender As Object, e As EventArgs) Handles languagelab.Click, languagepic.Click, languagebutt.Click
        generalbutt.BackgroundImage = Nothing
        generallab.ForeColor = Color.Gainsboro
        languagebutt.BackgroundImage = My.Resources.Bar
        languagelab.ForeColor = Color.WhiteSmoke
        themebutt.BackgroundImage = Nothing
        themelab.ForeColor = Color.Gainsboro
        toolbutt.BackgroundImage = Nothing
        toollab.ForeColor = Color.Gainsboro
        aboutbutt.BackgroundImage = Nothing
        aboutlab.ForeColor = Color.Gainsboro
        general.Hide()
        language.Show()
        theme.Hide()
        tool.Hide()
        about.Hide()
    End Sub

    ''' <summary>
    ''' Selects theme, following the same reset-then-highlight order as the other handlers.
    ''' </summary>
    Friend Sub themelab_Click(sender As Object, e As EventArgs) Handles themelab.Click, themepic.Click, themebutt.Click
        generalbutt.BackgroundImage = Nothing
        generallab.ForeColor = Color.Gainsboro
        languagebutt.BackgroundImage = Nothing
        languagelab.ForeColor = Color.Gainsboro
        themebutt.BackgroundImage = My.Resources.Bar
        themelab.ForeColor = Color.WhiteSmoke
        toolbutt.BackgroundImage = Nothing
        toollab.ForeColor = Color.Gainsboro
        aboutbutt.BackgroundImage = Nothing
        aboutlab.ForeColor = Color.Gainsboro
        general.Hide()
        language.Hide()
        theme.Show()
        tool.Hide()
        about.Hide()
    End Sub

    ''' <summary>
    ''' Selects tool the same way.
    ''' </summary>
    Friend Sub toollab_Click(sender As Object, e As EventArgs) Handles toollab.Click, toolpic.Click, toolbutt.Click
        generalbutt.BackgroundImage = Nothing
        generallab.ForeColor = Color.Gainsboro
        languagebutt.BackgroundImage = Nothing
        languagelab.ForeColor = Color.Gainsboro
        themebutt.BackgroundImage = Nothing
        themelab.ForeColor = Color.Gainsboro
        toolbutt.BackgroundImage = My.Resources.Bar
        toollab.ForeColor = Color.WhiteSmoke
        aboutbutt.BackgroundImage = Nothing
        aboutlab.ForeColor = Color.Gainsboro
        general.Hide()
        language.Hide()
        theme.Hide()
        tool.Show()
        about.Hide()
    End Sub

    ''' <summary>
    ''' Selects about the same way.
    ''' </summary>
    Friend Sub aboutlab_Click(sender As Object, e As EventArgs) Handles aboutlab.Click, aboutpic.Click, aboutbutt.Click
        generalbutt.BackgroundImage = Nothing
        generallab.ForeColor = Color.Gainsboro
        languagebutt.BackgroundImage = Nothing
        languagelab.ForeColor = Color.Gainsboro
        themebutt.BackgroundImage = Nothing
        themelab.ForeColor = Color.Gainsboro
        toolbutt.BackgroundImage = Nothing
        toollab.ForeColor = Color.Gainsboro
        aboutbutt.BackgroundImage = My.Resources.Bar
        aboutlab.ForeColor = Color.WhiteSmoke
        general.Hide()
        language.Hide()
        theme.Hide()
        tool.Hide()
        about.Show()
    End Sub

    ''' <summary>
    ''' Cancelling the user's close keeps this instance and its page state alive. Load runs only on
    ''' the first show, so the pages are not added twice when the window is reopened. A shutdown or
    ''' an exit of the program is not cancelled.
    ''' </summary>
    Private Sub settings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
