<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintSettingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintSettingsForm))
        Me.PrintButton2 = New System.Windows.Forms.Button
        Me.BTN_ANULUJ = New System.Windows.Forms.Button
        Me.DocumentToPrint = New System.Drawing.Printing.PrintDocument
        Me.PrintSetupDialog = New System.Windows.Forms.PrintDialog
        Me.FrameMillingLabel = New System.Windows.Forms.Label
        Me.DrillingLabel2 = New System.Windows.Forms.Label
        Me.lblrozstaw = New System.Windows.Forms.Label
        Me.SpacingTextBox = New System.Windows.Forms.TextBox
        Me.Radio_up = New System.Windows.Forms.RadioButton
        Me.Radio_ug = New System.Windows.Forms.RadioButton
        Me.RadioDown2 = New System.Windows.Forms.RadioButton
        Me.Radio_ul = New System.Windows.Forms.RadioButton
        Me.HingeComboBox2 = New System.Windows.Forms.ComboBox
        Me.Radio_zp = New System.Windows.Forms.RadioButton
        Me.RadioHingeZg2 = New System.Windows.Forms.RadioButton
        Me.Radio_zd = New System.Windows.Forms.RadioButton
        Me.RadioHingeZl = New System.Windows.Forms.RadioButton
        Me.NotesLabel2 = New System.Windows.Forms.Label
        Me.NotesTextBox2 = New System.Windows.Forms.TextBox
        Me.SpacingCheckBox2 = New System.Windows.Forms.CheckBox
        Me.chkpodnos = New System.Windows.Forms.CheckBox
        Me.SupportTextBox2 = New System.Windows.Forms.TextBox
        Me.SupportLabel2 = New System.Windows.Forms.Label
        Me.SideGroupBox = New System.Windows.Forms.GroupBox
        Me.CheckUp2 = New System.Windows.Forms.CheckBox
        Me.CheckUl22 = New System.Windows.Forms.CheckBox
        Me.CheckDown22 = New System.Windows.Forms.CheckBox
        Me.CheckUg2 = New System.Windows.Forms.CheckBox
        Me.CheckDown1 = New System.Windows.Forms.CheckBox
        Me.CheckUg12 = New System.Windows.Forms.CheckBox
        Me.CheckUp12 = New System.Windows.Forms.CheckBox
        Me.CheckUl1 = New System.Windows.Forms.CheckBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.HingeGroupBox2 = New System.Windows.Forms.GroupBox
        Me.CanLabel = New System.Windows.Forms.Label
        Me.HingeLabel2 = New System.Windows.Forms.Label
        Me.UnitLabel = New System.Windows.Forms.Label
        Me.DefaultHeightTextBox2 = New System.Windows.Forms.TextBox
        Me.HingeImage2 = New System.Windows.Forms.PictureBox
        Me.SideGroupBox.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HingeGroupBox2.SuspendLayout()
        CType(Me.HingeImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintButton2
        '
        Me.PrintButton2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PrintButton2.Location = New System.Drawing.Point(360, 354)
        Me.PrintButton2.Name = "BTN_DRUKUJ"
        Me.PrintButton2.Size = New System.Drawing.Size(75, 25)
        Me.PrintButton2.TabIndex = 37
        Me.PrintButton2.Text = "Drukuj"
        Me.PrintButton2.UseVisualStyleBackColor = True
        '
        'BTN_ANULUJ
        '
        Me.BTN_ANULUJ.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BTN_ANULUJ.Location = New System.Drawing.Point(272, 354)
        Me.BTN_ANULUJ.Name = "BTN_ANULUJ"
        Me.BTN_ANULUJ.Size = New System.Drawing.Size(75, 25)
        Me.BTN_ANULUJ.TabIndex = 38
        Me.BTN_ANULUJ.Text = "Anuluj"
        Me.BTN_ANULUJ.UseVisualStyleBackColor = True
        '
        'DocumentToPrint
        '
        Me.DocumentToPrint.DocumentName = "Wycena Ramki (Selberio)"
        '
        'PrintSetupDialog
        '
        Me.PrintSetupDialog.UseEXDialog = True
        '
        'FrameMillingLabel
        '
        Me.FrameMillingLabel.AutoSize = True
        Me.FrameMillingLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FrameMillingLabel.Location = New System.Drawing.Point(48, 17)
        Me.FrameMillingLabel.Name = "Label1"
        Me.FrameMillingLabel.Size = New System.Drawing.Size(107, 13)
        Me.FrameMillingLabel.TabIndex = 41
        Me.FrameMillingLabel.Text = "Frezowanie ramki"
        '
        'DrillingLabel2
        '
        Me.DrillingLabel2.AutoSize = True
        Me.DrillingLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DrillingLabel2.Location = New System.Drawing.Point(44, 19)
        Me.DrillingLabel2.Name = "Label2"
        Me.DrillingLabel2.Size = New System.Drawing.Size(106, 13)
        Me.DrillingLabel2.TabIndex = 42
        Me.DrillingLabel2.Text = "Wiercenie otworu"
        '
        'lblrozstaw
        '
        Me.lblrozstaw.AutoSize = True
        Me.lblrozstaw.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblrozstaw.Location = New System.Drawing.Point(175, 46)
        Me.lblrozstaw.Name = "lblrozstaw"
        Me.lblrozstaw.Size = New System.Drawing.Size(21, 11)
        Me.lblrozstaw.TabIndex = 5
        Me.lblrozstaw.Text = "mm"
        '
        'SpacingTextBox
        '
        Me.SpacingTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpacingTextBox.Location = New System.Drawing.Point(123, 43)
        Me.SpacingTextBox.Name = "txtrozstaw"
        Me.SpacingTextBox.Size = New System.Drawing.Size(51, 18)
        Me.SpacingTextBox.TabIndex = 4
        Me.SpacingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Radio_up
        '
        Me.Radio_up.AutoSize = True
        Me.Radio_up.BackColor = System.Drawing.Color.DarkOrange
        Me.Radio_up.Location = New System.Drawing.Point(166, 180)
        Me.Radio_up.Name = "Radio_up"
        Me.Radio_up.Size = New System.Drawing.Size(14, 13)
        Me.Radio_up.TabIndex = 3
        Me.Radio_up.TabStop = True
        Me.Radio_up.UseVisualStyleBackColor = False
        '
        'Radio_ug
        '
        Me.Radio_ug.AutoSize = True
        Me.Radio_ug.BackColor = System.Drawing.Color.DarkOrange
        Me.Radio_ug.Location = New System.Drawing.Point(94, 109)
        Me.Radio_ug.Name = "Radio_ug"
        Me.Radio_ug.Size = New System.Drawing.Size(14, 13)
        Me.Radio_ug.TabIndex = 2
        Me.Radio_ug.TabStop = True
        Me.Radio_ug.UseVisualStyleBackColor = False
        '
        'RadioDown2
        '
        Me.RadioDown2.AutoSize = True
        Me.RadioDown2.BackColor = System.Drawing.Color.DarkOrange
        Me.RadioDown2.Location = New System.Drawing.Point(94, 250)
        Me.RadioDown2.Name = "Radio_ud"
        Me.RadioDown2.Size = New System.Drawing.Size(14, 13)
        Me.RadioDown2.TabIndex = 1
        Me.RadioDown2.TabStop = True
        Me.RadioDown2.UseVisualStyleBackColor = False
        '
        'Radio_ul
        '
        Me.Radio_ul.AutoSize = True
        Me.Radio_ul.BackColor = System.Drawing.Color.DarkOrange
        Me.Radio_ul.Location = New System.Drawing.Point(22, 180)
        Me.Radio_ul.Name = "Radio_ul"
        Me.Radio_ul.Size = New System.Drawing.Size(14, 13)
        Me.Radio_ul.TabIndex = 0
        Me.Radio_ul.TabStop = True
        Me.Radio_ul.UseVisualStyleBackColor = False
        '
        'HingeComboBox2
        '
        Me.HingeComboBox2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HingeComboBox2.FormattingEnabled = True
        Me.HingeComboBox2.Items.AddRange(New Object() {"BLUM", "FGV", "GRASS"})
        Me.HingeComboBox2.Location = New System.Drawing.Point(111, 40)
        Me.HingeComboBox2.Name = "cmbzawiasy"
        Me.HingeComboBox2.Size = New System.Drawing.Size(67, 19)
        Me.HingeComboBox2.TabIndex = 6
        Me.HingeComboBox2.Text = "BLUM"
        '
        'Radio_zp
        '
        Me.Radio_zp.AutoSize = True
        Me.Radio_zp.BackColor = System.Drawing.Color.DarkOrange
        Me.Radio_zp.Location = New System.Drawing.Point(170, 180)
        Me.Radio_zp.Name = "Radio_zp"
        Me.Radio_zp.Size = New System.Drawing.Size(14, 13)
        Me.Radio_zp.TabIndex = 3
        Me.Radio_zp.UseVisualStyleBackColor = False
        '
        'RadioHingeZg2
        '
        Me.RadioHingeZg2.AutoSize = True
        Me.RadioHingeZg2.BackColor = System.Drawing.Color.DarkOrange
        Me.RadioHingeZg2.Location = New System.Drawing.Point(99, 108)
        Me.RadioHingeZg2.Name = "Radio_zg"
        Me.RadioHingeZg2.Size = New System.Drawing.Size(14, 13)
        Me.RadioHingeZg2.TabIndex = 2
        Me.RadioHingeZg2.UseVisualStyleBackColor = False
        '
        'Radio_zd
        '
        Me.Radio_zd.AutoSize = True
        Me.Radio_zd.BackColor = System.Drawing.Color.DarkOrange
        Me.Radio_zd.Location = New System.Drawing.Point(99, 249)
        Me.Radio_zd.Name = "Radio_zd"
        Me.Radio_zd.Size = New System.Drawing.Size(14, 13)
        Me.Radio_zd.TabIndex = 1
        Me.Radio_zd.UseVisualStyleBackColor = False
        '
        'RadioHingeZl
        '
        Me.RadioHingeZl.AutoSize = True
        Me.RadioHingeZl.BackColor = System.Drawing.Color.DarkOrange
        Me.RadioHingeZl.Location = New System.Drawing.Point(26, 179)
        Me.RadioHingeZl.Name = "Radio_zl"
        Me.RadioHingeZl.Size = New System.Drawing.Size(14, 13)
        Me.RadioHingeZl.TabIndex = 0
        Me.RadioHingeZl.UseVisualStyleBackColor = False
        '
        'NotesLabel2
        '
        Me.NotesLabel2.AutoSize = True
        Me.NotesLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NotesLabel2.Location = New System.Drawing.Point(20, 313)
        Me.NotesLabel2.Name = "Label3"
        Me.NotesLabel2.Size = New System.Drawing.Size(50, 13)
        Me.NotesLabel2.TabIndex = 45
        Me.NotesLabel2.Text = "UWAGI:"
        '
        'NotesTextBox2
        '
        Me.NotesTextBox2.Location = New System.Drawing.Point(74, 310)
        Me.NotesTextBox2.Multiline = True
        Me.NotesTextBox2.Name = "TXTUWAGI"
        Me.NotesTextBox2.Size = New System.Drawing.Size(370, 38)
        Me.NotesTextBox2.TabIndex = 46
        '
        'SpacingCheckBox2
        '
        Me.SpacingCheckBox2.AutoSize = True
        Me.SpacingCheckBox2.Location = New System.Drawing.Point(21, 43)
        Me.SpacingCheckBox2.Name = "chkrozstaw"
        Me.SpacingCheckBox2.Size = New System.Drawing.Size(81, 17)
        Me.SpacingCheckBox2.TabIndex = 49
        Me.SpacingCheckBox2.Text = "pod uchwyt"
        Me.SpacingCheckBox2.UseVisualStyleBackColor = True
        '
        'chkpodnos
        '
        Me.chkpodnos.AutoSize = True
        Me.chkpodnos.Location = New System.Drawing.Point(21, 66)
        Me.chkpodnos.Name = "chkpodnos"
        Me.chkpodnos.Size = New System.Drawing.Size(96, 17)
        Me.chkpodnos.TabIndex = 50
        Me.chkpodnos.Text = "pod podnośnik"
        Me.chkpodnos.UseVisualStyleBackColor = True
        Me.chkpodnos.Visible = False
        '
        'SupportTextBox2
        '
        Me.SupportTextBox2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SupportTextBox2.Location = New System.Drawing.Point(123, 64)
        Me.SupportTextBox2.Name = "txtpodnos"
        Me.SupportTextBox2.Size = New System.Drawing.Size(51, 18)
        Me.SupportTextBox2.TabIndex = 51
        Me.SupportTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SupportTextBox2.Visible = False
        '
        'SupportLabel2
        '
        Me.SupportLabel2.AutoSize = True
        Me.SupportLabel2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SupportLabel2.Location = New System.Drawing.Point(176, 67)
        Me.SupportLabel2.Name = "lblpodnos"
        Me.SupportLabel2.Size = New System.Drawing.Size(12, 11)
        Me.SupportLabel2.TabIndex = 52
        Me.SupportLabel2.Text = "N"
        Me.SupportLabel2.Visible = False
        '
        'SideGroupBox
        '
        Me.SideGroupBox.Controls.Add(Me.CheckUp2)
        Me.SideGroupBox.Controls.Add(Me.CheckUl22)
        Me.SideGroupBox.Controls.Add(Me.CheckDown22)
        Me.SideGroupBox.Controls.Add(Me.CheckUg2)
        Me.SideGroupBox.Controls.Add(Me.CheckDown1)
        Me.SideGroupBox.Controls.Add(Me.CheckUg12)
        Me.SideGroupBox.Controls.Add(Me.CheckUp12)
        Me.SideGroupBox.Controls.Add(Me.CheckUl1)
        Me.SideGroupBox.Controls.Add(Me.SupportLabel2)
        Me.SideGroupBox.Controls.Add(Me.SupportTextBox2)
        Me.SideGroupBox.Controls.Add(Me.chkpodnos)
        Me.SideGroupBox.Controls.Add(Me.SpacingCheckBox2)
        Me.SideGroupBox.Controls.Add(Me.lblrozstaw)
        Me.SideGroupBox.Controls.Add(Me.SpacingTextBox)
        Me.SideGroupBox.Controls.Add(Me.Radio_ug)
        Me.SideGroupBox.Controls.Add(Me.Radio_up)
        Me.SideGroupBox.Controls.Add(Me.Radio_ul)
        Me.SideGroupBox.Controls.Add(Me.RadioDown2)
        Me.SideGroupBox.Controls.Add(Me.DrillingLabel2)
        Me.SideGroupBox.Controls.Add(Me.PictureBox2)
        Me.SideGroupBox.Location = New System.Drawing.Point(232, 3)
        Me.SideGroupBox.Name = "GroupBox1"
        Me.SideGroupBox.Size = New System.Drawing.Size(210, 300)
        Me.SideGroupBox.TabIndex = 53
        Me.SideGroupBox.TabStop = False
        '
        'CheckUp2
        '
        Me.CheckUp2.AutoSize = True
        Me.CheckUp2.Location = New System.Drawing.Point(166, 215)
        Me.CheckUp2.Name = "chk_up2"
        Me.CheckUp2.Size = New System.Drawing.Size(15, 14)
        Me.CheckUp2.TabIndex = 60
        Me.CheckUp2.UseVisualStyleBackColor = True
        '
        'CheckUl22
        '
        Me.CheckUl22.AutoSize = True
        Me.CheckUl22.Location = New System.Drawing.Point(22, 215)
        Me.CheckUl22.Name = "chk_ul2"
        Me.CheckUl22.Size = New System.Drawing.Size(15, 14)
        Me.CheckUl22.TabIndex = 59
        Me.CheckUl22.UseVisualStyleBackColor = True
        '
        'CheckDown22
        '
        Me.CheckDown22.AutoSize = True
        Me.CheckDown22.Location = New System.Drawing.Point(131, 249)
        Me.CheckDown22.Name = "chk_ud2"
        Me.CheckDown22.Size = New System.Drawing.Size(15, 14)
        Me.CheckDown22.TabIndex = 58
        Me.CheckDown22.UseVisualStyleBackColor = True
        '
        'CheckUg2
        '
        Me.CheckUg2.AutoSize = True
        Me.CheckUg2.Location = New System.Drawing.Point(131, 109)
        Me.CheckUg2.Name = "chk_ug2"
        Me.CheckUg2.Size = New System.Drawing.Size(15, 14)
        Me.CheckUg2.TabIndex = 57
        Me.CheckUg2.UseVisualStyleBackColor = True
        '
        'CheckDown1
        '
        Me.CheckDown1.AutoSize = True
        Me.CheckDown1.Location = New System.Drawing.Point(59, 249)
        Me.CheckDown1.Name = "chk_ud1"
        Me.CheckDown1.Size = New System.Drawing.Size(15, 14)
        Me.CheckDown1.TabIndex = 56
        Me.CheckDown1.UseVisualStyleBackColor = True
        '
        'CheckUg12
        '
        Me.CheckUg12.AutoSize = True
        Me.CheckUg12.Location = New System.Drawing.Point(59, 109)
        Me.CheckUg12.Name = "chk_ug1"
        Me.CheckUg12.Size = New System.Drawing.Size(15, 14)
        Me.CheckUg12.TabIndex = 55
        Me.CheckUg12.UseVisualStyleBackColor = True
        '
        'CheckUp12
        '
        Me.CheckUp12.AutoSize = True
        Me.CheckUp12.Location = New System.Drawing.Point(166, 144)
        Me.CheckUp12.Name = "chk_up1"
        Me.CheckUp12.Size = New System.Drawing.Size(15, 14)
        Me.CheckUp12.TabIndex = 54
        Me.CheckUp12.UseVisualStyleBackColor = True
        '
        'CheckUl1
        '
        Me.CheckUl1.AutoSize = True
        Me.CheckUl1.Location = New System.Drawing.Point(22, 144)
        Me.CheckUl1.Name = "chk_ul1"
        Me.CheckUl1.Size = New System.Drawing.Size(15, 14)
        Me.CheckUl1.TabIndex = 53
        Me.CheckUl1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(21, 106)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 160)
        Me.PictureBox2.TabIndex = 48
        Me.PictureBox2.TabStop = False
        '
        'HingeGroupBox2
        '
        Me.HingeGroupBox2.Controls.Add(Me.CanLabel)
        Me.HingeGroupBox2.Controls.Add(Me.HingeLabel2)
        Me.HingeGroupBox2.Controls.Add(Me.UnitLabel)
        Me.HingeGroupBox2.Controls.Add(Me.DefaultHeightTextBox2)
        Me.HingeGroupBox2.Controls.Add(Me.HingeComboBox2)
        Me.HingeGroupBox2.Controls.Add(Me.RadioHingeZg2)
        Me.HingeGroupBox2.Controls.Add(Me.Radio_zp)
        Me.HingeGroupBox2.Controls.Add(Me.RadioHingeZl)
        Me.HingeGroupBox2.Controls.Add(Me.Radio_zd)
        Me.HingeGroupBox2.Controls.Add(Me.FrameMillingLabel)
        Me.HingeGroupBox2.Controls.Add(Me.HingeImage2)
        Me.HingeGroupBox2.Location = New System.Drawing.Point(16, 4)
        Me.HingeGroupBox2.Name = "GroupBox2"
        Me.HingeGroupBox2.Size = New System.Drawing.Size(210, 300)
        Me.HingeGroupBox2.TabIndex = 54
        Me.HingeGroupBox2.TabStop = False
        '
        'CanLabel
        '
        Me.CanLabel.AutoSize = True
        Me.CanLabel.Location = New System.Drawing.Point(38, 63)
        Me.CanLabel.Name = "lblzawias2"
        Me.CanLabel.Size = New System.Drawing.Size(41, 13)
        Me.CanLabel.TabIndex = 59
        Me.CanLabel.Text = "puszka"
        '
        'HingeLabel2
        '
        Me.HingeLabel2.AutoSize = True
        Me.HingeLabel2.Location = New System.Drawing.Point(38, 41)
        Me.HingeLabel2.Name = "lblzawias1"
        Me.HingeLabel2.Size = New System.Drawing.Size(60, 13)
        Me.HingeLabel2.TabIndex = 58
        Me.HingeLabel2.Text = "pod zawias"
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UnitLabel.Location = New System.Drawing.Point(164, 65)
        Me.UnitLabel.Name = "Label4"
        Me.UnitLabel.Size = New System.Drawing.Size(21, 11)
        Me.UnitLabel.TabIndex = 57
        Me.UnitLabel.Text = "mm"
        '
        'DefaultHeightTextBox2
        '
        Me.DefaultHeightTextBox2.Enabled = False
        Me.DefaultHeightTextBox2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DefaultHeightTextBox2.Location = New System.Drawing.Point(111, 62)
        Me.DefaultHeightTextBox2.Name = "TextBox1"
        Me.DefaultHeightTextBox2.Size = New System.Drawing.Size(51, 18)
        Me.DefaultHeightTextBox2.TabIndex = 57
        Me.DefaultHeightTextBox2.Text = "35"
        Me.DefaultHeightTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HingeImage2
        '
        Me.HingeImage2.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.HingeImage2.Location = New System.Drawing.Point(25, 105)
        Me.HingeImage2.Name = "PictureBox1"
        Me.HingeImage2.Size = New System.Drawing.Size(160, 160)
        Me.HingeImage2.TabIndex = 47
        Me.HingeImage2.TabStop = False
        '
        'PrintSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.HingeGroupBox2)
        Me.Controls.Add(Me.SideGroupBox)
        Me.Controls.Add(Me.NotesTextBox2)
        Me.Controls.Add(Me.NotesLabel2)
        Me.Controls.Add(Me.BTN_ANULUJ)
        Me.Controls.Add(Me.PrintButton2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(475, 428)
        Me.MinimumSize = New System.Drawing.Size(475, 428)
        Me.Name = "F_03DRUKUJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ustawienia wydruku"
        Me.SideGroupBox.ResumeLayout(False)
        Me.SideGroupBox.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HingeGroupBox2.ResumeLayout(False)
        Me.HingeGroupBox2.PerformLayout()
        CType(Me.HingeImage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintButton2 As System.Windows.Forms.Button
    Friend WithEvents BTN_ANULUJ As System.Windows.Forms.Button
    Friend WithEvents DocumentToPrint As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintSetupDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents FrameMillingLabel As System.Windows.Forms.Label
    Friend WithEvents DrillingLabel2 As System.Windows.Forms.Label
    Friend WithEvents Radio_up As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_ug As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDown2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblrozstaw As System.Windows.Forms.Label
    Friend WithEvents SpacingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Radio_ul As System.Windows.Forms.RadioButton
    Friend WithEvents HingeComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Radio_zp As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHingeZg2 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_zd As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHingeZl As System.Windows.Forms.RadioButton
    Friend WithEvents NotesLabel2 As System.Windows.Forms.Label
    Friend WithEvents NotesTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents HingeImage2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SpacingCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkpodnos As System.Windows.Forms.CheckBox
    Friend WithEvents SupportTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SupportLabel2 As System.Windows.Forms.Label
    Friend WithEvents SideGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents HingeGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckUg12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUp12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUl1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUg2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDown1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDown22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUp2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUl22 As System.Windows.Forms.CheckBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents DefaultHeightTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CanLabel As System.Windows.Forms.Label
    Friend WithEvents HingeLabel2 As System.Windows.Forms.Label
End Class
