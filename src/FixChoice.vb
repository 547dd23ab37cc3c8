''' <summary>
''' Asks how to fix the chosen folder. It is shown as a dialog, so a choice hides it and keeps the
''' instance that language.vb relabels.
''' </summary>
Public Class FixChoice
    ''' <summary>
    ''' True when Deep Recovery was chosen, which reaches every depth below the chosen folder.
    ''' </summary>
    Friend deep As Boolean

    Private Sub reg_lab_Click(sender As Object, e As EventArgs) Handles reg_lab.Click, reg_pic.Click
        deep = False
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub deep_lab_Click(sender As Object, e As EventArgs) Handles deep_lab.Click, deep_pic.Click
        deep = True
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub cancel_lab_Click(sender As Object, e As EventArgs) Handles cancel_lab.Click, cancel_pic.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
