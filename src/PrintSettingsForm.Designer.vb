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
        Me.PrintButton = New System.Windows.Forms.Button
        Me.BTN_ANULUJ = New System.Windows.Forms.Button
        Me.DocumentToPrint = New System.Drawing.Printing.PrintDocument
        Me.PrintSetupDialog = New System.Windows.Forms.PrintDialog
        Me.FrameMillingLabel = New System.Windows.Forms.Label
        Me.DrillingLabel = New System.Windows.Forms.Label
        Me.lblrozstaw = New System.Windows.Forms.Label
        Me.SpacingTextBox = New System.Windows.Forms.TextBox
        Me.Radio_up = New System.Windows.Forms.RadioButton
        Me.Radio_ug = New System.Windows.Forms.RadioButton
        Me.RadioHandleUd = New System.Windows.Forms.RadioButton
        Me.Radio_ul = New System.Windows.Forms.RadioButton
        Me.HingeComboBox = New System.Windows.Forms.ComboBox
        Me.Radio_zp = New System.Windows.Forms.RadioButton
        Me.RadioHingeZg = New System.Windows.Forms.RadioButton
        Me.Radio_zd = New System.Windows.Forms.RadioButton
        Me.RadioHingeZl = New System.Windows.Forms.RadioButton
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.SpacingCheckBox = New System.Windows.Forms.CheckBox
        Me.chkpodnos = New System.Windows.Forms.CheckBox
        Me.SupportTextBox = New System.Windows.Forms.TextBox
        Me.SupportLabel = New System.Windows.Forms.Label
        Me.DrillingGroupBox = New System.Windows.Forms.GroupBox
        Me.CheckRight2 = New System.Windows.Forms.CheckBox
        Me.CheckLeft2 = New System.Windows.Forms.CheckBox
        Me.CheckBottom2 = New System.Windows.Forms.CheckBox
        Me.CheckTop2 = New System.Windows.Forms.CheckBox
        Me.CheckBottom1 = New System.Windows.Forms.CheckBox
        Me.CheckTop1 = New System.Windows.Forms.CheckBox
        Me.CheckRight1 = New System.Windows.Forms.CheckBox
        Me.CheckLeft1 = New System.Windows.Forms.CheckBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.HingeGroupBox = New System.Windows.Forms.GroupBox
        Me.CupLabel = New System.Windows.Forms.Label
        Me.HingeLabel = New System.Windows.Forms.Label
        Me.UnitLabel = New System.Windows.Forms.Label
        Me.CupDiameterTextBox = New System.Windows.Forms.TextBox
        Me.HingeImage = New System.Windows.Forms.PictureBox
        Me.DrillingGroupBox.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HingeGroupBox.SuspendLayout()
        CType(Me.HingeImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintButton
        '
        Me.PrintButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(360, 354)
        Me.PrintButton.Name = "BTN_DRUKUJ"
        Me.PrintButton.Size = New System.Drawing.Size(75, 25)
        Me.PrintButton.TabIndex = 37
        Me.PrintButton.Text = "Drukuj"
        Me.PrintButton.UseVisualStyleBackColor = True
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
        'DrillingLabel
        '
        Me.DrillingLabel.AutoSize = True
        Me.DrillingLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DrillingLabel.Location = New System.Drawing.Point(44, 19)
        Me.DrillingLabel.Name = "Label2"
        Me.DrillingLabel.Size = New System.Drawing.Size(106, 13)
        Me.DrillingLabel.TabIndex = 42
        Me.DrillingLabel.Text = "Wiercenie otworu"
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
        'RadioHandleUd
        '
        Me.RadioHandleUd.AutoSize = True
        Me.RadioHandleUd.BackColor = System.Drawing.Color.DarkOrange
        Me.RadioHandleUd.Location = New System.Drawing.Point(94, 250)
        Me.RadioHandleUd.Name = "Radio_ud"
        Me.RadioHandleUd.Size = New System.Drawing.Size(14, 13)
        Me.RadioHandleUd.TabIndex = 1
        Me.RadioHandleUd.TabStop = True
        Me.RadioHandleUd.UseVisualStyleBackColor = False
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
        'HingeComboBox
        '
        Me.HingeComboBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HingeComboBox.FormattingEnabled = True
        Me.HingeComboBox.Items.AddRange(New Object() {"BLUM", "FGV", "GRASS"})
        Me.HingeComboBox.Location = New System.Drawing.Point(111, 40)
        Me.HingeComboBox.Name = "cmbzawiasy"
        Me.HingeComboBox.Size = New System.Drawing.Size(67, 19)
        Me.HingeComboBox.TabIndex = 6
        Me.HingeComboBox.Text = "BLUM"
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
        'RadioHingeZg
        '
        Me.RadioHingeZg.AutoSize = True
        Me.RadioHingeZg.BackColor = System.Drawing.Color.DarkOrange
        Me.RadioHingeZg.Location = New System.Drawing.Point(99, 108)
        Me.RadioHingeZg.Name = "Radio_zg"
        Me.RadioHingeZg.Size = New System.Drawing.Size(14, 13)
        Me.RadioHingeZg.TabIndex = 2
        Me.RadioHingeZg.UseVisualStyleBackColor = False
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
        'NotesLabel
        '
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NotesLabel.Location = New System.Drawing.Point(20, 313)
        Me.NotesLabel.Name = "Label3"
        Me.NotesLabel.Size = New System.Drawing.Size(50, 13)
        Me.NotesLabel.TabIndex = 45
        Me.NotesLabel.Text = "UWAGI:"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Location = New System.Drawing.Point(74, 310)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "TXTUWAGI"
        Me.NotesTextBox.Size = New System.Drawing.Size(370, 38)
        Me.NotesTextBox.TabIndex = 46
        '
        'SpacingCheckBox
        '
        Me.SpacingCheckBox.AutoSize = True
        Me.SpacingCheckBox.Location = New System.Drawing.Point(21, 43)
        Me.SpacingCheckBox.Name = "chkrozstaw"
        Me.SpacingCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.SpacingCheckBox.TabIndex = 49
        Me.SpacingCheckBox.Text = "pod uchwyt"
        Me.SpacingCheckBox.UseVisualStyleBackColor = True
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
        'SupportTextBox
        '
        Me.SupportTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SupportTextBox.Location = New System.Drawing.Point(123, 64)
        Me.SupportTextBox.Name = "txtpodnos"
        Me.SupportTextBox.Size = New System.Drawing.Size(51, 18)
        Me.SupportTextBox.TabIndex = 51
        Me.SupportTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SupportTextBox.Visible = False
        '
        'SupportLabel
        '
        Me.SupportLabel.AutoSize = True
        Me.SupportLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SupportLabel.Location = New System.Drawing.Point(176, 67)
        Me.SupportLabel.Name = "lblpodnos"
        Me.SupportLabel.Size = New System.Drawing.Size(12, 11)
        Me.SupportLabel.TabIndex = 52
        Me.SupportLabel.Text = "N"
        Me.SupportLabel.Visible = False
        '
        'DrillingGroupBox
        '
        Me.DrillingGroupBox.Controls.Add(Me.CheckRight2)
        Me.DrillingGroupBox.Controls.Add(Me.CheckLeft2)
        Me.DrillingGroupBox.Controls.Add(Me.CheckBottom2)
        Me.DrillingGroupBox.Controls.Add(Me.CheckTop2)
        Me.DrillingGroupBox.Controls.Add(Me.CheckBottom1)
        Me.DrillingGroupBox.Controls.Add(Me.CheckTop1)
        Me.DrillingGroupBox.Controls.Add(Me.CheckRight1)
        Me.DrillingGroupBox.Controls.Add(Me.CheckLeft1)
        Me.DrillingGroupBox.Controls.Add(Me.SupportLabel)
        Me.DrillingGroupBox.Controls.Add(Me.SupportTextBox)
        Me.DrillingGroupBox.Controls.Add(Me.chkpodnos)
        Me.DrillingGroupBox.Controls.Add(Me.SpacingCheckBox)
        Me.DrillingGroupBox.Controls.Add(Me.lblrozstaw)
        Me.DrillingGroupBox.Controls.Add(Me.SpacingTextBox)
        Me.DrillingGroupBox.Controls.Add(Me.Radio_ug)
        Me.DrillingGroupBox.Controls.Add(Me.Radio_up)
        Me.DrillingGroupBox.Controls.Add(Me.Radio_ul)
        Me.DrillingGroupBox.Controls.Add(Me.RadioHandleUd)
        Me.DrillingGroupBox.Controls.Add(Me.DrillingLabel)
        Me.DrillingGroupBox.Controls.Add(Me.PictureBox2)
        Me.DrillingGroupBox.Location = New System.Drawing.Point(232, 3)
        Me.DrillingGroupBox.Name = "GroupBox1"
        Me.DrillingGroupBox.Size = New System.Drawing.Size(210, 300)
        Me.DrillingGroupBox.TabIndex = 53
        Me.DrillingGroupBox.TabStop = False
        '
        'CheckRight2
        '
        Me.CheckRight2.AutoSize = True
        Me.CheckRight2.Location = New System.Drawing.Point(166, 215)
        Me.CheckRight2.Name = "chk_up2"
        Me.CheckRight2.Size = New System.Drawing.Size(15, 14)
        Me.CheckRight2.TabIndex = 60
        Me.CheckRight2.UseVisualStyleBackColor = True
        '
        'CheckLeft2
        '
        Me.CheckLeft2.AutoSize = True
        Me.CheckLeft2.Location = New System.Drawing.Point(22, 215)
        Me.CheckLeft2.Name = "chk_ul2"
        Me.CheckLeft2.Size = New System.Drawing.Size(15, 14)
        Me.CheckLeft2.TabIndex = 59
        Me.CheckLeft2.UseVisualStyleBackColor = True
        '
        'CheckBottom2
        '
        Me.CheckBottom2.AutoSize = True
        Me.CheckBottom2.Location = New System.Drawing.Point(131, 249)
        Me.CheckBottom2.Name = "chk_ud2"
        Me.CheckBottom2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBottom2.TabIndex = 58
        Me.CheckBottom2.UseVisualStyleBackColor = True
        '
        'CheckTop2
        '
        Me.CheckTop2.AutoSize = True
        Me.CheckTop2.Location = New System.Drawing.Point(131, 109)
        Me.CheckTop2.Name = "chk_ug2"
        Me.CheckTop2.Size = New System.Drawing.Size(15, 14)
        Me.CheckTop2.TabIndex = 57
        Me.CheckTop2.UseVisualStyleBackColor = True
        '
        'CheckBottom1
        '
        Me.CheckBottom1.AutoSize = True
        Me.CheckBottom1.Location = New System.Drawing.Point(59, 249)
        Me.CheckBottom1.Name = "chk_ud1"
        Me.CheckBottom1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBottom1.TabIndex = 56
        Me.CheckBottom1.UseVisualStyleBackColor = True
        '
        'CheckTop1
        '
        Me.CheckTop1.AutoSize = True
        Me.CheckTop1.Location = New System.Drawing.Point(59, 109)
        Me.CheckTop1.Name = "chk_ug1"
        Me.CheckTop1.Size = New System.Drawing.Size(15, 14)
        Me.CheckTop1.TabIndex = 55
        Me.CheckTop1.UseVisualStyleBackColor = True
        '
        'CheckRight1
        '
        Me.CheckRight1.AutoSize = True
        Me.CheckRight1.Location = New System.Drawing.Point(166, 144)
        Me.CheckRight1.Name = "chk_up1"
        Me.CheckRight1.Size = New System.Drawing.Size(15, 14)
        Me.CheckRight1.TabIndex = 54
        Me.CheckRight1.UseVisualStyleBackColor = True
        '
        'CheckLeft1
        '
        Me.CheckLeft1.AutoSize = True
        Me.CheckLeft1.Location = New System.Drawing.Point(22, 144)
        Me.CheckLeft1.Name = "chk_ul1"
        Me.CheckLeft1.Size = New System.Drawing.Size(15, 14)
        Me.CheckLeft1.TabIndex = 53
        Me.CheckLeft1.UseVisualStyleBackColor = True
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
        'HingeGroupBox
        '
        Me.HingeGroupBox.Controls.Add(Me.CupLabel)
        Me.HingeGroupBox.Controls.Add(Me.HingeLabel)
        Me.HingeGroupBox.Controls.Add(Me.UnitLabel)
        Me.HingeGroupBox.Controls.Add(Me.CupDiameterTextBox)
        Me.HingeGroupBox.Controls.Add(Me.HingeComboBox)
        Me.HingeGroupBox.Controls.Add(Me.RadioHingeZg)
        Me.HingeGroupBox.Controls.Add(Me.Radio_zp)
        Me.HingeGroupBox.Controls.Add(Me.RadioHingeZl)
        Me.HingeGroupBox.Controls.Add(Me.Radio_zd)
        Me.HingeGroupBox.Controls.Add(Me.FrameMillingLabel)
        Me.HingeGroupBox.Controls.Add(Me.HingeImage)
        Me.HingeGroupBox.Location = New System.Drawing.Point(16, 4)
        Me.HingeGroupBox.Name = "GroupBox2"
        Me.HingeGroupBox.Size = New System.Drawing.Size(210, 300)
        Me.HingeGroupBox.TabIndex = 54
        Me.HingeGroupBox.TabStop = False
        '
        'CupLabel
        '
        Me.CupLabel.AutoSize = True
        Me.CupLabel.Location = New System.Drawing.Point(38, 63)
        Me.CupLabel.Name = "lblzawias2"
        Me.CupLabel.Size = New System.Drawing.Size(41, 13)
        Me.CupLabel.TabIndex = 59
        Me.CupLabel.Text = "puszka"
        '
        'HingeLabel
        '
        Me.HingeLabel.AutoSize = True
        Me.HingeLabel.Location = New System.Drawing.Point(38, 41)
        Me.HingeLabel.Name = "lblzawias1"
        Me.HingeLabel.Size = New System.Drawing.Size(60, 13)
        Me.HingeLabel.TabIndex = 58
        Me.HingeLabel.Text = "pod zawias"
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
        'CupDiameterTextBox
        '
        Me.CupDiameterTextBox.Enabled = False
        Me.CupDiameterTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CupDiameterTextBox.Location = New System.Drawing.Point(111, 62)
        Me.CupDiameterTextBox.Name = "TextBox1"
        Me.CupDiameterTextBox.Size = New System.Drawing.Size(51, 18)
        Me.CupDiameterTextBox.TabIndex = 57
        Me.CupDiameterTextBox.Text = "35"
        Me.CupDiameterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HingeImage
        '
        Me.HingeImage.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.HingeImage.Location = New System.Drawing.Point(25, 105)
        Me.HingeImage.Name = "PictureBox1"
        Me.HingeImage.Size = New System.Drawing.Size(160, 160)
        Me.HingeImage.TabIndex = 47
        Me.HingeImage.TabStop = False
        '
        'PrintSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.HingeGroupBox)
        Me.Controls.Add(Me.DrillingGroupBox)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.BTN_ANULUJ)
        Me.Controls.Add(Me.PrintButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(475, 428)
        Me.MinimumSize = New System.Drawing.Size(475, 428)
        Me.Name = "F_03DRUKUJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ustawienia wydruku"
        Me.DrillingGroupBox.ResumeLayout(False)
        Me.DrillingGroupBox.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HingeGroupBox.ResumeLayout(False)
        Me.HingeGroupBox.PerformLayout()
        CType(Me.HingeImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents BTN_ANULUJ As System.Windows.Forms.Button
    Friend WithEvents DocumentToPrint As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintSetupDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents FrameMillingLabel As System.Windows.Forms.Label
    Friend WithEvents DrillingLabel As System.Windows.Forms.Label
    Friend WithEvents Radio_up As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_ug As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHandleUd As System.Windows.Forms.RadioButton
    Friend WithEvents lblrozstaw As System.Windows.Forms.Label
    Friend WithEvents SpacingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Radio_ul As System.Windows.Forms.RadioButton
    Friend WithEvents HingeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Radio_zp As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHingeZg As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_zd As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHingeZl As System.Windows.Forms.RadioButton
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HingeImage As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SpacingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents chkpodnos As System.Windows.Forms.CheckBox
    Friend WithEvents SupportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupportLabel As System.Windows.Forms.Label
    Friend WithEvents DrillingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents HingeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CheckTop1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckRight1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLeft1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckTop2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBottom1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBottom2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckRight2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLeft2 As System.Windows.Forms.CheckBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents CupDiameterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CupLabel As System.Windows.Forms.Label
    Friend WithEvents HingeLabel As System.Windows.Forms.Label
End Class
