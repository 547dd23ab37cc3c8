<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FixChoice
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
        Me.reg_pic = New System.Windows.Forms.PictureBox()
        Me.reg_lab = New System.Windows.Forms.Label()
        Me.deep_pic = New System.Windows.Forms.PictureBox()
        Me.deep_lab = New System.Windows.Forms.Label()
        Me.cancel_pic = New System.Windows.Forms.PictureBox()
        Me.cancel_lab = New System.Windows.Forms.Label()
        CType(Me.reg_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deep_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cancel_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'reg_pic
        '
        Me.reg_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reg_pic.Image = Global.Hidden_Fixer.My.Resources.Resources.regular_recover48
        Me.reg_pic.Location = New System.Drawing.Point(20, 20)
        Me.reg_pic.Name = "reg_pic"
        Me.reg_pic.Size = New System.Drawing.Size(48, 48)
        Me.reg_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.reg_pic.TabIndex = 0
        Me.reg_pic.TabStop = False
        '
        'reg_lab
        '
        Me.reg_lab.AutoSize = True
        Me.reg_lab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reg_lab.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.reg_lab.Location = New System.Drawing.Point(84, 31)
        Me.reg_lab.Name = "reg_lab"
        Me.reg_lab.Size = New System.Drawing.Size(160, 25)
        Me.reg_lab.TabIndex = 1
        Me.reg_lab.Text = "Regular Recovery"
        '
        'deep_pic
        '
        Me.deep_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.deep_pic.Image = Global.Hidden_Fixer.My.Resources.Resources.deep_recover48
        Me.deep_pic.Location = New System.Drawing.Point(20, 80)
        Me.deep_pic.Name = "deep_pic"
        Me.deep_pic.Size = New System.Drawing.Size(48, 48)
        Me.deep_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.deep_pic.TabIndex = 2
        Me.deep_pic.TabStop = False
        '
        'deep_lab
        '
        Me.deep_lab.AutoSize = True
        Me.deep_lab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.deep_lab.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deep_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.deep_lab.Location = New System.Drawing.Point(84, 91)
        Me.deep_lab.Name = "deep_lab"
        Me.deep_lab.Size = New System.Drawing.Size(160, 25)
        Me.deep_lab.TabIndex = 3
        Me.deep_lab.Text = "Deep Recovery"
        '
        'cancel_pic
        '
        Me.cancel_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cancel_pic.Image = Global.Hidden_Fixer.My.Resources.Resources.cancel_recover32
        Me.cancel_pic.Location = New System.Drawing.Point(28, 148)
        Me.cancel_pic.Name = "cancel_pic"
        Me.cancel_pic.Size = New System.Drawing.Size(32, 32)
        Me.cancel_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.cancel_pic.TabIndex = 4
        Me.cancel_pic.TabStop = False
        '
        'cancel_lab
        '
        Me.cancel_lab.AutoSize = True
        Me.cancel_lab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cancel_lab.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cancel_lab.Location = New System.Drawing.Point(84, 151)
        Me.cancel_lab.Name = "cancel_lab"
        Me.cancel_lab.Size = New System.Drawing.Size(160, 25)
        Me.cancel_lab.TabIndex = 5
        Me.cancel_lab.Text = "Cancel"
        '
        'FixChoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(280, 200)
        Me.Controls.Add(Me.reg_lab)
        Me.Controls.Add(Me.reg_pic)
        Me.Controls.Add(Me.deep_lab)
        Me.Controls.Add(Me.deep_pic)
        Me.Controls.Add(Me.cancel_lab)
        Me.Controls.Add(Me.cancel_pic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FixChoice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hidden Fixer 1.9"
        CType(Me.reg_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deep_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cancel_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents reg_pic As System.Windows.Forms.PictureBox
    Friend WithEvents reg_lab As System.Windows.Forms.Label
    Friend WithEvents deep_pic As System.Windows.Forms.PictureBox
    Friend WithEvents deep_lab As System.Windows.Forms.Label
    Friend WithEvents cancel_pic As System.Windows.Forms.PictureBox
    Friend WithEvents cancel_lab As System.Windows.Forms.Label
End Class
