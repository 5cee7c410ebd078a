<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMedicineAdd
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
        Me.gbmedicine = New System.Windows.Forms.GroupBox()
        Me.txtdosage = New System.Windows.Forms.ComboBox()
        Me.txtmid = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtunit = New System.Windows.Forms.ComboBox()
        Me.txtcomposition = New System.Windows.Forms.TextBox()
        Me.cbeve = New System.Windows.Forms.CheckBox()
        Me.cbaft = New System.Windows.Forms.CheckBox()
        Me.cbmor = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmbfreq = New System.Windows.Forms.ComboBox()
        Me.cmbintake = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtduration = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtmedicine = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.gbmedicine.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbmedicine
        '
        Me.gbmedicine.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gbmedicine.Controls.Add(Me.txtdosage)
        Me.gbmedicine.Controls.Add(Me.txtmid)
        Me.gbmedicine.Controls.Add(Me.Button2)
        Me.gbmedicine.Controls.Add(Me.Button1)
        Me.gbmedicine.Controls.Add(Me.Label59)
        Me.gbmedicine.Controls.Add(Me.Label58)
        Me.gbmedicine.Controls.Add(Me.txtunit)
        Me.gbmedicine.Controls.Add(Me.txtcomposition)
        Me.gbmedicine.Controls.Add(Me.cbeve)
        Me.gbmedicine.Controls.Add(Me.cbaft)
        Me.gbmedicine.Controls.Add(Me.cbmor)
        Me.gbmedicine.Controls.Add(Me.Label51)
        Me.gbmedicine.Controls.Add(Me.cmbfreq)
        Me.gbmedicine.Controls.Add(Me.cmbintake)
        Me.gbmedicine.Controls.Add(Me.Label50)
        Me.gbmedicine.Controls.Add(Me.txtduration)
        Me.gbmedicine.Controls.Add(Me.Label53)
        Me.gbmedicine.Controls.Add(Me.Label52)
        Me.gbmedicine.Controls.Add(Me.Button3)
        Me.gbmedicine.Controls.Add(Me.txtmedicine)
        Me.gbmedicine.Controls.Add(Me.Label37)
        Me.gbmedicine.Location = New System.Drawing.Point(11, 8)
        Me.gbmedicine.Name = "gbmedicine"
        Me.gbmedicine.Size = New System.Drawing.Size(644, 311)
        Me.gbmedicine.TabIndex = 502
        Me.gbmedicine.TabStop = False
        '
        'txtdosage
        '
        Me.txtdosage.DropDownHeight = 150
        Me.txtdosage.DropDownWidth = 120
        Me.txtdosage.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdosage.FormattingEnabled = True
        Me.txtdosage.IntegralHeight = False
        Me.txtdosage.Items.AddRange(New Object() {"½", "1", "2", "3", "4"})
        Me.txtdosage.Location = New System.Drawing.Point(414, 50)
        Me.txtdosage.Name = "txtdosage"
        Me.txtdosage.Size = New System.Drawing.Size(100, 31)
        Me.txtdosage.TabIndex = 613
        '
        'txtmid
        '
        Me.txtmid.BackColor = System.Drawing.Color.White
        Me.txtmid.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmid.Location = New System.Drawing.Point(230, 14)
        Me.txtmid.Name = "txtmid"
        Me.txtmid.Size = New System.Drawing.Size(53, 31)
        Me.txtmid.TabIndex = 528
        Me.txtmid.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(188, 257)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 32)
        Me.Button2.TabIndex = 610
        Me.Button2.Text = "New"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(364, 257)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 32)
        Me.Button1.TabIndex = 612
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(553, 23)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 23)
        Me.Label59.TabIndex = 525
        Me.Label59.Text = "Unit"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(438, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(49, 23)
        Me.Label58.TabIndex = 524
        Me.Label58.Text = "Dose"
        '
        'txtunit
        '
        Me.txtunit.DropDownHeight = 150
        Me.txtunit.DropDownWidth = 120
        Me.txtunit.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtunit.FormattingEnabled = True
        Me.txtunit.IntegralHeight = False
        Me.txtunit.Items.AddRange(New Object() {"OD", "BD", "TDS", "QID", "HS"})
        Me.txtunit.Location = New System.Drawing.Point(525, 50)
        Me.txtunit.Name = "txtunit"
        Me.txtunit.Size = New System.Drawing.Size(100, 31)
        Me.txtunit.TabIndex = 608
        '
        'txtcomposition
        '
        Me.txtcomposition.BackColor = System.Drawing.Color.White
        Me.txtcomposition.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcomposition.Location = New System.Drawing.Point(18, 116)
        Me.txtcomposition.MaxLength = 200
        Me.txtcomposition.Multiline = True
        Me.txtcomposition.Name = "txtcomposition"
        Me.txtcomposition.Size = New System.Drawing.Size(254, 112)
        Me.txtcomposition.TabIndex = 601
        '
        'cbeve
        '
        Me.cbeve.AutoSize = True
        Me.cbeve.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbeve.Location = New System.Drawing.Point(293, 101)
        Me.cbeve.Name = "cbeve"
        Me.cbeve.Size = New System.Drawing.Size(70, 27)
        Me.cbeve.TabIndex = 604
        Me.cbeve.Text = "Night"
        Me.cbeve.UseVisualStyleBackColor = True
        '
        'cbaft
        '
        Me.cbaft.AutoSize = True
        Me.cbaft.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaft.Location = New System.Drawing.Point(293, 76)
        Me.cbaft.Name = "cbaft"
        Me.cbaft.Size = New System.Drawing.Size(108, 27)
        Me.cbaft.TabIndex = 603
        Me.cbaft.Text = "Afternoon"
        Me.cbaft.UseVisualStyleBackColor = True
        '
        'cbmor
        '
        Me.cbmor.AutoSize = True
        Me.cbmor.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbmor.Location = New System.Drawing.Point(293, 51)
        Me.cbmor.Name = "cbmor"
        Me.cbmor.Size = New System.Drawing.Size(95, 27)
        Me.cbmor.TabIndex = 602
        Me.cbmor.Text = "Morning"
        Me.cbmor.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(307, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(91, 23)
        Me.Label51.TabIndex = 515
        Me.Label51.Text = "Frequency"
        '
        'cmbfreq
        '
        Me.cmbfreq.DropDownHeight = 150
        Me.cmbfreq.DropDownWidth = 120
        Me.cmbfreq.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbfreq.FormattingEnabled = True
        Me.cmbfreq.IntegralHeight = False
        Me.cmbfreq.Items.AddRange(New Object() {"O-----X-----X", "X-----O-----X", "X-----X-----O"})
        Me.cmbfreq.Location = New System.Drawing.Point(290, 129)
        Me.cmbfreq.Name = "cmbfreq"
        Me.cmbfreq.Size = New System.Drawing.Size(111, 31)
        Me.cmbfreq.TabIndex = 605
        '
        'cmbintake
        '
        Me.cmbintake.DropDownHeight = 150
        Me.cmbintake.DropDownWidth = 120
        Me.cmbintake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbintake.FormattingEnabled = True
        Me.cmbintake.IntegralHeight = False
        Me.cmbintake.Items.AddRange(New Object() {"-", "Before Meal", "After Meal"})
        Me.cmbintake.Location = New System.Drawing.Point(416, 128)
        Me.cmbintake.Name = "cmbintake"
        Me.cmbintake.Size = New System.Drawing.Size(100, 31)
        Me.cmbintake.TabIndex = 607
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(93, 90)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(108, 23)
        Me.Label50.TabIndex = 514
        Me.Label50.Text = "Composition"
        '
        'txtduration
        '
        Me.txtduration.BackColor = System.Drawing.Color.White
        Me.txtduration.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtduration.Location = New System.Drawing.Point(525, 128)
        Me.txtduration.Name = "txtduration"
        Me.txtduration.Size = New System.Drawing.Size(100, 31)
        Me.txtduration.TabIndex = 609
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(537, 101)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(79, 23)
        Me.Label53.TabIndex = 517
        Me.Label53.Text = "Duration"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(437, 102)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(58, 23)
        Me.Label52.TabIndex = 516
        Me.Label52.Text = "Intake"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(276, 257)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 32)
        Me.Button3.TabIndex = 611
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'txtmedicine
        '
        Me.txtmedicine.BackColor = System.Drawing.Color.White
        Me.txtmedicine.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmedicine.Location = New System.Drawing.Point(18, 48)
        Me.txtmedicine.Name = "txtmedicine"
        Me.txtmedicine.Size = New System.Drawing.Size(254, 31)
        Me.txtmedicine.TabIndex = 600
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(99, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 23)
        Me.Label37.TabIndex = 513
        Me.Label37.Text = "Medicine"
        '
        'frmMedicineAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 327)
        Me.Controls.Add(Me.gbmedicine)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMedicineAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Medicine"
        Me.gbmedicine.ResumeLayout(False)
        Me.gbmedicine.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbmedicine As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtunit As System.Windows.Forms.ComboBox
    Friend WithEvents txtcomposition As System.Windows.Forms.TextBox
    Friend WithEvents cbeve As System.Windows.Forms.CheckBox
    Friend WithEvents cbaft As System.Windows.Forms.CheckBox
    Friend WithEvents cbmor As System.Windows.Forms.CheckBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmbfreq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbintake As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtduration As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtmedicine As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtmid As System.Windows.Forms.TextBox
    Friend WithEvents txtdosage As System.Windows.Forms.ComboBox
End Class
