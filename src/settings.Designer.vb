<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settings))
        Me.form_control = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.toolbutt = New System.Windows.Forms.Panel()
        Me.toollab = New System.Windows.Forms.Label()
        Me.aboutbutt = New System.Windows.Forms.Panel()
        Me.aboutlab = New System.Windows.Forms.Label()
        Me.themebutt = New System.Windows.Forms.Panel()
        Me.themepic = New System.Windows.Forms.PictureBox()
        Me.themelab = New System.Windows.Forms.Label()
        Me.languagebutt = New System.Windows.Forms.Panel()
        Me.languagepic = New System.Windows.Forms.PictureBox()
        Me.languagelab = New System.Windows.Forms.Label()
        Me.generalbutt = New System.Windows.Forms.Panel()
        Me.generalpic = New System.Windows.Forms.PictureBox()
        Me.generallab = New System.Windows.Forms.Label()
        Me.toolpic = New System.Windows.Forms.PictureBox()
        Me.aboutpic = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.toolbutt.SuspendLayout()
        Me.aboutbutt.SuspendLayout()
        Me.themebutt.SuspendLayout()
        CType(Me.themepic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.languagebutt.SuspendLayout()
        CType(Me.languagepic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.generalbutt.SuspendLayout()
        CType(Me.generalpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.toolpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aboutpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'form_control
        '
        Me.form_control.BackColor = System.Drawing.Color.DarkGray
        Me.form_control.Location = New System.Drawing.Point(144, 0)
        Me.form_control.Name = "form_control"
        Me.form_control.Size = New System.Drawing.Size(440, 361)
        Me.form_control.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.BackgroundImage = Global.Hidden_Fixer.My.Resources.Resources.settingsbackground
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Controls.Add(Me.toolbutt)
        Me.Panel2.Controls.Add(Me.aboutbutt)
        Me.Panel2.Controls.Add(Me.themebutt)
        Me.Panel2.Controls.Add(Me.languagebutt)
        Me.Panel2.Controls.Add(Me.generalbutt)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(189, 361)
        Me.Panel2.TabIndex = 1
        '
        'toolbutt
        '
        Me.toolbutt.BackColor = System.Drawing.Color.Transparent
        Me.toolbutt.Controls.Add(Me.toolpic)
        Me.toolbutt.Controls.Add(Me.toollab)
        Me.toolbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.toolbutt.Location = New System.Drawing.Point(0, 277)
        Me.toolbutt.Name = "toolbutt"
        Me.toolbutt.Size = New System.Drawing.Size(144, 42)
        Me.toolbutt.TabIndex = 4
        '
        'toollab
        '
        Me.toollab.AutoSize = True
        Me.toollab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toollab.ForeColor = System.Drawing.Color.Gainsboro
        Me.toollab.Location = New System.Drawing.Point(33, 10)
        Me.toollab.Name = "toollab"
        Me.toollab.Size = New System.Drawing.Size(45, 21)
        Me.toollab.TabIndex = 0
        Me.toollab.Text = "Tools"
        '
        'aboutbutt
        '
        Me.aboutbutt.BackColor = System.Drawing.Color.Transparent
        Me.aboutbutt.Controls.Add(Me.aboutpic)
        Me.aboutbutt.Controls.Add(Me.aboutlab)
        Me.aboutbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aboutbutt.Location = New System.Drawing.Point(0, 319)
        Me.aboutbutt.Name = "aboutbutt"
        Me.aboutbutt.Size = New System.Drawing.Size(144, 42)
        Me.aboutbutt.TabIndex = 3
        '
        'aboutlab
        '
        Me.aboutlab.AutoSize = True
        Me.aboutlab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aboutlab.ForeColor = System.Drawing.Color.Gainsboro
        Me.aboutlab.Location = New System.Drawing.Point(33, 10)
        Me.aboutlab.Name = "aboutlab"
        Me.aboutlab.Size = New System.Drawing.Size(59, 21)
        Me.aboutlab.TabIndex = 0
        Me.aboutlab.Text = "Abouts"
        '
        'themebutt
        '
        Me.themebutt.BackColor = System.Drawing.Color.Transparent
        Me.themebutt.Controls.Add(Me.themepic)
        Me.themebutt.Controls.Add(Me.themelab)
        Me.themebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.themebutt.Location = New System.Drawing.Point(0, 84)
        Me.themebutt.Name = "themebutt"
        Me.themebutt.Size = New System.Drawing.Size(144, 42)
        Me.themebutt.TabIndex = 2
        '
        'themepic
        '
        Me.themepic.Image = Global.Hidden_Fixer.My.Resources.Resources.setting_thme
        Me.themepic.Location = New System.Drawing.Point(3, 6)
        Me.themepic.Name = "themepic"
        Me.themepic.Size = New System.Drawing.Size(28, 28)
        Me.themepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.themepic.TabIndex = 0
        Me.themepic.TabStop = False
        '
        'themelab
        '
        Me.themelab.AutoSize = True
        Me.themelab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.themelab.ForeColor = System.Drawing.Color.Gainsboro
        Me.themelab.Location = New System.Drawing.Point(33, 10)
        Me.themelab.Name = "themelab"
        Me.themelab.Size = New System.Drawing.Size(64, 21)
        Me.themelab.TabIndex = 0
        Me.themelab.Text = "Themes"
        '
        'languagebutt
        '
        Me.languagebutt.BackColor = System.Drawing.Color.Transparent
        Me.languagebutt.Controls.Add(Me.languagepic)
        Me.languagebutt.Controls.Add(Me.languagelab)
        Me.languagebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.languagebutt.Location = New System.Drawing.Point(0, 42)
        Me.languagebutt.Name = "languagebutt"
        Me.languagebutt.Size = New System.Drawing.Size(144, 42)
        Me.languagebutt.TabIndex = 1
        '
        'languagepic
        '
        Me.languagepic.Image = Global.Hidden_Fixer.My.Resources.Resources.setting_lang
        Me.languagepic.Location = New System.Drawing.Point(3, 6)
        Me.languagepic.Name = "languagepic"
        Me.languagepic.Size = New System.Drawing.Size(28, 28)
        Me.languagepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.languagepic.TabIndex = 1
        Me.languagepic.TabStop = False
        '
        'languagelab
        '
        Me.languagelab.AutoSize = True
        Me.languagelab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languagelab.ForeColor = System.Drawing.Color.Gainsboro
        Me.languagelab.Location = New System.Drawing.Point(33, 10)
        Me.languagelab.Name = "languagelab"
        Me.languagelab.Size = New System.Drawing.Size(85, 21)
        Me.languagelab.TabIndex = 0
        Me.languagelab.Text = "Languages"
        '
        'generalbutt
        '
        Me.generalbutt.BackColor = System.Drawing.Color.Transparent
        Me.generalbutt.BackgroundImage = Global.Hidden_Fixer.My.Resources.Resources.Bar
        Me.generalbutt.Controls.Add(Me.generalpic)
        Me.generalbutt.Controls.Add(Me.generallab)
        Me.generalbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.generalbutt.Location = New System.Drawing.Point(0, 0)
        Me.generalbutt.Name = "generalbutt"
        Me.generalbutt.Size = New System.Drawing.Size(144, 42)
        Me.generalbutt.TabIndex = 0
        '
        'generalpic
        '
        Me.generalpic.Image = Global.Hidden_Fixer.My.Resources.Resources.setting_genl
        Me.generalpic.Location = New System.Drawing.Point(3, 6)
        Me.generalpic.Name = "generalpic"
        Me.generalpic.Size = New System.Drawing.Size(28, 28)
        Me.generalpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.generalpic.TabIndex = 2
        Me.generalpic.TabStop = False
        '
        'generallab
        '
        Me.generallab.AutoSize = True
        Me.generallab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.generallab.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.generallab.Location = New System.Drawing.Point(33, 10)
        Me.generallab.Name = "generallab"
        Me.generallab.Size = New System.Drawing.Size(71, 21)
        Me.generallab.TabIndex = 0
        Me.generallab.Text = "Generals"
        '
        'toolpic
        '
        Me.toolpic.Image = Global.Hidden_Fixer.My.Resources.Resources.setting_tool
        Me.toolpic.Location = New System.Drawing.Point(3, 6)
        Me.toolpic.Name = "toolpic"
        Me.toolpic.Size = New System.Drawing.Size(28, 28)
        Me.toolpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.toolpic.TabIndex = 1
        Me.toolpic.TabStop = False
        '
        'aboutpic
        '
        Me.aboutpic.Image = Global.Hidden_Fixer.My.Resources.Resources.setting_abot
        Me.aboutpic.Location = New System.Drawing.Point(3, 6)
        Me.aboutpic.Name = "aboutpic"
        Me.aboutpic.Size = New System.Drawing.Size(28, 28)
        Me.aboutpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.aboutpic.TabIndex = 2
        Me.aboutpic.TabStop = False
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.form_control)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tools and Settings"
        Me.Panel2.ResumeLayout(False)
        Me.toolbutt.ResumeLayout(False)
        Me.toolbutt.PerformLayout()
        Me.aboutbutt.ResumeLayout(False)
        Me.aboutbutt.PerformLayout()
        Me.themebutt.ResumeLayout(False)
        Me.themebutt.PerformLayout()
        CType(Me.themepic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.languagebutt.ResumeLayout(False)
        Me.languagebutt.PerformLayout()
        CType(Me.languagepic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.generalbutt.ResumeLayout(False)
        Me.generalbutt.PerformLayout()
        CType(Me.generalpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.toolpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aboutpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents form_control As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents generalbutt As System.Windows.Forms.Panel
    Friend WithEvents generallab As System.Windows.Forms.Label
    Friend WithEvents themebutt As System.Windows.Forms.Panel
    Friend WithEvents themelab As System.Windows.Forms.Label
    Friend WithEvents languagebutt As System.Windows.Forms.Panel
    Friend WithEvents languagelab As System.Windows.Forms.Label
    Friend WithEvents toolbutt As System.Windows.Forms.Panel
    Friend WithEvents toollab As System.Windows.Forms.Label
    Friend WithEvents aboutbutt As System.Windows.Forms.Panel
    Friend WithEvents aboutlab As System.Windows.Forms.Label
    Friend WithEvents themepic As System.Windows.Forms.PictureBox
    Friend WithEvents languagepic As System.Windows.Forms.PictureBox
    Friend WithEvents generalpic As System.Windows.Forms.PictureBox
    Friend WithEvents toolpic As System.Windows.Forms.PictureBox
    Friend WithEvents aboutpic As System.Windows.Forms.PictureBox
End Class
