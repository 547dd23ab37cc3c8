<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class waitingform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.waitlab1 = New System.Windows.Forms.Label()
        Me.waitlab2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'waitlab1
        '
        Me.waitlab1.AutoSize = True
        Me.waitlab1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.waitlab1.ForeColor = System.Drawing.Color.OrangeRed
        Me.waitlab1.Location = New System.Drawing.Point(24, 33)
        Me.waitlab1.Name = "waitlab1"
        Me.waitlab1.Size = New System.Drawing.Size(277, 25)
        Me.waitlab1.TabIndex = 0
        Me.waitlab1.Text = "Fixing hidden files and folders..."
        '
        'waitlab2
        '
        Me.waitlab2.AutoSize = True
        Me.waitlab2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.waitlab2.ForeColor = System.Drawing.Color.OrangeRed
        Me.waitlab2.Location = New System.Drawing.Point(58, 73)
        Me.waitlab2.Name = "waitlab2"
        Me.waitlab2.Size = New System.Drawing.Size(200, 21)
        Me.waitlab2.TabIndex = 1
        Me.waitlab2.Text = "Please wait for few seconds"
        '
        'waitingform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(320, 130)
        Me.Controls.Add(Me.waitlab2)
        Me.Controls.Add(Me.waitlab1)
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "waitingform"
        Me.Opacity = 0.9R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "waitingform"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents waitlab1 As System.Windows.Forms.Label
    Friend WithEvents waitlab2 As System.Windows.Forms.Label
End Class
