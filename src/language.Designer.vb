<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class language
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
        Me.langarea = New System.Windows.Forms.Panel()
        Me.langstatfull = New System.Windows.Forms.Label()
        Me.langstat = New System.Windows.Forms.Label()
        Me.downloadlangbutt = New System.Windows.Forms.Button()
        Me.defaultlangbutt = New System.Windows.Forms.Button()
        Me.importlangbutt = New System.Windows.Forms.Button()
        Me.open_butt = New System.Windows.Forms.Button()
        Me.importgroup = New System.Windows.Forms.GroupBox()
        Me.makelanggroup = New System.Windows.Forms.GroupBox()
        Me.notedes = New System.Windows.Forms.TextBox()
        Me.save_butt = New System.Windows.Forms.Button()
        Me.lang_prev_box = New System.Windows.Forms.TextBox()
        Me.import_dialog = New System.Windows.Forms.OpenFileDialog()
        Me.save_dialog = New System.Windows.Forms.SaveFileDialog()
        Me.langarea.SuspendLayout()
        Me.importgroup.SuspendLayout()
        Me.makelanggroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'langarea
        '
        Me.langarea.Controls.Add(Me.langstatfull)
        Me.langarea.Controls.Add(Me.langstat)
        Me.langarea.Location = New System.Drawing.Point(6, 25)
        Me.langarea.Name = "langarea"
        Me.langarea.Size = New System.Drawing.Size(128, 102)
        Me.langarea.TabIndex = 39
        '
        'langstatfull
        '
        Me.langstatfull.AutoSize = True
        Me.langstatfull.BackColor = System.Drawing.Color.Transparent
        Me.langstatfull.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.langstatfull.ForeColor = System.Drawing.Color.DimGray
        Me.langstatfull.Location = New System.Drawing.Point(13, 61)
        Me.langstatfull.Name = "langstatfull"
        Me.langstatfull.Size = New System.Drawing.Size(102, 37)
        Me.langstatfull.TabIndex = 34
        Me.langstatfull.Text = "English"
        '
        'langstat
        '
        Me.langstat.AutoSize = True
        Me.langstat.BackColor = System.Drawing.Color.Transparent
        Me.langstat.Font = New System.Drawing.Font("Segoe UI", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.langstat.ForeColor = System.Drawing.Color.DimGray
        Me.langstat.Location = New System.Drawing.Point(25, 3)
        Me.langstat.Name = "langstat"
        Me.langstat.Size = New System.Drawing.Size(76, 54)
        Me.langstat.TabIndex = 33
        Me.langstat.Text = "EN"
        '
        'downloadlangbutt
        '
        Me.downloadlangbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.downloadlangbutt.Location = New System.Drawing.Point(163, 100)
        Me.downloadlangbutt.Name = "downloadlangbutt"
        Me.downloadlangbutt.Size = New System.Drawing.Size(247, 27)
        Me.downloadlangbutt.TabIndex = 38
        Me.downloadlangbutt.Text = "Download Language"
        Me.downloadlangbutt.UseVisualStyleBackColor = True
        '
        'defaultlangbutt
        '
        Me.defaultlangbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.defaultlangbutt.Location = New System.Drawing.Point(163, 58)
        Me.defaultlangbutt.Name = "defaultlangbutt"
        Me.defaultlangbutt.Size = New System.Drawing.Size(247, 27)
        Me.defaultlangbutt.TabIndex = 37
        Me.defaultlangbutt.Text = "Default Language"
        Me.defaultlangbutt.UseVisualStyleBackColor = True
        '
        'importlangbutt
        '
        Me.importlangbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importlangbutt.Location = New System.Drawing.Point(163, 25)
        Me.importlangbutt.Name = "importlangbutt"
        Me.importlangbutt.Size = New System.Drawing.Size(247, 27)
        Me.importlangbutt.TabIndex = 36
        Me.importlangbutt.Text = "Import Language"
        Me.importlangbutt.UseVisualStyleBackColor = True
        '
        'open_butt
        '
        Me.open_butt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.open_butt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.open_butt.Location = New System.Drawing.Point(303, 123)
        Me.open_butt.Name = "open_butt"
        Me.open_butt.Size = New System.Drawing.Size(107, 28)
        Me.open_butt.TabIndex = 40
        Me.open_butt.Text = "Open Editor"
        Me.open_butt.UseVisualStyleBackColor = True
        '
        'importgroup
        '
        Me.importgroup.Controls.Add(Me.langarea)
        Me.importgroup.Controls.Add(Me.importlangbutt)
        Me.importgroup.Controls.Add(Me.defaultlangbutt)
        Me.importgroup.Controls.Add(Me.downloadlangbutt)
        Me.importgroup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importgroup.Location = New System.Drawing.Point(12, 7)
        Me.importgroup.Name = "importgroup"
        Me.importgroup.Size = New System.Drawing.Size(416, 145)
        Me.importgroup.TabIndex = 41
        Me.importgroup.TabStop = False
        Me.importgroup.Text = "Languages Importation"
        '
        'makelanggroup
        '
        Me.makelanggroup.Controls.Add(Me.notedes)
        Me.makelanggroup.Controls.Add(Me.save_butt)
        Me.makelanggroup.Controls.Add(Me.lang_prev_box)
        Me.makelanggroup.Controls.Add(Me.open_butt)
        Me.makelanggroup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.makelanggroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.makelanggroup.Location = New System.Drawing.Point(12, 158)
        Me.makelanggroup.Name = "makelanggroup"
        Me.makelanggroup.Size = New System.Drawing.Size(416, 194)
        Me.makelanggroup.TabIndex = 42
        Me.makelanggroup.TabStop = False
        Me.makelanggroup.Text = "Make your own Language Packs"
        '
        'notedes
        '
        Me.notedes.BackColor = System.Drawing.SystemColors.Control
        Me.notedes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.notedes.ForeColor = System.Drawing.Color.DarkRed
        Me.notedes.Location = New System.Drawing.Point(303, 22)
        Me.notedes.Multiline = True
        Me.notedes.Name = "notedes"
        Me.notedes.ReadOnly = True
        Me.notedes.Size = New System.Drawing.Size(107, 91)
        Me.notedes.TabIndex = 44
        Me.notedes.Text = "*Note : These Language Packs are the text files. You can modify them everytime a" & _
    "nd everywhere."
        Me.notedes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'save_butt
        '
        Me.save_butt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save_butt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.save_butt.Location = New System.Drawing.Point(303, 157)
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(107, 28)
        Me.save_butt.TabIndex = 43
        Me.save_butt.Text = "Save As"
        Me.save_butt.UseVisualStyleBackColor = True
        '
        'lang_prev_box
        '
        Me.lang_prev_box.BackColor = System.Drawing.Color.White
        Me.lang_prev_box.ForeColor = System.Drawing.Color.DimGray
        Me.lang_prev_box.Location = New System.Drawing.Point(7, 22)
        Me.lang_prev_box.Multiline = True
        Me.lang_prev_box.Name = "lang_prev_box"
        Me.lang_prev_box.ReadOnly = True
        Me.lang_prev_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.lang_prev_box.Size = New System.Drawing.Size(290, 163)
        Me.lang_prev_box.TabIndex = 41
        '
        'import_dialog
        '
        Me.import_dialog.Filter = "Text Files (*.txt)|*.txt |All Files (*.*)|*.*"
        Me.import_dialog.Title = "Import Language..."
        '
        'save_dialog
        '
        Me.save_dialog.FileName = "HiddenFixer_19_English"
        Me.save_dialog.Filter = "Text Files (*.txt)|*.txt |All Files (*.*)|*.*"
        Me.save_dialog.Title = "Save Language Pack As..."
        '
        'language
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 361)
        Me.Controls.Add(Me.makelanggroup)
        Me.Controls.Add(Me.importgroup)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "language"
        Me.Text = "language"
        Me.langarea.ResumeLayout(False)
        Me.langarea.PerformLayout()
        Me.importgroup.ResumeLayout(False)
        Me.makelanggroup.ResumeLayout(False)
        Me.makelanggroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents langarea As System.Windows.Forms.Panel
    Friend WithEvents langstatfull As System.Windows.Forms.Label
    Friend WithEvents langstat As System.Windows.Forms.Label
    Friend WithEvents downloadlangbutt As System.Windows.Forms.Button
    Friend WithEvents defaultlangbutt As System.Windows.Forms.Button
    Friend WithEvents importlangbutt As System.Windows.Forms.Button
    Friend WithEvents open_butt As System.Windows.Forms.Button
    Friend WithEvents importgroup As System.Windows.Forms.GroupBox
    Friend WithEvents makelanggroup As System.Windows.Forms.GroupBox
    Friend WithEvents lang_prev_box As System.Windows.Forms.TextBox
    Friend WithEvents save_butt As System.Windows.Forms.Button
    Friend WithEvents notedes As System.Windows.Forms.TextBox
    Friend WithEvents import_dialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents save_dialog As System.Windows.Forms.SaveFileDialog
End Class
