''' <summary>
''' A theme form where the user picks colors and a background image for the Main window. Each choice
''' is stored in My.Settings, applied at once to the matching Main controls, and mirrored in a
''' preview control on this form. The Custom handlers share one ColorPicker dialog, which opens on
''' the stored color. Only OK writes the setting, so Cancel leaves the setting, Main and the preview
''' unchanged. The Default handlers write fixed colors instead. theme_Load fills every preview from
''' the settings, so the previews match the stored values when the form opens.
''' </summary>
Public Class theme

    ''' <summary>
    ''' Location text color drives only Main.locationlab. The preview shows the color as a swatch
    ''' through its BackColor.
    ''' </summary>
    Private Sub loctextcol_cusbutt_Click(sender As Object, e As EventArgs) Handles loctextcol_cusbutt.Click
        ColorPicker.Color = My.Settings.loctextcol
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.loctextcol = ColorPicker.Color
            Main.locationlab.ForeColor = My.Settings.loctextcol
            loctextcol_prev.BackColor = My.Settings.loctextcol
        End If
    End Sub

    ''' <summary>
    ''' Resets to Firebrick and updates the same two targets as the custom handler, so the two
    ''' handlers stay interchangeable.
    ''' </summary>
    Private Sub loctextcol_defbutt_Click(sender As Object, e As EventArgs) Handles loctextcol_defbutt.Click
        My.Settings.loctextcol = Color.Firebrick
        Main.locationlab.ForeColor = My.Settings.loctextcol
        loctextcol_prev.BackColor = My.Settings.loctextcol
    End Sub

    ''' <summary>
    ''' One textcol setting feeds three Main labels (developerlab, cpu_title, ram_title). Any label
    ''' added to this group must be updated here and in the default handler below.
    ''' </summary>
    Private Sub textcol_cusbutt_Click(sender As Object, e As EventArgs) Handles textcol_cusbutt.Click
        ColorPicker.Color = My.Settings.textcol
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.textcol = ColorPicker.Color
            Main.developerlab.ForeColor = My.Settings.textcol
            Main.cpu_title.ForeColor = My.Settings.textcol
            Main.ram_title.ForeColor = My.Settings.textcol
            textcol_prev.BackColor = My.Settings.textcol
        End If
    End Sub

    ''' <summary>
    ''' Default is DimGray, applied to the same three labels as the custom handler.
    ''' </summary>
    Private Sub textcol_defbutt_Click(sender As Object, e As EventArgs) Handles textcol_defbutt.Click
        My.Settings.textcol = Color.DimGray
        Main.developerlab.ForeColor = My.Settings.textcol
        Main.cpu_title.ForeColor = My.Settings.textcol
        Main.ram_title.ForeColor = My.Settings.textcol
        textcol_prev.BackColor = My.Settings.textcol
    End Sub

    ''' <summary>
    ''' backcol sets the BackColor of the whole Main form, not of a single control.
    ''' </summary>
    Private Sub backcol_cusbutt_Click(sender As Object, e As EventArgs) Handles backcol_cusbutt.Click
        ColorPicker.Color = My.Settings.backcol
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.backcol = ColorPicker.Color
            Main.BackColor = My.Settings.backcol
            backcol_prev.BackColor = My.Settings.backcol
        End If
    End Sub

    Private Sub backcol_defbutt_Click(sender As Object, e As EventArgs) Handles backcol_defbutt.Click
        ' FromArgb with three arguments gives an opaque color, alpha 255, so this is a solid light
        ' gray.
        My.Settings.backcol = Color.FromArgb(240, 240, 240)
        Main.BackColor = My.Settings.backcol
        backcol_prev.BackColor = My.Settings.backcol
    End Sub

    Private Sub backimg_cusbutt_Click(sender As Object, e As EventArgs) Handles backimg_cusbutt.Click
        If backimg_box.ShowDialog = DialogResult.OK Then
            Try
                ' The image is read into memory, so the file stays free, and the path is stored only
                ' once it loads. The replaced image is released.
                Dim old As Image = Main.BackgroundImage
                ' If the file can't be read or isn't an image, ReadAllBytes or FromStream throws
                ' before the assignment. Main keeps its old image and the stored path is
                ' unchanged.
                Main.BackgroundImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(backimg_box.FileName)))
                ' Disposal comes after the new image is assigned, so Main never holds a disposed
                ' image.
                If old IsNot Nothing Then old.Dispose()
                My.Settings.backimg = backimg_box.FileName
                ' The preview loads the file again by path through ImageLocation. It doesn't share
                ' the in-memory copy held by Main.
                backimg_prev.ImageLocation = My.Settings.backimg
            Catch ex As Exception
                ' Any failure is only shown to the user. The settings stay as they were.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clearing backimg removes the custom image. theme_Load passes this value to the preview's
    ''' ImageLocation.
    ''' </summary>
    Private Sub backimg_defbutt_Click(sender As Object, e As EventArgs) Handles backimg_defbutt.Click
        My.Settings.backimg = ""
        backimg_prev.Image = Nothing
        ' The current image is disposed and then detached, so the next custom load starts with old
        ' set to Nothing.
        If Main.BackgroundImage IsNot Nothing Then Main.BackgroundImage.Dispose()
        Main.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Normal-state background of the browse button, applied to Main.browsebutt.
    ''' </summary>
    Private Sub backcol_normbutt_Click(sender As Object, e As EventArgs) Handles backcol_normbutt.Click
        ColorPicker.Color = My.Settings.backcol_norm
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.backcol_norm = ColorPicker.Color
            Main.browsebutt.BackColor = My.Settings.backcol_norm
            backcol_normprev.BackColor = My.Settings.backcol_norm
        End If
    End Sub

    ''' <summary>
    ''' Normal-state text color goes to both browse labels, browselab1 and browselab2.
    ''' </summary>
    Private Sub textcol_normbutt_Click(sender As Object, e As EventArgs) Handles textcol_normbutt.Click
        ColorPicker.Color = My.Settings.textcol_norm
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.textcol_norm = ColorPicker.Color
            Main.browselab1.ForeColor = My.Settings.textcol_norm
            Main.browselab2.ForeColor = My.Settings.textcol_norm
            textcol_normprev.BackColor = My.Settings.textcol_norm
        End If
    End Sub

    ''' <summary>
    ''' The four buttframe panels get the same color, so the frame around the browse button stays
    ''' uniform.
    ''' </summary>
    Private Sub framecol_normbutt_Click(sender As Object, e As EventArgs) Handles framecol_normbutt.Click
        ColorPicker.Color = My.Settings.framecol_norm
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.framecol_norm = ColorPicker.Color
            Main.buttframe_left.BackColor = My.Settings.framecol_norm
            Main.buttframe_top.BackColor = My.Settings.framecol_norm
            Main.buttframe_right.BackColor = My.Settings.framecol_norm
            Main.buttframe_bottom.BackColor = My.Settings.framecol_norm
            framecol_normprev.BackColor = My.Settings.framecol_norm
        End If
    End Sub

    ''' <summary>
    ''' Click-state colors are only stored and previewed here. No Main control is changed in this
    ''' file, unlike the normal-state handlers.
    ''' </summary>
    Private Sub backcol_clickbutt_Click(sender As Object, e As EventArgs) Handles backcol_clickbutt.Click
        ColorPicker.Color = My.Settings.backcol_click
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.backcol_click = ColorPicker.Color
            backcol_clickprev.BackColor = My.Settings.backcol_click
        End If
    End Sub

    ''' <summary>
    ''' Click-state text color: stored and previewed only.
    ''' </summary>
    Private Sub textcol_clickbutt_Click(sender As Object, e As EventArgs) Handles textcol_clickbutt.Click
        ColorPicker.Color = My.Settings.textcol_click
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.textcol_click = ColorPicker.Color
            textcol_clickprev.BackColor = My.Settings.textcol_click
        End If
    End Sub

    ''' <summary>
    ''' Click-state frame color: stored and previewed only.
    ''' </summary>
    Private Sub framecol_clickbutt_Click(sender As Object, e As EventArgs) Handles framecol_clickbutt.Click
        ColorPicker.Color = My.Settings.framecol_click
        If ColorPicker.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.framecol_click = ColorPicker.Color
            framecol_clickprev.BackColor = My.Settings.framecol_click
        End If
    End Sub

    ''' <summary>
    ''' Resets all six browse-button colors. The click values update only their previews, while the
    ''' normal values also go to the same Main controls as their individual handlers.
    ''' </summary>
    Private Sub browsebutt_defbutt_Click(sender As Object, e As EventArgs) Handles browsebutt_defbutt.Click
        My.Settings.framecol_click = Color.FromArgb(118, 14, 14)
        My.Settings.textcol_click = Color.WhiteSmoke
        My.Settings.backcol_click = Color.FromArgb(127, 127, 127)

        backcol_clickprev.BackColor = My.Settings.backcol_click
        textcol_clickprev.BackColor = My.Settings.textcol_click
        framecol_clickprev.BackColor = My.Settings.framecol_click

        My.Settings.framecol_norm = Color.FromArgb(221, 87, 87)
        My.Settings.backcol_norm = Color.Gainsboro
        My.Settings.textcol_norm = Color.FromArgb(25, 25, 25)

        Main.browsebutt.BackColor = My.Settings.backcol_norm
        backcol_normprev.BackColor = My.Settings.backcol_norm
        Main.browselab1.ForeColor = My.Settings.textcol_norm
        Main.browselab2.ForeColor = My.Settings.textcol_norm
        textcol_normprev.BackColor = My.Settings.textcol_norm
        Main.buttframe_left.BackColor = My.Settings.framecol_norm
        Main.buttframe_top.BackColor = My.Settings.framecol_norm
        Main.buttframe_right.BackColor = My.Settings.framecol_norm
        Main.buttframe_bottom.BackColor = My.Settings.framecol_norm
        framecol_normprev.BackColor = My.Settings.framecol_norm
    End Sub

    ''' <summary>
    ''' Only the previews are set here. Main's controls are not touched when this form opens.
    ''' </summary>
    Private Sub theme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        backcol_prev.BackColor = My.Settings.backcol
        textcol_prev.BackColor = My.Settings.textcol
        loctextcol_prev.BackColor = My.Settings.loctextcol
        backimg_prev.ImageLocation = My.Settings.backimg
        framecol_normprev.BackColor = My.Settings.framecol_norm
        textcol_normprev.BackColor = My.Settings.textcol_norm
        backcol_normprev.BackColor = My.Settings.backcol_norm
        backcol_clickprev.BackColor = My.Settings.backcol_click
        textcol_clickprev.BackColor = My.Settings.textcol_click
        framecol_clickprev.BackColor = My.Settings.framecol_click
    End Sub
End Class
