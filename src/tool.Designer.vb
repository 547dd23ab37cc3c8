<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tool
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tool))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.hfconsole_des = New System.Windows.Forms.Label()
        Me.hfconsole_lab = New System.Windows.Forms.Label()
        Me.tryconsole_butt = New System.Windows.Forms.Button()
        Me.deployconsole_butt = New System.Windows.Forms.Button()
        Me.hfconsole_box = New System.Windows.Forms.TextBox()
        Me.saveconsole_box = New System.Windows.Forms.SaveFileDialog()
        Me.checker = New System.Windows.Forms.Timer(Me.components)
        Me.ramlab = New System.Windows.Forms.Label()
        Me.cpulab = New System.Windows.Forms.Label()
        Me.cpu_lab = New System.Windows.Forms.Label()
        Me.ram_lab = New System.Windows.Forms.Label()
        Me.netlab = New System.Windows.Forms.Label()
        Me.net_lab = New System.Windows.Forms.Label()
        Me.hm_browsebutt = New System.Windows.Forms.Button()
        Me.hm_lab = New System.Windows.Forms.Label()
        Me.hm_des = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.hm_readonlycheck = New System.Windows.Forms.CheckBox()
        Me.hm_attrib = New System.Windows.Forms.Label()
        Me.hm_archivecheck = New System.Windows.Forms.CheckBox()
        Me.hm_hiddencheck = New System.Windows.Forms.CheckBox()
        Me.update_butt = New System.Windows.Forms.Button()
        Me.update_lab = New System.Windows.Forms.Label()
        Me.update_des = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.browser = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.HFconsoleIcon
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'hfconsole_des
        '
        Me.hfconsole_des.AutoSize = True
        Me.hfconsole_des.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hfconsole_des.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hfconsole_des.Location = New System.Drawing.Point(84, 33)
        Me.hfconsole_des.Name = "hfconsole_des"
        Me.hfconsole_des.Size = New System.Drawing.Size(324, 15)
        Me.hfconsole_des.TabIndex = 1
        Me.hfconsole_des.Text = "A simple and universal version, using well in rush time once."
        '
        'hfconsole_lab
        '
        Me.hfconsole_lab.AutoSize = True
        Me.hfconsole_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hfconsole_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hfconsole_lab.Location = New System.Drawing.Point(84, 12)
        Me.hfconsole_lab.Name = "hfconsole_lab"
        Me.hfconsole_lab.Size = New System.Drawing.Size(119, 15)
        Me.hfconsole_lab.TabIndex = 2
        Me.hfconsole_lab.Text = "Hidden Fixer Console"
        '
        'tryconsole_butt
        '
        Me.tryconsole_butt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tryconsole_butt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.tryconsole_butt.Location = New System.Drawing.Point(87, 54)
        Me.tryconsole_butt.Name = "tryconsole_butt"
        Me.tryconsole_butt.Size = New System.Drawing.Size(90, 24)
        Me.tryconsole_butt.TabIndex = 3
        Me.tryconsole_butt.Text = "Try it"
        Me.tryconsole_butt.UseVisualStyleBackColor = True
        '
        'deployconsole_butt
        '
        Me.deployconsole_butt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deployconsole_butt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.deployconsole_butt.Location = New System.Drawing.Point(183, 54)
        Me.deployconsole_butt.Name = "deployconsole_butt"
        Me.deployconsole_butt.Size = New System.Drawing.Size(130, 24)
        Me.deployconsole_butt.TabIndex = 4
        Me.deployconsole_butt.Text = "Deploy it now"
        Me.deployconsole_butt.UseVisualStyleBackColor = True
        '
        'hfconsole_box
        '
        Me.hfconsole_box.Location = New System.Drawing.Point(358, 54)
        Me.hfconsole_box.Multiline = True
        Me.hfconsole_box.Name = "hfconsole_box"
        Me.hfconsole_box.Size = New System.Drawing.Size(70, 21)
        Me.hfconsole_box.TabIndex = 5
        Me.hfconsole_box.Text = resources.GetString("hfconsole_box.Text")
        Me.hfconsole_box.Visible = False
        '
        'saveconsole_box
        '
        Me.saveconsole_box.FileName = "Hidden Fixer Console"
        Me.saveconsole_box.Filter = "Batch Files (*.bat)|*.bat"
        '
        'checker
        '
        Me.checker.Interval = 1000
        '
        'ramlab
        '
        Me.ramlab.AutoSize = True
        Me.ramlab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramlab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ramlab.Location = New System.Drawing.Point(221, 337)
        Me.ramlab.Name = "ramlab"
        Me.ramlab.Size = New System.Drawing.Size(39, 15)
        Me.ramlab.TabIndex = 6
        Me.ramlab.Text = "RAM :"
        '
        'cpulab
        '
        Me.cpulab.AutoSize = True
        Me.cpulab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpulab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cpulab.Location = New System.Drawing.Point(152, 337)
        Me.cpulab.Name = "cpulab"
        Me.cpulab.Size = New System.Drawing.Size(36, 15)
        Me.cpulab.TabIndex = 7
        Me.cpulab.Text = "CPU :"
        '
        'cpu_lab
        '
        Me.cpu_lab.AutoSize = True
        Me.cpu_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpu_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cpu_lab.Location = New System.Drawing.Point(185, 337)
        Me.cpu_lab.Name = "cpu_lab"
        Me.cpu_lab.Size = New System.Drawing.Size(35, 15)
        Me.cpu_lab.TabIndex = 8
        Me.cpu_lab.Text = "100%"
        '
        'ram_lab
        '
        Me.ram_lab.AutoSize = True
        Me.ram_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ram_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.ram_lab.Location = New System.Drawing.Point(257, 337)
        Me.ram_lab.Name = "ram_lab"
        Me.ram_lab.Size = New System.Drawing.Size(35, 15)
        Me.ram_lab.TabIndex = 9
        Me.ram_lab.Text = "100%"
        '
        'netlab
        '
        Me.netlab.AutoSize = True
        Me.netlab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netlab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.netlab.Location = New System.Drawing.Point(293, 337)
        Me.netlab.Name = "netlab"
        Me.netlab.Size = New System.Drawing.Size(75, 15)
        Me.netlab.TabIndex = 10
        Me.netlab.Text = "Connection :"
        '
        'net_lab
        '
        Me.net_lab.AutoSize = True
        Me.net_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.net_lab.ForeColor = System.Drawing.Color.DarkGreen
        Me.net_lab.Location = New System.Drawing.Point(365, 337)
        Me.net_lab.Name = "net_lab"
        Me.net_lab.Size = New System.Drawing.Size(68, 15)
        Me.net_lab.TabIndex = 11
        Me.net_lab.Text = "Unavailable"
        '
        'hm_browsebutt
        '
        Me.hm_browsebutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_browsebutt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_browsebutt.Location = New System.Drawing.Point(87, 179)
        Me.hm_browsebutt.Name = "hm_browsebutt"
        Me.hm_browsebutt.Size = New System.Drawing.Size(320, 26)
        Me.hm_browsebutt.TabIndex = 15
        Me.hm_browsebutt.Text = "Browse and ADD NOW"
        Me.hm_browsebutt.UseVisualStyleBackColor = True
        '
        'hm_lab
        '
        Me.hm_lab.AutoSize = True
        Me.hm_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_lab.Location = New System.Drawing.Point(84, 110)
        Me.hm_lab.Name = "hm_lab"
        Me.hm_lab.Size = New System.Drawing.Size(82, 15)
        Me.hm_lab.TabIndex = 14
        Me.hm_lab.Text = "Hidden Maker"
        '
        'hm_des
        '
        Me.hm_des.AutoSize = True
        Me.hm_des.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_des.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_des.Location = New System.Drawing.Point(84, 131)
        Me.hm_des.Name = "hm_des"
        Me.hm_des.Size = New System.Drawing.Size(323, 15)
        Me.hm_des.TabIndex = 13
        Me.hm_des.Text = "An opposite program which allows you to hide your folders."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.HiddenMaker_icon64
        Me.PictureBox2.Location = New System.Drawing.Point(12, 110)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(66, 95)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'hm_readonlycheck
        '
        Me.hm_readonlycheck.AutoSize = True
        Me.hm_readonlycheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_readonlycheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_readonlycheck.Location = New System.Drawing.Point(180, 154)
        Me.hm_readonlycheck.Name = "hm_readonlycheck"
        Me.hm_readonlycheck.Size = New System.Drawing.Size(82, 19)
        Me.hm_readonlycheck.TabIndex = 16
        Me.hm_readonlycheck.Text = "Read-Only"
        Me.hm_readonlycheck.UseVisualStyleBackColor = True
        '
        'hm_attrib
        '
        Me.hm_attrib.AutoSize = True
        Me.hm_attrib.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_attrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_attrib.Location = New System.Drawing.Point(84, 156)
        Me.hm_attrib.Name = "hm_attrib"
        Me.hm_attrib.Size = New System.Drawing.Size(90, 15)
        Me.hm_attrib.TabIndex = 17
        Me.hm_attrib.Text = "Add Attributes :"
        '
        'hm_archivecheck
        '
        Me.hm_archivecheck.AutoSize = True
        Me.hm_archivecheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_archivecheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_archivecheck.Location = New System.Drawing.Point(268, 154)
        Me.hm_archivecheck.Name = "hm_archivecheck"
        Me.hm_archivecheck.Size = New System.Drawing.Size(66, 19)
        Me.hm_archivecheck.TabIndex = 18
        Me.hm_archivecheck.Text = "Archive"
        Me.hm_archivecheck.UseVisualStyleBackColor = True
        '
        'hm_hiddencheck
        '
        Me.hm_hiddencheck.AutoSize = True
        Me.hm_hiddencheck.Checked = True
        Me.hm_hiddencheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hm_hiddencheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hm_hiddencheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hm_hiddencheck.Location = New System.Drawing.Point(340, 154)
        Me.hm_hiddencheck.Name = "hm_hiddencheck"
        Me.hm_hiddencheck.Size = New System.Drawing.Size(65, 19)
        Me.hm_hiddencheck.TabIndex = 19
        Me.hm_hiddencheck.Text = "Hidden"
        Me.hm_hiddencheck.UseVisualStyleBackColor = True
        '
        'update_butt
        '
        Me.update_butt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_butt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.update_butt.Location = New System.Drawing.Point(87, 277)
        Me.update_butt.Name = "update_butt"
        Me.update_butt.Size = New System.Drawing.Size(318, 26)
        Me.update_butt.TabIndex = 23
        Me.update_butt.Text = "Check for updates"
        Me.update_butt.UseVisualStyleBackColor = True
        '
        'update_lab
        '
        Me.update_lab.AutoSize = True
        Me.update_lab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.update_lab.Location = New System.Drawing.Point(84, 235)
        Me.update_lab.Name = "update_lab"
        Me.update_lab.Size = New System.Drawing.Size(49, 15)
        Me.update_lab.TabIndex = 22
        Me.update_lab.Text = "Updater"
        '
        'update_des
        '
        Me.update_des.AutoSize = True
        Me.update_des.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_des.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.update_des.Location = New System.Drawing.Point(84, 256)
        Me.update_des.Name = "update_des"
        Me.update_des.Size = New System.Drawing.Size(307, 15)
        Me.update_des.TabIndex = 21
        Me.update_des.Text = "Get more new features and offers by keeping up-to-date."
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.updater_icon64
        Me.PictureBox3.Location = New System.Drawing.Point(12, 235)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 20
        Me.PictureBox3.TabStop = False
        '
        'browser
        '
        Me.browser.Description = "Choose your addable directory to add attributes to your folders."
        '
        'tool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 361)
        Me.Controls.Add(Me.update_butt)
        Me.Controls.Add(Me.update_lab)
        Me.Controls.Add(Me.update_des)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.hm_hiddencheck)
        Me.Controls.Add(Me.hm_archivecheck)
        Me.Controls.Add(Me.hm_attrib)
        Me.Controls.Add(Me.hm_readonlycheck)
        Me.Controls.Add(Me.hm_browsebutt)
        Me.Controls.Add(Me.hm_lab)
        Me.Controls.Add(Me.hm_des)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.net_lab)
        Me.Controls.Add(Me.netlab)
        Me.Controls.Add(Me.ram_lab)
        Me.Controls.Add(Me.cpu_lab)
        Me.Controls.Add(Me.cpulab)
        Me.Controls.Add(Me.ramlab)
        Me.Controls.Add(Me.hfconsole_box)
        Me.Controls.Add(Me.deployconsole_butt)
        Me.Controls.Add(Me.tryconsole_butt)
        Me.Controls.Add(Me.hfconsole_lab)
        Me.Controls.Add(Me.hfconsole_des)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "tool"
        Me.Text = "tool"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents hfconsole_des As System.Windows.Forms.Label
    Friend WithEvents hfconsole_lab As System.Windows.Forms.Label
    Friend WithEvents tryconsole_butt As System.Windows.Forms.Button
    Friend WithEvents deployconsole_butt As System.Windows.Forms.Button
    Friend WithEvents hfconsole_box As System.Windows.Forms.TextBox
    Friend WithEvents saveconsole_box As System.Windows.Forms.SaveFileDialog
    Friend WithEvents checker As System.Windows.Forms.Timer
    Friend WithEvents ramlab As System.Windows.Forms.Label
    Friend WithEvents cpulab As System.Windows.Forms.Label
    Friend WithEvents cpu_lab As System.Windows.Forms.Label
    Friend WithEvents ram_lab As System.Windows.Forms.Label
    Friend WithEvents netlab As System.Windows.Forms.Label
    Friend WithEvents net_lab As System.Windows.Forms.Label
    Friend WithEvents hm_browsebutt As System.Windows.Forms.Button
    Friend WithEvents hm_lab As System.Windows.Forms.Label
    Friend WithEvents hm_des As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents hm_readonlycheck As System.Windows.Forms.CheckBox
    Friend WithEvents hm_attrib As System.Windows.Forms.Label
    Friend WithEvents hm_archivecheck As System.Windows.Forms.CheckBox
    Friend WithEvents hm_hiddencheck As System.Windows.Forms.CheckBox
    Friend WithEvents update_butt As System.Windows.Forms.Button
    Friend WithEvents update_lab As System.Windows.Forms.Label
    Friend WithEvents update_des As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents browser As System.Windows.Forms.FolderBrowserDialog
End Class
