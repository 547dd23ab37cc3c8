<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Me.locationlab = New System.Windows.Forms.Label()
        Me.Themes_pic = New System.Windows.Forms.PictureBox()
        Me.languages_pic = New System.Windows.Forms.PictureBox()
        Me.settings_pic = New System.Windows.Forms.PictureBox()
        Me.notifybutt = New System.Windows.Forms.PictureBox()
        Me.describer = New System.Windows.Forms.ToolTip(Me.components)
        Me.buttframe_top = New System.Windows.Forms.Panel()
        Me.buttframe_bottom = New System.Windows.Forms.Panel()
        Me.buttframe_left = New System.Windows.Forms.Panel()
        Me.buttframe_right = New System.Windows.Forms.Panel()
        Me.browsebutt = New System.Windows.Forms.Panel()
        Me.browselab1 = New System.Windows.Forms.Label()
        Me.browselab2 = New System.Windows.Forms.Label()
        Me.cpu_title = New System.Windows.Forms.Label()
        Me.cpu_lab = New System.Windows.Forms.Label()
        Me.ram_title = New System.Windows.Forms.Label()
        Me.ram_lab = New System.Windows.Forms.Label()
        Me.share_lab = New System.Windows.Forms.Label()
        Me.versionlab = New System.Windows.Forms.Label()
        Me.developerlab = New System.Windows.Forms.Label()
        Me.langbox = New System.Windows.Forms.TextBox()
        Me.browser = New System.Windows.Forms.FolderBrowserDialog()
        Me.checker = New System.Windows.Forms.Timer(Me.components)
        Me.Notification = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.notifymenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.browsecon = New System.Windows.Forms.ToolStripMenuItem()
        Me.launchcon = New System.Windows.Forms.ToolStripMenuItem()
        Me.Settings_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Generals_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Languages_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Themes_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tools_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Abouts_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.endcon = New System.Windows.Forms.ToolStripMenuItem()
        Me.Closecon = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Themes_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.languages_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.settings_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.notifybutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.browsebutt.SuspendLayout()
        Me.notifymenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'locationlab
        '
        Me.locationlab.AutoSize = True
        Me.locationlab.BackColor = System.Drawing.Color.Transparent
        Me.locationlab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locationlab.ForeColor = System.Drawing.Color.Firebrick
        Me.locationlab.Location = New System.Drawing.Point(12, 9)
        Me.locationlab.Name = "locationlab"
        Me.locationlab.Size = New System.Drawing.Size(181, 30)
        Me.locationlab.TabIndex = 0
        Me.locationlab.Text = "Hidden Fixer 1.9"
        '
        'Themes_pic
        '
        Me.Themes_pic.BackColor = System.Drawing.Color.Transparent
        Me.Themes_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Themes_pic.Image = Global.Hidden_Fixer.My.Resources.Resources.colours20
        Me.Themes_pic.Location = New System.Drawing.Point(290, 14)
        Me.Themes_pic.Name = "Themes_pic"
        Me.Themes_pic.Size = New System.Drawing.Size(20, 20)
        Me.Themes_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Themes_pic.TabIndex = 1
        Me.Themes_pic.TabStop = False
        Me.describer.SetToolTip(Me.Themes_pic, "Themes")
        '
        'languages_pic
        '
        Me.languages_pic.BackColor = System.Drawing.Color.Transparent
        Me.languages_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.languages_pic.Image = Global.Hidden_Fixer.My.Resources.Resources.Translation20
        Me.languages_pic.Location = New System.Drawing.Point(316, 14)
        Me.languages_pic.Name = "languages_pic"
        Me.languages_pic.Size = New System.Drawing.Size(20, 20)
        Me.languages_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.languages_pic.TabIndex = 2
        Me.languages_pic.TabStop = False
        Me.describer.SetToolTip(Me.languages_pic, "Languages")
        '
        'settings_pic
        '
        Me.settings_pic.BackColor = System.Drawing.Color.Transparent
        Me.settings_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.settings_pic.Image = Global.Hidden_Fixer.My.Resources.Resources.settings20
        Me.settings_pic.Location = New System.Drawing.Point(342, 14)
        Me.settings_pic.Name = "settings_pic"
        Me.settings_pic.Size = New System.Drawing.Size(20, 20)
        Me.settings_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.settings_pic.TabIndex = 3
        Me.settings_pic.TabStop = False
        Me.describer.SetToolTip(Me.settings_pic, "Tools and Settings")
        '
        'notifybutt
        '
        Me.notifybutt.BackColor = System.Drawing.Color.Transparent
        Me.notifybutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.notifybutt.Image = Global.Hidden_Fixer.My.Resources.Resources.notify32
        Me.notifybutt.Location = New System.Drawing.Point(368, 14)
        Me.notifybutt.Name = "notifybutt"
        Me.notifybutt.Size = New System.Drawing.Size(20, 20)
        Me.notifybutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.notifybutt.TabIndex = 4
        Me.notifybutt.TabStop = False
        '
        'buttframe_top
        '
        Me.buttframe_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.buttframe_top.Location = New System.Drawing.Point(60, 64)
        Me.buttframe_top.Name = "buttframe_top"
        Me.buttframe_top.Size = New System.Drawing.Size(280, 2)
        Me.buttframe_top.TabIndex = 5
        '
        'buttframe_bottom
        '
        Me.buttframe_bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.buttframe_bottom.Location = New System.Drawing.Point(60, 142)
        Me.buttframe_bottom.Name = "buttframe_bottom"
        Me.buttframe_bottom.Size = New System.Drawing.Size(280, 2)
        Me.buttframe_bottom.TabIndex = 6
        '
        'buttframe_left
        '
        Me.buttframe_left.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.buttframe_left.Location = New System.Drawing.Point(60, 64)
        Me.buttframe_left.Name = "buttframe_left"
        Me.buttframe_left.Size = New System.Drawing.Size(2, 80)
        Me.buttframe_left.TabIndex = 7
        '
        'buttframe_right
        '
        Me.buttframe_right.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.buttframe_right.Location = New System.Drawing.Point(338, 64)
        Me.buttframe_right.Name = "buttframe_right"
        Me.buttframe_right.Size = New System.Drawing.Size(2, 80)
        Me.buttframe_right.TabIndex = 8
        '
        'browsebutt
        '
        Me.browsebutt.BackColor = System.Drawing.Color.Gainsboro
        Me.browsebutt.Controls.Add(Me.browselab1)
        Me.browsebutt.Controls.Add(Me.browselab2)
        Me.browsebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.browsebutt.Location = New System.Drawing.Point(62, 66)
        Me.browsebutt.Name = "browsebutt"
        Me.browsebutt.Size = New System.Drawing.Size(276, 76)
        Me.browsebutt.TabIndex = 9
        '
        'browselab1
        '
        Me.browselab1.AutoSize = True
        Me.browselab1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browselab1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.browselab1.Location = New System.Drawing.Point(28, 10)
        Me.browselab1.Name = "browselab1"
        Me.browselab1.Size = New System.Drawing.Size(219, 30)
        Me.browselab1.TabIndex = 0
        Me.browselab1.Text = "Browse and FIX NOW"
        '
        'browselab2
        '
        Me.browselab2.AutoSize = True
        Me.browselab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browselab2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.browselab2.Location = New System.Drawing.Point(72, 46)
        Me.browselab2.Name = "browselab2"
        Me.browselab2.Size = New System.Drawing.Size(133, 17)
        Me.browselab2.TabIndex = 1
        Me.browselab2.Text = "ONE Click - All Clear"
        '
        'cpu_title
        '
        Me.cpu_title.AutoSize = True
        Me.cpu_title.BackColor = System.Drawing.Color.Transparent
        Me.cpu_title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpu_title.ForeColor = System.Drawing.Color.DimGray
        Me.cpu_title.Location = New System.Drawing.Point(12, 166)
        Me.cpu_title.Name = "cpu_title"
        Me.cpu_title.Size = New System.Drawing.Size(37, 15)
        Me.cpu_title.TabIndex = 10
        Me.cpu_title.Text = "CPU :"
        '
        'cpu_lab
        '
        Me.cpu_lab.AutoSize = True
        Me.cpu_lab.BackColor = System.Drawing.Color.Transparent
        Me.cpu_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpu_lab.ForeColor = System.Drawing.Color.DimGray
        Me.cpu_lab.Location = New System.Drawing.Point(110, 166)
        Me.cpu_lab.Name = "cpu_lab"
        Me.cpu_lab.Size = New System.Drawing.Size(23, 15)
        Me.cpu_lab.TabIndex = 11
        Me.cpu_lab.Text = "0%"
        '
        'ram_title
        '
        Me.ram_title.AutoSize = True
        Me.ram_title.BackColor = System.Drawing.Color.Transparent
        Me.ram_title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ram_title.ForeColor = System.Drawing.Color.DimGray
        Me.ram_title.Location = New System.Drawing.Point(12, 188)
        Me.ram_title.Name = "ram_title"
        Me.ram_title.Size = New System.Drawing.Size(38, 15)
        Me.ram_title.TabIndex = 12
        Me.ram_title.Text = "RAM :"
        '
        'ram_lab
        '
        Me.ram_lab.AutoSize = True
        Me.ram_lab.BackColor = System.Drawing.Color.Transparent
        Me.ram_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ram_lab.ForeColor = System.Drawing.Color.DimGray
        Me.ram_lab.Location = New System.Drawing.Point(110, 188)
        Me.ram_lab.Name = "ram_lab"
        Me.ram_lab.Size = New System.Drawing.Size(23, 15)
        Me.ram_lab.TabIndex = 13
        Me.ram_lab.Text = "0%"
        '
        'share_lab
        '
        Me.share_lab.AutoSize = True
        Me.share_lab.BackColor = System.Drawing.Color.Transparent
        Me.share_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.share_lab.ForeColor = System.Drawing.Color.DimGray
        Me.share_lab.Location = New System.Drawing.Point(260, 166)
        Me.share_lab.Name = "share_lab"
        Me.share_lab.Size = New System.Drawing.Size(125, 15)
        Me.share_lab.TabIndex = 14
        Me.share_lab.Text = "Share To Your Friends"
        '
        'versionlab
        '
        Me.versionlab.AutoSize = True
        Me.versionlab.BackColor = System.Drawing.Color.Transparent
        Me.versionlab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionlab.ForeColor = System.Drawing.Color.DimGray
        Me.versionlab.Location = New System.Drawing.Point(260, 188)
        Me.versionlab.Name = "versionlab"
        Me.versionlab.Size = New System.Drawing.Size(22, 15)
        Me.versionlab.TabIndex = 15
        Me.versionlab.Text = "1.9"
        '
        'developerlab
        '
        Me.developerlab.AutoSize = True
        Me.developerlab.BackColor = System.Drawing.Color.Transparent
        Me.developerlab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.developerlab.ForeColor = System.Drawing.Color.DimGray
        Me.developerlab.Location = New System.Drawing.Point(12, 214)
        Me.developerlab.Name = "developerlab"
        Me.developerlab.Size = New System.Drawing.Size(164, 15)
        Me.developerlab.TabIndex = 16
        Me.developerlab.Text = "Privilor Ralnotor, Developer"
        '
        'langbox
        '
        Me.langbox.Location = New System.Drawing.Point(330, 210)
        Me.langbox.Multiline = True
        Me.langbox.Name = "langbox"
        Me.langbox.Size = New System.Drawing.Size(50, 20)
        Me.langbox.TabIndex = 17
        Me.langbox.Visible = False
        '
        'browser
        '
        Me.browser.Description = "Choose your path to fix hidden files and folders."
        '
        'checker
        '
        Me.checker.Interval = 1000
        '
        'Notification
        '
        Me.Notification.ContextMenuStrip = Me.notifymenu
        Me.Notification.Icon = Global.Hidden_Fixer.My.Resources.Resources.Icon
        Me.Notification.Text = "Hidden Fixer 1.9"
        '
        'notifymenu
        '
        Me.notifymenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.browsecon, Me.launchcon, Me.Settings_con, Me.endcon, Me.Closecon})
        Me.notifymenu.Name = "notifymenu"
        Me.notifymenu.Size = New System.Drawing.Size(181, 114)
        '
        'browsecon
        '
        Me.browsecon.Name = "browsecon"
        Me.browsecon.Size = New System.Drawing.Size(180, 22)
        Me.browsecon.Text = "Browse and FIX NOW"
        '
        'launchcon
        '
        Me.launchcon.Name = "launchcon"
        Me.launchcon.Size = New System.Drawing.Size(180, 22)
        Me.launchcon.Text = "Launch Program"
        '
        'Settings_con
        '
        Me.Settings_con.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Generals_con, Me.Languages_con, Me.Themes_con, Me.Tools_con, Me.Abouts_con})
        Me.Settings_con.Name = "Settings_con"
        Me.Settings_con.Size = New System.Drawing.Size(180, 22)
        Me.Settings_con.Text = "Settings"
        '
        'Generals_con
        '
        Me.Generals_con.Name = "Generals_con"
        Me.Generals_con.Size = New System.Drawing.Size(180, 22)
        Me.Generals_con.Text = "Generals"
        '
        'Languages_con
        '
        Me.Languages_con.Name = "Languages_con"
        Me.Languages_con.Size = New System.Drawing.Size(180, 22)
        Me.Languages_con.Text = "Languages"
        '
        'Themes_con
        '
        Me.Themes_con.Name = "Themes_con"
        Me.Themes_con.Size = New System.Drawing.Size(180, 22)
        Me.Themes_con.Text = "Themes"
        '
        'Tools_con
        '
        Me.Tools_con.Name = "Tools_con"
        Me.Tools_con.Size = New System.Drawing.Size(180, 22)
        Me.Tools_con.Text = "Tools"
        '
        'Abouts_con
        '
        Me.Abouts_con.Name = "Abouts_con"
        Me.Abouts_con.Size = New System.Drawing.Size(180, 22)
        Me.Abouts_con.Text = "Abouts"
        '
        'endcon
        '
        Me.endcon.Name = "endcon"
        Me.endcon.Size = New System.Drawing.Size(180, 22)
        Me.endcon.Text = "Exit Program"
        '
        'Closecon
        '
        Me.Closecon.Name = "Closecon"
        Me.Closecon.Size = New System.Drawing.Size(180, 22)
        Me.Closecon.Text = "Close Menu"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.Controls.Add(Me.langbox)
        Me.Controls.Add(Me.developerlab)
        Me.Controls.Add(Me.versionlab)
        Me.Controls.Add(Me.share_lab)
        Me.Controls.Add(Me.ram_lab)
        Me.Controls.Add(Me.ram_title)
        Me.Controls.Add(Me.cpu_lab)
        Me.Controls.Add(Me.cpu_title)
        Me.Controls.Add(Me.browsebutt)
        Me.Controls.Add(Me.buttframe_right)
        Me.Controls.Add(Me.buttframe_left)
        Me.Controls.Add(Me.buttframe_bottom)
        Me.Controls.Add(Me.buttframe_top)
        Me.Controls.Add(Me.notifybutt)
        Me.Controls.Add(Me.settings_pic)
        Me.Controls.Add(Me.languages_pic)
        Me.Controls.Add(Me.Themes_pic)
        Me.Controls.Add(Me.locationlab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.Hidden_Fixer.My.Resources.Resources.Icon
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hidden Fixer 1.9"
        CType(Me.Themes_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.languages_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.settings_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.notifybutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.browsebutt.ResumeLayout(False)
        Me.browsebutt.PerformLayout()
        Me.notifymenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents locationlab As System.Windows.Forms.Label
    Friend WithEvents Themes_pic As System.Windows.Forms.PictureBox
    Friend WithEvents languages_pic As System.Windows.Forms.PictureBox
    Friend WithEvents settings_pic As System.Windows.Forms.PictureBox
    Friend WithEvents notifybutt As System.Windows.Forms.PictureBox
    Friend WithEvents describer As System.Windows.Forms.ToolTip
    Friend WithEvents buttframe_top As System.Windows.Forms.Panel
    Friend WithEvents buttframe_bottom As System.Windows.Forms.Panel
    Friend WithEvents buttframe_left As System.Windows.Forms.Panel
    Friend WithEvents buttframe_right As System.Windows.Forms.Panel
    Friend WithEvents browsebutt As System.Windows.Forms.Panel
    Friend WithEvents browselab1 As System.Windows.Forms.Label
    Friend WithEvents browselab2 As System.Windows.Forms.Label
    Friend WithEvents cpu_title As System.Windows.Forms.Label
    Friend WithEvents cpu_lab As System.Windows.Forms.Label
    Friend WithEvents ram_title As System.Windows.Forms.Label
    Friend WithEvents ram_lab As System.Windows.Forms.Label
    Friend WithEvents share_lab As System.Windows.Forms.Label
    Friend WithEvents versionlab As System.Windows.Forms.Label
    Friend WithEvents developerlab As System.Windows.Forms.Label
    Friend WithEvents langbox As System.Windows.Forms.TextBox
    Friend WithEvents browser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents checker As System.Windows.Forms.Timer
    Friend WithEvents Notification As System.Windows.Forms.NotifyIcon
    Friend WithEvents notifymenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents browsecon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents launchcon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Settings_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Generals_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Languages_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Themes_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Abouts_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents endcon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Closecon As System.Windows.Forms.ToolStripMenuItem
End Class
