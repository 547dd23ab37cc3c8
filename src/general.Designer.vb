<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class general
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
        Me.attributegroup = New System.Windows.Forms.GroupBox()
        Me.folderscheck = New System.Windows.Forms.CheckBox()
        Me.systemcheck = New System.Windows.Forms.CheckBox()
        Me.hiddencheck = New System.Windows.Forms.CheckBox()
        Me.archivecheck = New System.Windows.Forms.CheckBox()
        Me.readonlycheck = New System.Windows.Forms.CheckBox()
        Me.optiongroup = New System.Windows.Forms.GroupBox()
        Me.opencheck = New System.Windows.Forms.CheckBox()
        Me.notifycheck = New System.Windows.Forms.CheckBox()
        Me.updatecheck = New System.Windows.Forms.CheckBox()
        Me.run_startupcheck = New System.Windows.Forms.CheckBox()
        Me.attributegroup.SuspendLayout()
        Me.optiongroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'attributegroup
        '
        Me.attributegroup.Controls.Add(Me.folderscheck)
        Me.attributegroup.Controls.Add(Me.systemcheck)
        Me.attributegroup.Controls.Add(Me.hiddencheck)
        Me.attributegroup.Controls.Add(Me.archivecheck)
        Me.attributegroup.Controls.Add(Me.readonlycheck)
        Me.attributegroup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attributegroup.Location = New System.Drawing.Point(12, 172)
        Me.attributegroup.Name = "attributegroup"
        Me.attributegroup.Size = New System.Drawing.Size(416, 177)
        Me.attributegroup.TabIndex = 0
        Me.attributegroup.TabStop = False
        Me.attributegroup.Text = "Attributes"
        '
        'folderscheck
        '
        Me.folderscheck.AutoSize = True
        Me.folderscheck.Checked = True
        Me.folderscheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.folderscheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.folderscheck.Location = New System.Drawing.Point(41, 142)
        Me.folderscheck.Name = "folderscheck"
        Me.folderscheck.Size = New System.Drawing.Size(301, 19)
        Me.folderscheck.TabIndex = 4
        Me.folderscheck.Text = "Fix both files and folders system      (Recommended)"
        Me.folderscheck.UseVisualStyleBackColor = True
        '
        'systemcheck
        '
        Me.systemcheck.AutoSize = True
        Me.systemcheck.Checked = True
        Me.systemcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.systemcheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemcheck.Location = New System.Drawing.Point(41, 114)
        Me.systemcheck.Name = "systemcheck"
        Me.systemcheck.Size = New System.Drawing.Size(297, 19)
        Me.systemcheck.TabIndex = 3
        Me.systemcheck.Text = "Fix 'System' file attribute                  (Recommended)"
        Me.systemcheck.UseVisualStyleBackColor = True
        '
        'hiddencheck
        '
        Me.hiddencheck.AutoSize = True
        Me.hiddencheck.Checked = True
        Me.hiddencheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hiddencheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hiddencheck.Location = New System.Drawing.Point(41, 86)
        Me.hiddencheck.Name = "hiddencheck"
        Me.hiddencheck.Size = New System.Drawing.Size(295, 19)
        Me.hiddencheck.TabIndex = 2
        Me.hiddencheck.Text = "Fix 'Hidden' file attribute                 (Recommended)"
        Me.hiddencheck.UseVisualStyleBackColor = True
        '
        'archivecheck
        '
        Me.archivecheck.AutoSize = True
        Me.archivecheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.archivecheck.Location = New System.Drawing.Point(41, 58)
        Me.archivecheck.Name = "archivecheck"
        Me.archivecheck.Size = New System.Drawing.Size(156, 19)
        Me.archivecheck.TabIndex = 1
        Me.archivecheck.Text = "Fix 'Archive' file attribute"
        Me.archivecheck.UseVisualStyleBackColor = True
        '
        'readonlycheck
        '
        Me.readonlycheck.AutoSize = True
        Me.readonlycheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.readonlycheck.Location = New System.Drawing.Point(41, 30)
        Me.readonlycheck.Name = "readonlycheck"
        Me.readonlycheck.Size = New System.Drawing.Size(172, 19)
        Me.readonlycheck.TabIndex = 0
        Me.readonlycheck.Text = "Fix 'Read-Only' file attribute"
        Me.readonlycheck.UseVisualStyleBackColor = True
        '
        'optiongroup
        '
        Me.optiongroup.Controls.Add(Me.opencheck)
        Me.optiongroup.Controls.Add(Me.notifycheck)
        Me.optiongroup.Controls.Add(Me.updatecheck)
        Me.optiongroup.Controls.Add(Me.run_startupcheck)
        Me.optiongroup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiongroup.Location = New System.Drawing.Point(12, 6)
        Me.optiongroup.Name = "optiongroup"
        Me.optiongroup.Size = New System.Drawing.Size(416, 160)
        Me.optiongroup.TabIndex = 1
        Me.optiongroup.TabStop = False
        Me.optiongroup.Text = "Options"
        '
        'opencheck
        '
        Me.opencheck.AutoSize = True
        Me.opencheck.Checked = True
        Me.opencheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opencheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opencheck.Location = New System.Drawing.Point(41, 113)
        Me.opencheck.Name = "opencheck"
        Me.opencheck.Size = New System.Drawing.Size(247, 19)
        Me.opencheck.TabIndex = 8
        Me.opencheck.Text = "Open chosen directory location after fixed"
        Me.opencheck.UseVisualStyleBackColor = True
        '
        'notifycheck
        '
        Me.notifycheck.AutoSize = True
        Me.notifycheck.Checked = True
        Me.notifycheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.notifycheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notifycheck.Location = New System.Drawing.Point(41, 57)
        Me.notifycheck.Name = "notifycheck"
        Me.notifycheck.Size = New System.Drawing.Size(151, 19)
        Me.notifycheck.TabIndex = 7
        Me.notifycheck.Text = "Enable notification icon"
        Me.notifycheck.UseVisualStyleBackColor = True
        '
        'updatecheck
        '
        Me.updatecheck.AutoSize = True
        Me.updatecheck.Checked = True
        Me.updatecheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.updatecheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatecheck.Location = New System.Drawing.Point(41, 85)
        Me.updatecheck.Name = "updatecheck"
        Me.updatecheck.Size = New System.Drawing.Size(308, 19)
        Me.updatecheck.TabIndex = 6
        Me.updatecheck.Text = "Automatically update when newer version is available"
        Me.updatecheck.UseVisualStyleBackColor = True
        '
        'run_startupcheck
        '
        Me.run_startupcheck.AutoSize = True
        Me.run_startupcheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.run_startupcheck.Location = New System.Drawing.Point(41, 29)
        Me.run_startupcheck.Name = "run_startupcheck"
        Me.run_startupcheck.Size = New System.Drawing.Size(153, 19)
        Me.run_startupcheck.TabIndex = 5
        Me.run_startupcheck.Text = "Run at Windows Startup"
        Me.run_startupcheck.UseVisualStyleBackColor = True
        '
        'general
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 361)
        Me.Controls.Add(Me.optiongroup)
        Me.Controls.Add(Me.attributegroup)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "general"
        Me.Text = "general"
        Me.attributegroup.ResumeLayout(False)
        Me.attributegroup.PerformLayout()
        Me.optiongroup.ResumeLayout(False)
        Me.optiongroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents attributegroup As System.Windows.Forms.GroupBox
    Friend WithEvents optiongroup As System.Windows.Forms.GroupBox
    Friend WithEvents folderscheck As System.Windows.Forms.CheckBox
    Friend WithEvents systemcheck As System.Windows.Forms.CheckBox
    Friend WithEvents hiddencheck As System.Windows.Forms.CheckBox
    Friend WithEvents archivecheck As System.Windows.Forms.CheckBox
    Friend WithEvents readonlycheck As System.Windows.Forms.CheckBox
    Friend WithEvents notifycheck As System.Windows.Forms.CheckBox
    Friend WithEvents updatecheck As System.Windows.Forms.CheckBox
    Friend WithEvents run_startupcheck As System.Windows.Forms.CheckBox
    Friend WithEvents opencheck As System.Windows.Forms.CheckBox
End Class
