<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class theme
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
        Me.mainmenu_group = New System.Windows.Forms.GroupBox()
        Me.backimg_defbutt = New System.Windows.Forms.Button()
        Me.backimg_prev = New System.Windows.Forms.PictureBox()
        Me.backcol_defbutt = New System.Windows.Forms.Button()
        Me.textcol_defbutt = New System.Windows.Forms.Button()
        Me.loctextcol_defbutt = New System.Windows.Forms.Button()
        Me.backcol_prev = New System.Windows.Forms.PictureBox()
        Me.textcol_prev = New System.Windows.Forms.PictureBox()
        Me.loctextcol_prev = New System.Windows.Forms.PictureBox()
        Me.backimg_lab = New System.Windows.Forms.Label()
        Me.backcol_lab = New System.Windows.Forms.Label()
        Me.textcol_lab = New System.Windows.Forms.Label()
        Me.loctextcol_lab = New System.Windows.Forms.Label()
        Me.loctextcol_cusbutt = New System.Windows.Forms.Button()
        Me.backimg_cusbutt = New System.Windows.Forms.Button()
        Me.backcol_cusbutt = New System.Windows.Forms.Button()
        Me.textcol_cusbutt = New System.Windows.Forms.Button()
        Me.backcol_clickbutt = New System.Windows.Forms.Button()
        Me.backcol_normbutt = New System.Windows.Forms.Button()
        Me.browsebutt_group = New System.Windows.Forms.GroupBox()
        Me.browsebutt_defbutt = New System.Windows.Forms.Button()
        Me.framecol_clickprev = New System.Windows.Forms.PictureBox()
        Me.framecol_normprev = New System.Windows.Forms.PictureBox()
        Me.framecol_normbutt = New System.Windows.Forms.Button()
        Me.framecol_clickbutt = New System.Windows.Forms.Button()
        Me.textcol_clickprev = New System.Windows.Forms.PictureBox()
        Me.textcol_normprev = New System.Windows.Forms.PictureBox()
        Me.textcol_normbutt = New System.Windows.Forms.Button()
        Me.textcol_clickbutt = New System.Windows.Forms.Button()
        Me.backcol_clickprev = New System.Windows.Forms.PictureBox()
        Me.backcol_normprev = New System.Windows.Forms.PictureBox()
        Me.framecol_lab = New System.Windows.Forms.Label()
        Me.textcol_lab2 = New System.Windows.Forms.Label()
        Me.backcol_lab2 = New System.Windows.Forms.Label()
        Me.ColorPicker = New System.Windows.Forms.ColorDialog()
        Me.backimg_box = New System.Windows.Forms.OpenFileDialog()
        Me.mainmenu_group.SuspendLayout()
        CType(Me.backimg_prev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backcol_prev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcol_prev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.loctextcol_prev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.browsebutt_group.SuspendLayout()
        CType(Me.framecol_clickprev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.framecol_normprev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcol_clickprev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcol_normprev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backcol_clickprev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backcol_normprev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mainmenu_group
        '
        Me.mainmenu_group.Controls.Add(Me.backimg_defbutt)
        Me.mainmenu_group.Controls.Add(Me.backimg_prev)
        Me.mainmenu_group.Controls.Add(Me.backcol_defbutt)
        Me.mainmenu_group.Controls.Add(Me.textcol_defbutt)
        Me.mainmenu_group.Controls.Add(Me.loctextcol_defbutt)
        Me.mainmenu_group.Controls.Add(Me.backcol_prev)
        Me.mainmenu_group.Controls.Add(Me.textcol_prev)
        Me.mainmenu_group.Controls.Add(Me.loctextcol_prev)
        Me.mainmenu_group.Controls.Add(Me.backimg_lab)
        Me.mainmenu_group.Controls.Add(Me.backcol_lab)
        Me.mainmenu_group.Controls.Add(Me.textcol_lab)
        Me.mainmenu_group.Controls.Add(Me.loctextcol_lab)
        Me.mainmenu_group.Controls.Add(Me.loctextcol_cusbutt)
        Me.mainmenu_group.Controls.Add(Me.backimg_cusbutt)
        Me.mainmenu_group.Controls.Add(Me.backcol_cusbutt)
        Me.mainmenu_group.Controls.Add(Me.textcol_cusbutt)
        Me.mainmenu_group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainmenu_group.Location = New System.Drawing.Point(12, 7)
        Me.mainmenu_group.Name = "mainmenu_group"
        Me.mainmenu_group.Size = New System.Drawing.Size(416, 184)
        Me.mainmenu_group.TabIndex = 0
        Me.mainmenu_group.TabStop = False
        Me.mainmenu_group.Text = "Main Menu"
        '
        'backimg_defbutt
        '
        Me.backimg_defbutt.Location = New System.Drawing.Point(284, 151)
        Me.backimg_defbutt.Name = "backimg_defbutt"
        Me.backimg_defbutt.Size = New System.Drawing.Size(126, 24)
        Me.backimg_defbutt.TabIndex = 21
        Me.backimg_defbutt.Text = "Default"
        Me.backimg_defbutt.UseVisualStyleBackColor = True
        '
        'backimg_prev
        '
        Me.backimg_prev.BackColor = System.Drawing.Color.Black
        Me.backimg_prev.Location = New System.Drawing.Point(127, 116)
        Me.backimg_prev.Name = "backimg_prev"
        Me.backimg_prev.Size = New System.Drawing.Size(151, 59)
        Me.backimg_prev.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.backimg_prev.TabIndex = 20
        Me.backimg_prev.TabStop = False
        '
        'backcol_defbutt
        '
        Me.backcol_defbutt.Location = New System.Drawing.Point(324, 84)
        Me.backcol_defbutt.Name = "backcol_defbutt"
        Me.backcol_defbutt.Size = New System.Drawing.Size(86, 24)
        Me.backcol_defbutt.TabIndex = 19
        Me.backcol_defbutt.Text = "Default"
        Me.backcol_defbutt.UseVisualStyleBackColor = True
        '
        'textcol_defbutt
        '
        Me.textcol_defbutt.Location = New System.Drawing.Point(324, 52)
        Me.textcol_defbutt.Name = "textcol_defbutt"
        Me.textcol_defbutt.Size = New System.Drawing.Size(86, 24)
        Me.textcol_defbutt.TabIndex = 18
        Me.textcol_defbutt.Text = "Default"
        Me.textcol_defbutt.UseVisualStyleBackColor = True
        '
        'loctextcol_defbutt
        '
        Me.loctextcol_defbutt.Location = New System.Drawing.Point(324, 20)
        Me.loctextcol_defbutt.Name = "loctextcol_defbutt"
        Me.loctextcol_defbutt.Size = New System.Drawing.Size(86, 24)
        Me.loctextcol_defbutt.TabIndex = 17
        Me.loctextcol_defbutt.Text = "Default"
        Me.loctextcol_defbutt.UseVisualStyleBackColor = True
        '
        'backcol_prev
        '
        Me.backcol_prev.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.backcol_prev.Location = New System.Drawing.Point(259, 84)
        Me.backcol_prev.Name = "backcol_prev"
        Me.backcol_prev.Size = New System.Drawing.Size(24, 24)
        Me.backcol_prev.TabIndex = 16
        Me.backcol_prev.TabStop = False
        '
        'textcol_prev
        '
        Me.textcol_prev.BackColor = System.Drawing.Color.DimGray
        Me.textcol_prev.Location = New System.Drawing.Point(259, 52)
        Me.textcol_prev.Name = "textcol_prev"
        Me.textcol_prev.Size = New System.Drawing.Size(24, 24)
        Me.textcol_prev.TabIndex = 15
        Me.textcol_prev.TabStop = False
        '
        'loctextcol_prev
        '
        Me.loctextcol_prev.BackColor = System.Drawing.Color.Firebrick
        Me.loctextcol_prev.Location = New System.Drawing.Point(259, 20)
        Me.loctextcol_prev.Name = "loctextcol_prev"
        Me.loctextcol_prev.Size = New System.Drawing.Size(24, 24)
        Me.loctextcol_prev.TabIndex = 14
        Me.loctextcol_prev.TabStop = False
        '
        'backimg_lab
        '
        Me.backimg_lab.AutoSize = True
        Me.backimg_lab.Location = New System.Drawing.Point(6, 130)
        Me.backimg_lab.Name = "backimg_lab"
        Me.backimg_lab.Size = New System.Drawing.Size(113, 15)
        Me.backimg_lab.TabIndex = 13
        Me.backimg_lab.Text = "Background Image :"
        '
        'backcol_lab
        '
        Me.backcol_lab.AutoSize = True
        Me.backcol_lab.Location = New System.Drawing.Point(6, 89)
        Me.backcol_lab.Name = "backcol_lab"
        Me.backcol_lab.Size = New System.Drawing.Size(109, 15)
        Me.backcol_lab.TabIndex = 12
        Me.backcol_lab.Text = "Background Color :"
        '
        'textcol_lab
        '
        Me.textcol_lab.AutoSize = True
        Me.textcol_lab.Location = New System.Drawing.Point(6, 57)
        Me.textcol_lab.Name = "textcol_lab"
        Me.textcol_lab.Size = New System.Drawing.Size(66, 15)
        Me.textcol_lab.TabIndex = 11
        Me.textcol_lab.Text = "Text Color :"
        '
        'loctextcol_lab
        '
        Me.loctextcol_lab.AutoSize = True
        Me.loctextcol_lab.Location = New System.Drawing.Point(6, 25)
        Me.loctextcol_lab.Name = "loctextcol_lab"
        Me.loctextcol_lab.Size = New System.Drawing.Size(115, 15)
        Me.loctextcol_lab.TabIndex = 10
        Me.loctextcol_lab.Text = "Location Text Color :"
        '
        'loctextcol_cusbutt
        '
        Me.loctextcol_cusbutt.Location = New System.Drawing.Point(127, 20)
        Me.loctextcol_cusbutt.Name = "loctextcol_cusbutt"
        Me.loctextcol_cusbutt.Size = New System.Drawing.Size(126, 24)
        Me.loctextcol_cusbutt.TabIndex = 9
        Me.loctextcol_cusbutt.Text = "Customize"
        Me.loctextcol_cusbutt.UseVisualStyleBackColor = True
        '
        'backimg_cusbutt
        '
        Me.backimg_cusbutt.Location = New System.Drawing.Point(284, 121)
        Me.backimg_cusbutt.Name = "backimg_cusbutt"
        Me.backimg_cusbutt.Size = New System.Drawing.Size(126, 24)
        Me.backimg_cusbutt.TabIndex = 5
        Me.backimg_cusbutt.Text = "Customize"
        Me.backimg_cusbutt.UseVisualStyleBackColor = True
        '
        'backcol_cusbutt
        '
        Me.backcol_cusbutt.Location = New System.Drawing.Point(127, 84)
        Me.backcol_cusbutt.Name = "backcol_cusbutt"
        Me.backcol_cusbutt.Size = New System.Drawing.Size(126, 24)
        Me.backcol_cusbutt.TabIndex = 4
        Me.backcol_cusbutt.Text = "Customize"
        Me.backcol_cusbutt.UseVisualStyleBackColor = True
        '
        'textcol_cusbutt
        '
        Me.textcol_cusbutt.Location = New System.Drawing.Point(127, 52)
        Me.textcol_cusbutt.Name = "textcol_cusbutt"
        Me.textcol_cusbutt.Size = New System.Drawing.Size(126, 24)
        Me.textcol_cusbutt.TabIndex = 3
        Me.textcol_cusbutt.Text = "Customize"
        Me.textcol_cusbutt.UseVisualStyleBackColor = True
        '
        'backcol_clickbutt
        '
        Me.backcol_clickbutt.Location = New System.Drawing.Point(259, 24)
        Me.backcol_clickbutt.Name = "backcol_clickbutt"
        Me.backcol_clickbutt.Size = New System.Drawing.Size(96, 24)
        Me.backcol_clickbutt.TabIndex = 6
        Me.backcol_clickbutt.Text = "When Clicked"
        Me.backcol_clickbutt.UseVisualStyleBackColor = True
        '
        'backcol_normbutt
        '
        Me.backcol_normbutt.Location = New System.Drawing.Point(121, 24)
        Me.backcol_normbutt.Name = "backcol_normbutt"
        Me.backcol_normbutt.Size = New System.Drawing.Size(89, 24)
        Me.backcol_normbutt.TabIndex = 7
        Me.backcol_normbutt.Text = "Normal"
        Me.backcol_normbutt.UseVisualStyleBackColor = True
        '
        'browsebutt_group
        '
        Me.browsebutt_group.Controls.Add(Me.browsebutt_defbutt)
        Me.browsebutt_group.Controls.Add(Me.framecol_clickprev)
        Me.browsebutt_group.Controls.Add(Me.framecol_normprev)
        Me.browsebutt_group.Controls.Add(Me.framecol_normbutt)
        Me.browsebutt_group.Controls.Add(Me.framecol_clickbutt)
        Me.browsebutt_group.Controls.Add(Me.textcol_clickprev)
        Me.browsebutt_group.Controls.Add(Me.textcol_normprev)
        Me.browsebutt_group.Controls.Add(Me.textcol_normbutt)
        Me.browsebutt_group.Controls.Add(Me.textcol_clickbutt)
        Me.browsebutt_group.Controls.Add(Me.backcol_clickprev)
        Me.browsebutt_group.Controls.Add(Me.backcol_normprev)
        Me.browsebutt_group.Controls.Add(Me.framecol_lab)
        Me.browsebutt_group.Controls.Add(Me.textcol_lab2)
        Me.browsebutt_group.Controls.Add(Me.backcol_lab2)
        Me.browsebutt_group.Controls.Add(Me.backcol_normbutt)
        Me.browsebutt_group.Controls.Add(Me.backcol_clickbutt)
        Me.browsebutt_group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browsebutt_group.Location = New System.Drawing.Point(12, 197)
        Me.browsebutt_group.Name = "browsebutt_group"
        Me.browsebutt_group.Size = New System.Drawing.Size(416, 152)
        Me.browsebutt_group.TabIndex = 1
        Me.browsebutt_group.TabStop = False
        Me.browsebutt_group.Text = "Browse and FIX NOW button"
        '
        'browsebutt_defbutt
        '
        Me.browsebutt_defbutt.Location = New System.Drawing.Point(121, 120)
        Me.browsebutt_defbutt.Name = "browsebutt_defbutt"
        Me.browsebutt_defbutt.Size = New System.Drawing.Size(264, 24)
        Me.browsebutt_defbutt.TabIndex = 22
        Me.browsebutt_defbutt.Text = "Default"
        Me.browsebutt_defbutt.UseVisualStyleBackColor = True
        '
        'framecol_clickprev
        '
        Me.framecol_clickprev.BackColor = System.Drawing.Color.DarkRed
        Me.framecol_clickprev.Location = New System.Drawing.Point(361, 88)
        Me.framecol_clickprev.Name = "framecol_clickprev"
        Me.framecol_clickprev.Size = New System.Drawing.Size(24, 24)
        Me.framecol_clickprev.TabIndex = 33
        Me.framecol_clickprev.TabStop = False
        '
        'framecol_normprev
        '
        Me.framecol_normprev.BackColor = System.Drawing.Color.Firebrick
        Me.framecol_normprev.Location = New System.Drawing.Point(216, 88)
        Me.framecol_normprev.Name = "framecol_normprev"
        Me.framecol_normprev.Size = New System.Drawing.Size(24, 24)
        Me.framecol_normprev.TabIndex = 34
        Me.framecol_normprev.TabStop = False
        '
        'framecol_normbutt
        '
        Me.framecol_normbutt.Location = New System.Drawing.Point(121, 88)
        Me.framecol_normbutt.Name = "framecol_normbutt"
        Me.framecol_normbutt.Size = New System.Drawing.Size(89, 24)
        Me.framecol_normbutt.TabIndex = 32
        Me.framecol_normbutt.Text = "Normal"
        Me.framecol_normbutt.UseVisualStyleBackColor = True
        '
        'framecol_clickbutt
        '
        Me.framecol_clickbutt.Location = New System.Drawing.Point(259, 88)
        Me.framecol_clickbutt.Name = "framecol_clickbutt"
        Me.framecol_clickbutt.Size = New System.Drawing.Size(96, 24)
        Me.framecol_clickbutt.TabIndex = 31
        Me.framecol_clickbutt.Text = "When Clicked"
        Me.framecol_clickbutt.UseVisualStyleBackColor = True
        '
        'textcol_clickprev
        '
        Me.textcol_clickprev.BackColor = System.Drawing.Color.WhiteSmoke
        Me.textcol_clickprev.Location = New System.Drawing.Point(361, 56)
        Me.textcol_clickprev.Name = "textcol_clickprev"
        Me.textcol_clickprev.Size = New System.Drawing.Size(24, 24)
        Me.textcol_clickprev.TabIndex = 29
        Me.textcol_clickprev.TabStop = False
        '
        'textcol_normprev
        '
        Me.textcol_normprev.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.textcol_normprev.Location = New System.Drawing.Point(216, 56)
        Me.textcol_normprev.Name = "textcol_normprev"
        Me.textcol_normprev.Size = New System.Drawing.Size(24, 24)
        Me.textcol_normprev.TabIndex = 30
        Me.textcol_normprev.TabStop = False
        '
        'textcol_normbutt
        '
        Me.textcol_normbutt.Location = New System.Drawing.Point(121, 56)
        Me.textcol_normbutt.Name = "textcol_normbutt"
        Me.textcol_normbutt.Size = New System.Drawing.Size(89, 24)
        Me.textcol_normbutt.TabIndex = 28
        Me.textcol_normbutt.Text = "Normal"
        Me.textcol_normbutt.UseVisualStyleBackColor = True
        '
        'textcol_clickbutt
        '
        Me.textcol_clickbutt.Location = New System.Drawing.Point(259, 56)
        Me.textcol_clickbutt.Name = "textcol_clickbutt"
        Me.textcol_clickbutt.Size = New System.Drawing.Size(96, 24)
        Me.textcol_clickbutt.TabIndex = 27
        Me.textcol_clickbutt.Text = "When Clicked"
        Me.textcol_clickbutt.UseVisualStyleBackColor = True
        '
        'backcol_clickprev
        '
        Me.backcol_clickprev.BackColor = System.Drawing.Color.Gray
        Me.backcol_clickprev.Location = New System.Drawing.Point(361, 24)
        Me.backcol_clickprev.Name = "backcol_clickprev"
        Me.backcol_clickprev.Size = New System.Drawing.Size(24, 24)
        Me.backcol_clickprev.TabIndex = 22
        Me.backcol_clickprev.TabStop = False
        '
        'backcol_normprev
        '
        Me.backcol_normprev.BackColor = System.Drawing.Color.Gainsboro
        Me.backcol_normprev.Location = New System.Drawing.Point(216, 24)
        Me.backcol_normprev.Name = "backcol_normprev"
        Me.backcol_normprev.Size = New System.Drawing.Size(24, 24)
        Me.backcol_normprev.TabIndex = 22
        Me.backcol_normprev.TabStop = False
        '
        'framecol_lab
        '
        Me.framecol_lab.AutoSize = True
        Me.framecol_lab.Location = New System.Drawing.Point(6, 93)
        Me.framecol_lab.Name = "framecol_lab"
        Me.framecol_lab.Size = New System.Drawing.Size(78, 15)
        Me.framecol_lab.TabIndex = 26
        Me.framecol_lab.Text = "Frame Color :"
        '
        'textcol_lab2
        '
        Me.textcol_lab2.AutoSize = True
        Me.textcol_lab2.Location = New System.Drawing.Point(6, 61)
        Me.textcol_lab2.Name = "textcol_lab2"
        Me.textcol_lab2.Size = New System.Drawing.Size(66, 15)
        Me.textcol_lab2.TabIndex = 25
        Me.textcol_lab2.Text = "Text Color :"
        '
        'backcol_lab2
        '
        Me.backcol_lab2.AutoSize = True
        Me.backcol_lab2.Location = New System.Drawing.Point(6, 29)
        Me.backcol_lab2.Name = "backcol_lab2"
        Me.backcol_lab2.Size = New System.Drawing.Size(109, 15)
        Me.backcol_lab2.TabIndex = 22
        Me.backcol_lab2.Text = "Background Color :"
        '
        'ColorPicker
        '
        Me.ColorPicker.AnyColor = True
        Me.ColorPicker.FullOpen = True
        '
        'backimg_box
        '
        Me.backimg_box.Title = "Main Menu Background Image"
        '
        'theme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 361)
        Me.Controls.Add(Me.browsebutt_group)
        Me.Controls.Add(Me.mainmenu_group)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "theme"
        Me.Text = "theme"
        Me.mainmenu_group.ResumeLayout(False)
        Me.mainmenu_group.PerformLayout()
        CType(Me.backimg_prev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backcol_prev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcol_prev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.loctextcol_prev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.browsebutt_group.ResumeLayout(False)
        Me.browsebutt_group.PerformLayout()
        CType(Me.framecol_clickprev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.framecol_normprev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcol_clickprev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcol_normprev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backcol_clickprev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backcol_normprev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mainmenu_group As System.Windows.Forms.GroupBox
    Friend WithEvents backimg_cusbutt As System.Windows.Forms.Button
    Friend WithEvents backcol_cusbutt As System.Windows.Forms.Button
    Friend WithEvents textcol_cusbutt As System.Windows.Forms.Button
    Friend WithEvents backcol_normbutt As System.Windows.Forms.Button
    Friend WithEvents backcol_clickbutt As System.Windows.Forms.Button
    Friend WithEvents loctextcol_cusbutt As System.Windows.Forms.Button
    Friend WithEvents browsebutt_group As System.Windows.Forms.GroupBox
    Friend WithEvents backcol_defbutt As System.Windows.Forms.Button
    Friend WithEvents textcol_defbutt As System.Windows.Forms.Button
    Friend WithEvents loctextcol_defbutt As System.Windows.Forms.Button
    Friend WithEvents backcol_prev As System.Windows.Forms.PictureBox
    Friend WithEvents textcol_prev As System.Windows.Forms.PictureBox
    Friend WithEvents loctextcol_prev As System.Windows.Forms.PictureBox
    Friend WithEvents backimg_lab As System.Windows.Forms.Label
    Friend WithEvents backcol_lab As System.Windows.Forms.Label
    Friend WithEvents textcol_lab As System.Windows.Forms.Label
    Friend WithEvents loctextcol_lab As System.Windows.Forms.Label
    Friend WithEvents backimg_defbutt As System.Windows.Forms.Button
    Friend WithEvents backimg_prev As System.Windows.Forms.PictureBox
    Friend WithEvents framecol_lab As System.Windows.Forms.Label
    Friend WithEvents textcol_lab2 As System.Windows.Forms.Label
    Friend WithEvents backcol_lab2 As System.Windows.Forms.Label
    Friend WithEvents backcol_clickprev As System.Windows.Forms.PictureBox
    Friend WithEvents backcol_normprev As System.Windows.Forms.PictureBox
    Friend WithEvents textcol_clickprev As System.Windows.Forms.PictureBox
    Friend WithEvents textcol_normprev As System.Windows.Forms.PictureBox
    Friend WithEvents textcol_normbutt As System.Windows.Forms.Button
    Friend WithEvents textcol_clickbutt As System.Windows.Forms.Button
    Friend WithEvents browsebutt_defbutt As System.Windows.Forms.Button
    Friend WithEvents framecol_clickprev As System.Windows.Forms.PictureBox
    Friend WithEvents framecol_normprev As System.Windows.Forms.PictureBox
    Friend WithEvents framecol_normbutt As System.Windows.Forms.Button
    Friend WithEvents framecol_clickbutt As System.Windows.Forms.Button
    Friend WithEvents ColorPicker As System.Windows.Forms.ColorDialog
    Friend WithEvents backimg_box As System.Windows.Forms.OpenFileDialog
End Class
