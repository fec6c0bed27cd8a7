Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez projektanta formularzy systemu Windows
    'Możesz to edytować, używając projektanta formularzy systemu Windows. 
    'Nie należy edytować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorForm))
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbluslugiw = New System.Windows.Forms.Label()
        Me.lblbrutto = New System.Windows.Forms.Label()
        Me.awaryjne = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.HeightInputTextBox = New System.Windows.Forms.TextBox()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.lbluslugii = New System.Windows.Forms.Label()
        Me.lblszkloi = New System.Windows.Forms.Label()
        Me.lblprofili = New System.Windows.Forms.Label()
        Me.lbluslugic = New System.Windows.Forms.Label()
        Me.DetailsGroup = New System.Windows.Forms.GroupBox()
        Me.FourteenthCaptionLabel = New System.Windows.Forms.Label()
        Me.lblszkloc = New System.Windows.Forms.Label()
        Me.DiscountPercentBox = New System.Windows.Forms.TextBox()
        Me.ContactGroup = New System.Windows.Forms.GroupBox()
        Me.combowycena1 = New System.Windows.Forms.ComboBox()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.lblprofilw = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.StreetLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PostcodeLabel = New System.Windows.Forms.Label()
        Me.txtprofil3 = New System.Windows.Forms.TextBox()
        Me.ComboProfil = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NineteenthCaptionLabel = New System.Windows.Forms.Label()
        Me.EighteenthCaptionLabel = New System.Windows.Forms.Label()
        Me.MarkupPercentTextBox = New System.Windows.Forms.TextBox()
        Me.EleventhCaptionLabel = New System.Windows.Forms.Label()
        Me.lblrabat2 = New System.Windows.Forms.Label()
        Me.ThirteenthCaptionLabel = New System.Windows.Forms.Label()
        Me.TenthCaptionLabel = New System.Windows.Forms.Label()
        Me.ChoiceLabel = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.OptionTwoLabel = New System.Windows.Forms.Label()
        Me.lbluslugi = New System.Windows.Forms.Label()
        Me.lblszklo = New System.Windows.Forms.Label()
        Me.lblramka = New System.Windows.Forms.Label()
        Me.ShippingGroup = New System.Windows.Forms.GroupBox()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.TotalLabel2 = New System.Windows.Forms.Label()
        Me.UnitLabel2 = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.lblusluga11a = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.QuantityTextBox = New System.Windows.Forms.TextBox()
        Me.txtusluga10 = New System.Windows.Forms.TextBox()
        Me.StandardCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkusluga10 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CarrierLabel = New System.Windows.Forms.Label()
        Me.TrackingLabel = New System.Windows.Forms.Label()
        Me.lblusluga7 = New System.Windows.Forms.Label()
        Me.ReturnLabel = New System.Windows.Forms.Label()
        Me.lblusluga5 = New System.Windows.Forms.Label()
        Me.RefundLabel = New System.Windows.Forms.Label()
        Me.lblusluga3 = New System.Windows.Forms.Label()
        Me.lblusluga2 = New System.Windows.Forms.Label()
        Me.LedgerLabel = New System.Windows.Forms.Label()
        Me.BalanceLabel = New System.Windows.Forms.Label()
        Me.lblusluga7b = New System.Windows.Forms.Label()
        Me.lblusluga9b = New System.Windows.Forms.Label()
        Me.lblusluga8a = New System.Windows.Forms.Label()
        Me.FeeLabel = New System.Windows.Forms.Label()
        Me.TaxLabel = New System.Windows.Forms.Label()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.SubtotalLabel = New System.Windows.Forms.Label()
        Me.lblusluga3a = New System.Windows.Forms.Label()
        Me.lblusluga2a = New System.Windows.Forms.Label()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.FirstKeyInputBox = New System.Windows.Forms.TextBox()
        Me.SecondKeyInputBox = New System.Windows.Forms.TextBox()
        Me.txtusluga5 = New System.Windows.Forms.TextBox()
        Me.txtusluga4 = New System.Windows.Forms.TextBox()
        Me.ThirdFocusInputBox = New System.Windows.Forms.TextBox()
        Me.txtusluga2 = New System.Windows.Forms.TextBox()
        Me.txtusluga1 = New System.Windows.Forms.TextBox()
        Me.FirstOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.SecondOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.ThirdOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.FourthOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkusluga5 = New System.Windows.Forms.CheckBox()
        Me.SixthOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.SeventhOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkusluga2 = New System.Windows.Forms.CheckBox()
        Me.NinthOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.FirstCaptionLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FirstValueTextBox = New System.Windows.Forms.TextBox()
        Me.SecondValueTextBox = New System.Windows.Forms.TextBox()
        Me.txtszklo1 = New System.Windows.Forms.TextBox()
        Me.SelectorComboBox = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FifthCaptionLabel = New System.Windows.Forms.Label()
        Me.SixthCaptionLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DetailsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ProfileComboBox = New System.Windows.Forms.ComboBox()
        Me.SurfaceLabel = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SixteenthCaptionLabel = New System.Windows.Forms.Label()
        Me.SixthFocusInputBox = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.MainToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TwentyFirstCaptionLabel = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.DetailsGroup.SuspendLayout()
        Me.ContactGroup.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ShippingGroup.SuspendLayout()
        Me.OptionsGroupBox.SuspendLayout()
        Me.DetailsGroupBox.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ConfirmButton.Location = New System.Drawing.Point(735, 513)
        Me.ConfirmButton.Name = "BTN_DRUKUJ"
        Me.ConfirmButton.Size = New System.Drawing.Size(112, 25)
        Me.ConfirmButton.TabIndex = 107
        Me.ConfirmButton.Text = "Drukuj"
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(735, 539)
        Me.CancelButton.Name = "BTN_ZAKONCZ"
        Me.CancelButton.Size = New System.Drawing.Size(112, 25)
        Me.CancelButton.TabIndex = 108
        Me.CancelButton.Text = "Zakończ"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "PROFIL"
        '
        'lbluslugiw
        '
        Me.lbluslugiw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbluslugiw.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbluslugiw.Location = New System.Drawing.Point(286, 86)
        Me.lbluslugiw.Name = "lbluslugiw"
        Me.lbluslugiw.Size = New System.Drawing.Size(59, 17)
        Me.lbluslugiw.TabIndex = 101
        Me.lbluslugiw.Text = "0"
        Me.lbluslugiw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblbrutto
        '
        Me.lblbrutto.BackColor = System.Drawing.Color.Red
        Me.lblbrutto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbrutto.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblbrutto.ForeColor = System.Drawing.Color.Black
        Me.lblbrutto.Location = New System.Drawing.Point(205, 62)
        Me.lblbrutto.Name = "lblbrutto"
        Me.lblbrutto.Size = New System.Drawing.Size(146, 32)
        Me.lblbrutto.TabIndex = 105
        Me.lblbrutto.Text = "- - -,- - zł"
        Me.lblbrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'awaryjne
        '
        Me.awaryjne.Location = New System.Drawing.Point(460, 77)
        Me.awaryjne.Name = "awaryjne"
        Me.awaryjne.Size = New System.Drawing.Size(19, 13)
        Me.awaryjne.TabIndex = 96
        Me.awaryjne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HintLabel
        '
        Me.HintLabel.BackColor = System.Drawing.Color.Red
        Me.HintLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HintLabel.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HintLabel.ForeColor = System.Drawing.Color.Black
        Me.HintLabel.Location = New System.Drawing.Point(205, 22)
        Me.HintLabel.Name = "lblnetto"
        Me.HintLabel.Size = New System.Drawing.Size(146, 32)
        Me.HintLabel.TabIndex = 103
        Me.HintLabel.Text = "- - -,- - zł"
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.Location = New System.Drawing.Point(54, 66)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(147, 23)
        Me.Label45.TabIndex = 104
        Me.Label45.Text = "Razem brutto:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(54, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(138, 23)
        Me.Label35.TabIndex = 102
        Me.Label35.Text = "Razem netto:"
        '
        'txtprofil2
        '
        Me.HeightInputTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HeightInputTextBox.Location = New System.Drawing.Point(170, 53)
        Me.HeightInputTextBox.Name = "txtprofil2"
        Me.HeightInputTextBox.Size = New System.Drawing.Size(135, 19)
        Me.HeightInputTextBox.TabIndex = 12
        Me.HeightInputTextBox.Text = "300"
        Me.HeightInputTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.AmountTextBox.Location = New System.Drawing.Point(170, 33)
        Me.AmountTextBox.Name = "Txtprofil1"
        Me.AmountTextBox.Size = New System.Drawing.Size(135, 19)
        Me.AmountTextBox.TabIndex = 9
        Me.AmountTextBox.Text = "600"
        Me.AmountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AmountTextBox.WordWrap = False
        '
        'lbluslugii
        '
        Me.lbluslugii.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbluslugii.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lbluslugii.Location = New System.Drawing.Point(224, 86)
        Me.lbluslugii.Name = "lbluslugii"
        Me.lbluslugii.Size = New System.Drawing.Size(59, 17)
        Me.lbluslugii.TabIndex = 100
        Me.lbluslugii.Text = "- - -"
        Me.lbluslugii.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblszkloi
        '
        Me.lblszkloi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblszkloi.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblszkloi.Location = New System.Drawing.Point(224, 66)
        Me.lblszkloi.Name = "lblszkloi"
        Me.lblszkloi.Size = New System.Drawing.Size(59, 17)
        Me.lblszkloi.TabIndex = 92
        Me.lblszkloi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblprofili
        '
        Me.lblprofili.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblprofili.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblprofili.Location = New System.Drawing.Point(224, 46)
        Me.lblprofili.Name = "lblprofili"
        Me.lblprofili.Size = New System.Drawing.Size(59, 17)
        Me.lblprofili.TabIndex = 87
        Me.lblprofili.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbluslugic
        '
        Me.lbluslugic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbluslugic.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lbluslugic.Location = New System.Drawing.Point(162, 86)
        Me.lbluslugic.Name = "lbluslugic"
        Me.lbluslugic.Size = New System.Drawing.Size(59, 17)
        Me.lbluslugic.TabIndex = 99
        Me.lbluslugic.Text = "- - -"
        Me.lbluslugic.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Controls.Add(Me.lblbrutto)
        Me.DetailsGroup.Controls.Add(Me.HintLabel)
        Me.DetailsGroup.Controls.Add(Me.Label45)
        Me.DetailsGroup.Controls.Add(Me.Label35)
        Me.DetailsGroup.Location = New System.Drawing.Point(435, 394)
        Me.DetailsGroup.Name = "GroupBox1"
        Me.DetailsGroup.Size = New System.Drawing.Size(412, 112)
        Me.DetailsGroup.TabIndex = 115
        Me.DetailsGroup.TabStop = False
        '
        'FourteenthCaptionLabel
        '
        Me.FourteenthCaptionLabel.AutoSize = True
        Me.FourteenthCaptionLabel.Location = New System.Drawing.Point(49, 143)
        Me.FourteenthCaptionLabel.Name = "Label18"
        Me.FourteenthCaptionLabel.Size = New System.Drawing.Size(10, 13)
        Me.FourteenthCaptionLabel.TabIndex = 106
        Me.FourteenthCaptionLabel.Text = " "
        '
        'lblszkloc
        '
        Me.lblszkloc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblszkloc.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblszkloc.Location = New System.Drawing.Point(162, 66)
        Me.lblszkloc.Name = "lblszkloc"
        Me.lblszkloc.Size = New System.Drawing.Size(59, 17)
        Me.lblszkloc.TabIndex = 91
        Me.lblszkloc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtrabat1
        '
        Me.DiscountPercentBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DiscountPercentBox.Location = New System.Drawing.Point(100, 44)
        Me.DiscountPercentBox.Name = "txtrabat1"
        Me.DiscountPercentBox.Size = New System.Drawing.Size(59, 21)
        Me.DiscountPercentBox.TabIndex = 6
        Me.DiscountPercentBox.Text = "0"
        Me.DiscountPercentBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContactGroup
        '
        Me.ContactGroup.Controls.Add(Me.combowycena1)
        Me.ContactGroup.Controls.Add(Me.ErrorLabel)
        Me.ContactGroup.Controls.Add(Me.awaryjne)
        Me.ContactGroup.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ContactGroup.Location = New System.Drawing.Point(13, 83)
        Me.ContactGroup.Name = "GroupBox8"
        Me.ContactGroup.Size = New System.Drawing.Size(834, 40)
        Me.ContactGroup.TabIndex = 109
        Me.ContactGroup.TabStop = False
        '
        'combowycena1
        '
        Me.combowycena1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combowycena1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.combowycena1.FormattingEnabled = True
        Me.combowycena1.Items.AddRange(New Object() {"Ramka + szkło", "Ramka", "Szkło"})
        Me.combowycena1.Location = New System.Drawing.Point(86, 14)
        Me.combowycena1.Name = "combowycena1"
        Me.combowycena1.Size = New System.Drawing.Size(246, 19)
        Me.combowycena1.TabIndex = 98
        '
        'ErrorLabel
        '
        Me.ErrorLabel.AutoSize = True
        Me.ErrorLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorLabel.Location = New System.Drawing.Point(6, 16)
        Me.ErrorLabel.Name = "Label17"
        Me.ErrorLabel.Size = New System.Drawing.Size(71, 17)
        Me.ErrorLabel.TabIndex = 97
        Me.ErrorLabel.Text = "WYCENA"
        '
        'EmailLabel
        '
        Me.EmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EmailLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(286, 66)
        Me.EmailLabel.Name = "lblszklow"
        Me.EmailLabel.Size = New System.Drawing.Size(59, 17)
        Me.EmailLabel.TabIndex = 93
        Me.EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblprofilw
        '
        Me.lblprofilw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblprofilw.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblprofilw.Location = New System.Drawing.Point(286, 46)
        Me.lblprofilw.Name = "lblprofilw"
        Me.lblprofilw.Size = New System.Drawing.Size(59, 17)
        Me.lblprofilw.TabIndex = 88
        Me.lblprofilw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.HeightInputTextBox)
        Me.GroupBox6.Controls.Add(Me.StreetLabel)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.PostcodeLabel)
        Me.GroupBox6.Controls.Add(Me.txtprofil3)
        Me.GroupBox6.Controls.Add(Me.AmountTextBox)
        Me.GroupBox6.Controls.Add(Me.ComboProfil)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.DateLabel)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 122)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(413, 102)
        Me.GroupBox6.TabIndex = 110
        Me.GroupBox6.TabStop = False
        '
        'StreetLabel
        '
        Me.StreetLabel.AutoSize = True
        Me.StreetLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.StreetLabel.Location = New System.Drawing.Point(311, 77)
        Me.StreetLabel.Name = "Label7"
        Me.StreetLabel.Size = New System.Drawing.Size(19, 12)
        Me.StreetLabel.TabIndex = 19
        Me.StreetLabel.Text = "szt."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(311, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "mm"
        '
        'PostcodeLabel
        '
        Me.PostcodeLabel.AutoSize = True
        Me.PostcodeLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PostcodeLabel.Location = New System.Drawing.Point(311, 36)
        Me.PostcodeLabel.Name = "Label5"
        Me.PostcodeLabel.Size = New System.Drawing.Size(21, 12)
        Me.PostcodeLabel.TabIndex = 10
        Me.PostcodeLabel.Text = "mm"
        '
        'txtprofil3
        '
        Me.txtprofil3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtprofil3.Location = New System.Drawing.Point(170, 74)
        Me.txtprofil3.Name = "txtprofil3"
        Me.txtprofil3.Size = New System.Drawing.Size(135, 19)
        Me.txtprofil3.TabIndex = 18
        Me.txtprofil3.Text = "1"
        Me.txtprofil3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboProfil
        '
        Me.ComboProfil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProfil.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ComboProfil.FormattingEnabled = True
        Me.ComboProfil.Items.AddRange(New Object() {"R1 - aluminium anoda C-0", "R1 - aluminium C-0 szczotkowane", "R1 - aluminium anoda czarna", "R1 - aluminium elektropoler", "R1 - aluminium złoty połysk", "R1 - aluminium INOX", "R1 - aluminium lakierowane (biały, czarny)", "R4 - aluminium anoda C-0", "R4 - aluminium anoda czarna polerowany", "R4 - aluminium anoda czarna", "R4 - aluminium INOX", "R4 - aluminium lakierowane biały połysk", "R6 - aluminium anoda C-0", "R6 - aluminium INOX", "R7 - aluminium anoda C-0 ", "R8 - aluminium anoda C-0", "R8 - aluminium inox", "R8 - aluminium szmpański", "R11 - aluminium anoda C-0", "R11 - aluminium anoda czarna połysk", "R11 - aluminium anoda czarna mat", "R11 - aluminium INOX", "R11 - aluminium lakierowane (biały, czarny)", "R11 - aluminium elektropoler", "R11 - aluminium acier", "R12 - aluminium anoda C-0"})
        Me.ComboProfil.Location = New System.Drawing.Point(86, 10)
        Me.ComboProfil.Name = "ComboProfil"
        Me.ComboProfil.Size = New System.Drawing.Size(246, 19)
        Me.ComboProfil.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(85, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 12)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Ilość"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(85, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Szerokość"
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DateLabel.Location = New System.Drawing.Point(84, 36)
        Me.DateLabel.Name = "Label2"
        Me.DateLabel.Size = New System.Drawing.Size(52, 12)
        Me.DateLabel.TabIndex = 8
        Me.DateLabel.Text = "Wysokość"
        '
        'TimeLabel
        '
        Me.TimeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TimeLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TimeLabel.Location = New System.Drawing.Point(162, 46)
        Me.TimeLabel.Name = "lblprofilc"
        Me.TimeLabel.Size = New System.Drawing.Size(59, 17)
        Me.TimeLabel.TabIndex = 86
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FourteenthCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.NineteenthCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.EighteenthCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.MarkupPercentTextBox)
        Me.GroupBox2.Controls.Add(Me.EleventhCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.lblrabat2)
        Me.GroupBox2.Controls.Add(Me.DiscountPercentBox)
        Me.GroupBox2.Controls.Add(Me.ThirteenthCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.TenthCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.lbluslugiw)
        Me.GroupBox2.Controls.Add(Me.EmailLabel)
        Me.GroupBox2.Controls.Add(Me.lblprofilw)
        Me.GroupBox2.Controls.Add(Me.lbluslugii)
        Me.GroupBox2.Controls.Add(Me.lblszkloi)
        Me.GroupBox2.Controls.Add(Me.lblprofili)
        Me.GroupBox2.Controls.Add(Me.lbluslugic)
        Me.GroupBox2.Controls.Add(Me.lblszkloc)
        Me.GroupBox2.Controls.Add(Me.TimeLabel)
        Me.GroupBox2.Controls.Add(Me.ChoiceLabel)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.OptionTwoLabel)
        Me.GroupBox2.Controls.Add(Me.lbluslugi)
        Me.GroupBox2.Controls.Add(Me.lblszklo)
        Me.GroupBox2.Controls.Add(Me.lblramka)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 394)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(413, 178)
        Me.GroupBox2.TabIndex = 114
        Me.GroupBox2.TabStop = False
        '
        'NineteenthCaptionLabel
        '
        Me.NineteenthCaptionLabel.AutoSize = True
        Me.NineteenthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.NineteenthCaptionLabel.Location = New System.Drawing.Point(221, 119)
        Me.NineteenthCaptionLabel.Name = "Label27"
        Me.NineteenthCaptionLabel.Size = New System.Drawing.Size(59, 12)
        Me.NineteenthCaptionLabel.TabIndex = 103
        Me.NineteenthCaptionLabel.Text = "Razem netto"
        '
        'EighteenthCaptionLabel
        '
        Me.EighteenthCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EighteenthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EighteenthCaptionLabel.Location = New System.Drawing.Point(286, 116)
        Me.EighteenthCaptionLabel.Name = "Label24"
        Me.EighteenthCaptionLabel.Size = New System.Drawing.Size(59, 17)
        Me.EighteenthCaptionLabel.TabIndex = 102
        Me.EighteenthCaptionLabel.Text = "0"
        Me.EighteenthCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtrabat2
        '
        Me.MarkupPercentTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarkupPercentTextBox.Location = New System.Drawing.Point(100, 64)
        Me.MarkupPercentTextBox.Name = "txtrabat2"
        Me.MarkupPercentTextBox.Size = New System.Drawing.Size(59, 21)
        Me.MarkupPercentTextBox.TabIndex = 22
        Me.MarkupPercentTextBox.Text = "0"
        Me.MarkupPercentTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EleventhCaptionLabel
        '
        Me.EleventhCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EleventhCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.EleventhCaptionLabel.Location = New System.Drawing.Point(100, 86)
        Me.EleventhCaptionLabel.Name = "lblrabat4"
        Me.EleventhCaptionLabel.Size = New System.Drawing.Size(59, 17)
        Me.EleventhCaptionLabel.TabIndex = 98
        Me.EleventhCaptionLabel.Text = "- - -"
        Me.EleventhCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrabat2
        '
        Me.lblrabat2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblrabat2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblrabat2.Location = New System.Drawing.Point(348, 66)
        Me.lblrabat2.Name = "lblrabat2"
        Me.lblrabat2.Size = New System.Drawing.Size(59, 17)
        Me.lblrabat2.TabIndex = 90
        Me.lblrabat2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblrabat2.Visible = False
        '
        'ThirteenthCaptionLabel
        '
        Me.ThirteenthCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ThirteenthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ThirteenthCaptionLabel.Location = New System.Drawing.Point(348, 46)
        Me.ThirteenthCaptionLabel.Name = "lblrabat1"
        Me.ThirteenthCaptionLabel.Size = New System.Drawing.Size(59, 17)
        Me.ThirteenthCaptionLabel.TabIndex = 85
        Me.ThirteenthCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ThirteenthCaptionLabel.Visible = False
        '
        'TenthCaptionLabel
        '
        Me.TenthCaptionLabel.AutoSize = True
        Me.TenthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TenthCaptionLabel.Location = New System.Drawing.Point(114, 14)
        Me.TenthCaptionLabel.Name = "Label16"
        Me.TenthCaptionLabel.Size = New System.Drawing.Size(30, 24)
        Me.TenthCaptionLabel.TabIndex = 80
        Me.TenthCaptionLabel.Text = "Rabat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[%]"
        Me.TenthCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChoiceLabel
        '
        Me.ChoiceLabel.AutoSize = True
        Me.ChoiceLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ChoiceLabel.Location = New System.Drawing.Point(294, 14)
        Me.ChoiceLabel.Name = "Label52"
        Me.ChoiceLabel.Size = New System.Drawing.Size(42, 24)
        Me.ChoiceLabel.TabIndex = 83
        Me.ChoiceLabel.Text = "Wartość" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[zł]"
        Me.ChoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(240, 14)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 24)
        Me.Label51.TabIndex = 82
        Me.Label51.Text = "Ilość" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[szt.]"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionTwoLabel
        '
        Me.OptionTwoLabel.AutoSize = True
        Me.OptionTwoLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.OptionTwoLabel.Location = New System.Drawing.Point(177, 14)
        Me.OptionTwoLabel.Name = "Label34"
        Me.OptionTwoLabel.Size = New System.Drawing.Size(28, 24)
        Me.OptionTwoLabel.TabIndex = 81
        Me.OptionTwoLabel.Text = "Cena" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[zł]"
        Me.OptionTwoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbluslugi
        '
        Me.lbluslugi.AutoSize = True
        Me.lbluslugi.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbluslugi.Location = New System.Drawing.Point(50, 89)
        Me.lbluslugi.Name = "lbluslugi"
        Me.lbluslugi.Size = New System.Drawing.Size(35, 11)
        Me.lbluslugi.TabIndex = 89
        Me.lbluslugi.Text = "Usługi"
        '
        'lblszklo
        '
        Me.lblszklo.AutoSize = True
        Me.lblszklo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblszklo.Location = New System.Drawing.Point(50, 69)
        Me.lblszklo.Name = "lblszklo"
        Me.lblszklo.Size = New System.Drawing.Size(31, 11)
        Me.lblszklo.TabIndex = 89
        Me.lblszklo.Text = "Szkło"
        '
        'lblramka
        '
        Me.lblramka.AutoSize = True
        Me.lblramka.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblramka.Location = New System.Drawing.Point(50, 49)
        Me.lblramka.Name = "lblramka"
        Me.lblramka.Size = New System.Drawing.Size(39, 11)
        Me.lblramka.TabIndex = 84
        Me.lblramka.Text = "Ramka"
        '
        'ShippingGroup
        '
        Me.ShippingGroup.Controls.Add(Me.InfoLabel)
        Me.ShippingGroup.Controls.Add(Me.TotalLabel2)
        Me.ShippingGroup.Controls.Add(Me.UnitLabel2)
        Me.ShippingGroup.Controls.Add(Me.CodeLabel)
        Me.ShippingGroup.Controls.Add(Me.lblusluga11a)
        Me.ShippingGroup.Controls.Add(Me.NoteLabel)
        Me.ShippingGroup.Controls.Add(Me.QuantityTextBox)
        Me.ShippingGroup.Controls.Add(Me.txtusluga10)
        Me.ShippingGroup.Controls.Add(Me.StandardCheckBox)
        Me.ShippingGroup.Controls.Add(Me.chkusluga10)
        Me.ShippingGroup.Controls.Add(Me.Label23)
        Me.ShippingGroup.Controls.Add(Me.Label20)
        Me.ShippingGroup.Controls.Add(Me.CarrierLabel)
        Me.ShippingGroup.Controls.Add(Me.TrackingLabel)
        Me.ShippingGroup.Controls.Add(Me.lblusluga7)
        Me.ShippingGroup.Controls.Add(Me.ReturnLabel)
        Me.ShippingGroup.Controls.Add(Me.lblusluga5)
        Me.ShippingGroup.Controls.Add(Me.RefundLabel)
        Me.ShippingGroup.Controls.Add(Me.lblusluga3)
        Me.ShippingGroup.Controls.Add(Me.lblusluga2)
        Me.ShippingGroup.Controls.Add(Me.LedgerLabel)
        Me.ShippingGroup.Controls.Add(Me.BalanceLabel)
        Me.ShippingGroup.Controls.Add(Me.lblusluga7b)
        Me.ShippingGroup.Controls.Add(Me.lblusluga9b)
        Me.ShippingGroup.Controls.Add(Me.lblusluga8a)
        Me.ShippingGroup.Controls.Add(Me.FeeLabel)
        Me.ShippingGroup.Controls.Add(Me.TaxLabel)
        Me.ShippingGroup.Controls.Add(Me.DiscountLabel)
        Me.ShippingGroup.Controls.Add(Me.SubtotalLabel)
        Me.ShippingGroup.Controls.Add(Me.lblusluga3a)
        Me.ShippingGroup.Controls.Add(Me.lblusluga2a)
        Me.ShippingGroup.Controls.Add(Me.UnitLabel)
        Me.ShippingGroup.Controls.Add(Me.CodeTextBox)
        Me.ShippingGroup.Controls.Add(Me.SearchTextBox)
        Me.ShippingGroup.Controls.Add(Me.FirstKeyInputBox)
        Me.ShippingGroup.Controls.Add(Me.SecondKeyInputBox)
        Me.ShippingGroup.Controls.Add(Me.txtusluga5)
        Me.ShippingGroup.Controls.Add(Me.txtusluga4)
        Me.ShippingGroup.Controls.Add(Me.ThirdFocusInputBox)
        Me.ShippingGroup.Controls.Add(Me.txtusluga2)
        Me.ShippingGroup.Controls.Add(Me.txtusluga1)
        Me.ShippingGroup.Controls.Add(Me.FirstOptionCheckBox)
        Me.ShippingGroup.Controls.Add(Me.SecondOptionCheckBox)
        Me.ShippingGroup.Controls.Add(Me.ThirdOptionCheckBox)
        Me.ShippingGroup.Controls.Add(Me.FourthOptionCheckBox)
        Me.ShippingGroup.Controls.Add(Me.chkusluga5)
        Me.ShippingGroup.Controls.Add(Me.SixthOptionCheckBox)
        Me.ShippingGroup.Controls.Add(Me.SeventhOptionCheckBox)
        Me.ShippingGroup.Controls.Add(Me.chkusluga2)
        Me.ShippingGroup.Controls.Add(Me.NinthOptionCheckBox)
        Me.ShippingGroup.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ShippingGroup.Location = New System.Drawing.Point(434, 122)
        Me.ShippingGroup.Name = "GroupBox3"
        Me.ShippingGroup.Size = New System.Drawing.Size(413, 272)
        Me.ShippingGroup.TabIndex = 113
        Me.ShippingGroup.TabStop = False
        '
        'InfoLabel
        '
        Me.InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InfoLabel.Enabled = False
        Me.InfoLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.InfoLabel.Location = New System.Drawing.Point(337, 237)
        Me.InfoLabel.Name = "lblusluga11"
        Me.InfoLabel.Size = New System.Drawing.Size(59, 17)
        Me.InfoLabel.TabIndex = 147
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalLabel2
        '
        Me.TotalLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalLabel2.Enabled = False
        Me.TotalLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TotalLabel2.Location = New System.Drawing.Point(337, 217)
        Me.TotalLabel2.Name = "lblusluga10"
        Me.TotalLabel2.Size = New System.Drawing.Size(59, 17)
        Me.TotalLabel2.TabIndex = 142
        Me.TotalLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitLabel2
        '
        Me.UnitLabel2.AutoSize = True
        Me.UnitLabel2.Enabled = False
        Me.UnitLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UnitLabel2.Location = New System.Drawing.Point(320, 235)
        Me.UnitLabel2.Name = "lblusluga11b"
        Me.UnitLabel2.Size = New System.Drawing.Size(9, 9)
        Me.UnitLabel2.TabIndex = 146
        Me.UnitLabel2.Text = "2"
        Me.UnitLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Enabled = False
        Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(320, 215)
        Me.CodeLabel.Name = "lblusluga10b"
        Me.CodeLabel.Size = New System.Drawing.Size(9, 9)
        Me.CodeLabel.TabIndex = 141
        Me.CodeLabel.Text = "2"
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblusluga11a
        '
        Me.lblusluga11a.AutoSize = True
        Me.lblusluga11a.Enabled = False
        Me.lblusluga11a.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga11a.Location = New System.Drawing.Point(312, 239)
        Me.lblusluga11a.Name = "lblusluga11a"
        Me.lblusluga11a.Size = New System.Drawing.Size(13, 12)
        Me.lblusluga11a.TabIndex = 145
        Me.lblusluga11a.Text = "m"
        Me.lblusluga11a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Enabled = False
        Me.NoteLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.NoteLabel.Location = New System.Drawing.Point(312, 219)
        Me.NoteLabel.Name = "lblusluga10a"
        Me.NoteLabel.Size = New System.Drawing.Size(13, 12)
        Me.NoteLabel.TabIndex = 140
        Me.NoteLabel.Text = "m"
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuantityTextBox
        '
        Me.QuantityTextBox.Enabled = False
        Me.QuantityTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.QuantityTextBox.Location = New System.Drawing.Point(245, 236)
        Me.QuantityTextBox.Name = "txtusluga11"
        Me.QuantityTextBox.Size = New System.Drawing.Size(64, 19)
        Me.QuantityTextBox.TabIndex = 144
        Me.QuantityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusluga10
        '
        Me.txtusluga10.Enabled = False
        Me.txtusluga10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtusluga10.Location = New System.Drawing.Point(245, 216)
        Me.txtusluga10.Name = "txtusluga10"
        Me.txtusluga10.Size = New System.Drawing.Size(64, 19)
        Me.txtusluga10.TabIndex = 139
        Me.txtusluga10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StandardCheckBox
        '
        Me.StandardCheckBox.AutoSize = True
        Me.StandardCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.StandardCheckBox.Location = New System.Drawing.Point(25, 236)
        Me.StandardCheckBox.Name = "chkusluga11"
        Me.StandardCheckBox.Size = New System.Drawing.Size(94, 16)
        Me.StandardCheckBox.TabIndex = 143
        Me.StandardCheckBox.Text = "Grafika na szkle"
        Me.StandardCheckBox.UseVisualStyleBackColor = True
        '
        'chkusluga10
        '
        Me.chkusluga10.AutoSize = True
        Me.chkusluga10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.chkusluga10.Location = New System.Drawing.Point(25, 216)
        Me.chkusluga10.Name = "chkusluga10"
        Me.chkusluga10.Size = New System.Drawing.Size(95, 16)
        Me.chkusluga10.TabIndex = 138
        Me.chkusluga10.Text = "Malowanie szkła"
        Me.chkusluga10.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(10, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 17)
        Me.Label23.TabIndex = 137
        Me.Label23.Text = "USŁUGI DODATKOWE"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(189, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "szerokość:"
        '
        'CarrierLabel
        '
        Me.CarrierLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CarrierLabel.Enabled = False
        Me.CarrierLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.CarrierLabel.Location = New System.Drawing.Point(337, 197)
        Me.CarrierLabel.Name = "lblusluga9"
        Me.CarrierLabel.Size = New System.Drawing.Size(59, 17)
        Me.CarrierLabel.TabIndex = 75
        Me.CarrierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackingLabel
        '
        Me.TrackingLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TrackingLabel.Enabled = False
        Me.TrackingLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TrackingLabel.Location = New System.Drawing.Point(337, 177)
        Me.TrackingLabel.Name = "lblusluga8"
        Me.TrackingLabel.Size = New System.Drawing.Size(59, 17)
        Me.TrackingLabel.TabIndex = 71
        Me.TrackingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblusluga7
        '
        Me.lblusluga7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblusluga7.Enabled = False
        Me.lblusluga7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga7.Location = New System.Drawing.Point(337, 157)
        Me.lblusluga7.Name = "lblusluga7"
        Me.lblusluga7.Size = New System.Drawing.Size(59, 17)
        Me.lblusluga7.TabIndex = 66
        Me.lblusluga7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReturnLabel
        '
        Me.ReturnLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReturnLabel.Enabled = False
        Me.ReturnLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ReturnLabel.Location = New System.Drawing.Point(337, 137)
        Me.ReturnLabel.Name = "lblusluga6"
        Me.ReturnLabel.Size = New System.Drawing.Size(59, 17)
        Me.ReturnLabel.TabIndex = 61
        Me.ReturnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblusluga5
        '
        Me.lblusluga5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblusluga5.Enabled = False
        Me.lblusluga5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga5.Location = New System.Drawing.Point(337, 117)
        Me.lblusluga5.Name = "lblusluga5"
        Me.lblusluga5.Size = New System.Drawing.Size(59, 17)
        Me.lblusluga5.TabIndex = 57
        Me.lblusluga5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefundLabel
        '
        Me.RefundLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RefundLabel.Enabled = False
        Me.RefundLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RefundLabel.Location = New System.Drawing.Point(337, 97)
        Me.RefundLabel.Name = "lblusluga4"
        Me.RefundLabel.Size = New System.Drawing.Size(59, 17)
        Me.RefundLabel.TabIndex = 53
        Me.RefundLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblusluga3
        '
        Me.lblusluga3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblusluga3.Enabled = False
        Me.lblusluga3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga3.Location = New System.Drawing.Point(337, 77)
        Me.lblusluga3.Name = "lblusluga3"
        Me.lblusluga3.Size = New System.Drawing.Size(59, 17)
        Me.lblusluga3.TabIndex = 49
        Me.lblusluga3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblusluga2
        '
        Me.lblusluga2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblusluga2.Enabled = False
        Me.lblusluga2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga2.Location = New System.Drawing.Point(337, 57)
        Me.lblusluga2.Name = "lblusluga2"
        Me.lblusluga2.Size = New System.Drawing.Size(59, 17)
        Me.lblusluga2.TabIndex = 45
        Me.lblusluga2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedgerLabel
        '
        Me.LedgerLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LedgerLabel.Enabled = False
        Me.LedgerLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LedgerLabel.Location = New System.Drawing.Point(337, 37)
        Me.LedgerLabel.Name = "lblusluga1"
        Me.LedgerLabel.Size = New System.Drawing.Size(59, 17)
        Me.LedgerLabel.TabIndex = 41
        Me.LedgerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Enabled = False
        Me.BalanceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BalanceLabel.Location = New System.Drawing.Point(320, 175)
        Me.BalanceLabel.Name = "lblusluga8b"
        Me.BalanceLabel.Size = New System.Drawing.Size(9, 9)
        Me.BalanceLabel.TabIndex = 70
        Me.BalanceLabel.Text = "2"
        Me.BalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblusluga7b
        '
        Me.lblusluga7b.AutoSize = True
        Me.lblusluga7b.Enabled = False
        Me.lblusluga7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblusluga7b.Location = New System.Drawing.Point(320, 155)
        Me.lblusluga7b.Name = "lblusluga7b"
        Me.lblusluga7b.Size = New System.Drawing.Size(9, 9)
        Me.lblusluga7b.TabIndex = 65
        Me.lblusluga7b.Text = "2"
        Me.lblusluga7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblusluga9b
        '
        Me.lblusluga9b.AutoSize = True
        Me.lblusluga9b.Enabled = False
        Me.lblusluga9b.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga9b.Location = New System.Drawing.Point(312, 199)
        Me.lblusluga9b.Name = "lblusluga9b"
        Me.lblusluga9b.Size = New System.Drawing.Size(21, 12)
        Me.lblusluga9b.TabIndex = 74
        Me.lblusluga9b.Text = "mm"
        Me.lblusluga9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblusluga8a
        '
        Me.lblusluga8a.AutoSize = True
        Me.lblusluga8a.Enabled = False
        Me.lblusluga8a.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga8a.Location = New System.Drawing.Point(312, 179)
        Me.lblusluga8a.Name = "lblusluga8a"
        Me.lblusluga8a.Size = New System.Drawing.Size(13, 12)
        Me.lblusluga8a.TabIndex = 69
        Me.lblusluga8a.Text = "m"
        Me.lblusluga8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FeeLabel
        '
        Me.FeeLabel.AutoSize = True
        Me.FeeLabel.Enabled = False
        Me.FeeLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FeeLabel.Location = New System.Drawing.Point(312, 159)
        Me.FeeLabel.Name = "lblusluga7a"
        Me.FeeLabel.Size = New System.Drawing.Size(13, 12)
        Me.FeeLabel.TabIndex = 64
        Me.FeeLabel.Text = "m"
        Me.FeeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TaxLabel
        '
        Me.TaxLabel.AutoSize = True
        Me.TaxLabel.Enabled = False
        Me.TaxLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TaxLabel.Location = New System.Drawing.Point(312, 139)
        Me.TaxLabel.Name = "lblusluga6a"
        Me.TaxLabel.Size = New System.Drawing.Size(22, 12)
        Me.TaxLabel.TabIndex = 60
        Me.TaxLabel.Text = "mb."
        Me.TaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Enabled = False
        Me.DiscountLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DiscountLabel.Location = New System.Drawing.Point(312, 119)
        Me.DiscountLabel.Name = "lblusluga5a"
        Me.DiscountLabel.Size = New System.Drawing.Size(19, 12)
        Me.DiscountLabel.TabIndex = 56
        Me.DiscountLabel.Text = "szt."
        Me.DiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubtotalLabel
        '
        Me.SubtotalLabel.AutoSize = True
        Me.SubtotalLabel.Enabled = False
        Me.SubtotalLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SubtotalLabel.Location = New System.Drawing.Point(312, 99)
        Me.SubtotalLabel.Name = "lblusluga4a"
        Me.SubtotalLabel.Size = New System.Drawing.Size(19, 12)
        Me.SubtotalLabel.TabIndex = 52
        Me.SubtotalLabel.Text = "szt."
        Me.SubtotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblusluga3a
        '
        Me.lblusluga3a.AutoSize = True
        Me.lblusluga3a.Enabled = False
        Me.lblusluga3a.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga3a.Location = New System.Drawing.Point(312, 79)
        Me.lblusluga3a.Name = "lblusluga3a"
        Me.lblusluga3a.Size = New System.Drawing.Size(19, 12)
        Me.lblusluga3a.TabIndex = 48
        Me.lblusluga3a.Text = "szt."
        Me.lblusluga3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblusluga2a
        '
        Me.lblusluga2a.AutoSize = True
        Me.lblusluga2a.Enabled = False
        Me.lblusluga2a.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblusluga2a.Location = New System.Drawing.Point(312, 59)
        Me.lblusluga2a.Name = "lblusluga2a"
        Me.lblusluga2a.Size = New System.Drawing.Size(19, 12)
        Me.lblusluga2a.TabIndex = 44
        Me.lblusluga2a.Text = "szt."
        Me.lblusluga2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Enabled = False
        Me.UnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.UnitLabel.Location = New System.Drawing.Point(312, 39)
        Me.UnitLabel.Name = "lblusluga1a"
        Me.UnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.UnitLabel.TabIndex = 40
        Me.UnitLabel.Text = "szt."
        Me.UnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Enabled = False
        Me.CodeTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.CodeTextBox.Location = New System.Drawing.Point(245, 196)
        Me.CodeTextBox.Name = "txtusluga9"
        Me.CodeTextBox.Size = New System.Drawing.Size(64, 19)
        Me.CodeTextBox.TabIndex = 73
        Me.CodeTextBox.Text = "0"
        Me.CodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Enabled = False
        Me.SearchTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SearchTextBox.Location = New System.Drawing.Point(245, 176)
        Me.SearchTextBox.Name = "txtusluga8"
        Me.SearchTextBox.Size = New System.Drawing.Size(64, 19)
        Me.SearchTextBox.TabIndex = 68
        Me.SearchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FirstKeyInputBox
        '
        Me.FirstKeyInputBox.Enabled = False
        Me.FirstKeyInputBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FirstKeyInputBox.Location = New System.Drawing.Point(245, 156)
        Me.FirstKeyInputBox.Name = "txtusluga7"
        Me.FirstKeyInputBox.Size = New System.Drawing.Size(64, 19)
        Me.FirstKeyInputBox.TabIndex = 63
        Me.FirstKeyInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SecondKeyInputBox
        '
        Me.SecondKeyInputBox.Enabled = False
        Me.SecondKeyInputBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SecondKeyInputBox.Location = New System.Drawing.Point(245, 136)
        Me.SecondKeyInputBox.Name = "txtusluga6"
        Me.SecondKeyInputBox.Size = New System.Drawing.Size(64, 19)
        Me.SecondKeyInputBox.TabIndex = 59
        Me.SecondKeyInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusluga5
        '
        Me.txtusluga5.Enabled = False
        Me.txtusluga5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtusluga5.Location = New System.Drawing.Point(245, 116)
        Me.txtusluga5.Name = "txtusluga5"
        Me.txtusluga5.Size = New System.Drawing.Size(64, 19)
        Me.txtusluga5.TabIndex = 55
        Me.txtusluga5.Text = "0"
        Me.txtusluga5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusluga4
        '
        Me.txtusluga4.Enabled = False
        Me.txtusluga4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtusluga4.Location = New System.Drawing.Point(245, 96)
        Me.txtusluga4.Name = "txtusluga4"
        Me.txtusluga4.Size = New System.Drawing.Size(64, 19)
        Me.txtusluga4.TabIndex = 51
        Me.txtusluga4.Text = "0"
        Me.txtusluga4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ThirdFocusInputBox
        '
        Me.ThirdFocusInputBox.Enabled = False
        Me.ThirdFocusInputBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ThirdFocusInputBox.Location = New System.Drawing.Point(245, 76)
        Me.ThirdFocusInputBox.Name = "txtusluga3"
        Me.ThirdFocusInputBox.Size = New System.Drawing.Size(64, 19)
        Me.ThirdFocusInputBox.TabIndex = 47
        Me.ThirdFocusInputBox.Text = "0"
        Me.ThirdFocusInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusluga2
        '
        Me.txtusluga2.Enabled = False
        Me.txtusluga2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtusluga2.Location = New System.Drawing.Point(245, 56)
        Me.txtusluga2.Name = "txtusluga2"
        Me.txtusluga2.Size = New System.Drawing.Size(64, 19)
        Me.txtusluga2.TabIndex = 43
        Me.txtusluga2.Text = "0"
        Me.txtusluga2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusluga1
        '
        Me.txtusluga1.Enabled = False
        Me.txtusluga1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtusluga1.Location = New System.Drawing.Point(245, 36)
        Me.txtusluga1.Name = "txtusluga1"
        Me.txtusluga1.Size = New System.Drawing.Size(64, 19)
        Me.txtusluga1.TabIndex = 39
        Me.txtusluga1.Text = "0"
        Me.txtusluga1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FirstOptionCheckBox
        '
        Me.FirstOptionCheckBox.AutoSize = True
        Me.FirstOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FirstOptionCheckBox.Location = New System.Drawing.Point(25, 196)
        Me.FirstOptionCheckBox.Name = "chkusluga9"
        Me.FirstOptionCheckBox.Size = New System.Drawing.Size(115, 16)
        Me.FirstOptionCheckBox.TabIndex = 72
        Me.FirstOptionCheckBox.Text = "Fazowanie do 25mm"
        Me.FirstOptionCheckBox.UseVisualStyleBackColor = True
        '
        'SecondOptionCheckBox
        '
        Me.SecondOptionCheckBox.AutoSize = True
        Me.SecondOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SecondOptionCheckBox.Location = New System.Drawing.Point(25, 176)
        Me.SecondOptionCheckBox.Name = "chkusluga8"
        Me.SecondOptionCheckBox.Size = New System.Drawing.Size(99, 16)
        Me.SecondOptionCheckBox.TabIndex = 67
        Me.SecondOptionCheckBox.Text = "Hartowanie szkła"
        Me.SecondOptionCheckBox.UseVisualStyleBackColor = True
        '
        'ThirdOptionCheckBox
        '
        Me.ThirdOptionCheckBox.AutoSize = True
        Me.ThirdOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ThirdOptionCheckBox.Location = New System.Drawing.Point(25, 156)
        Me.ThirdOptionCheckBox.Name = "chkusluga7"
        Me.ThirdOptionCheckBox.Size = New System.Drawing.Size(207, 16)
        Me.ThirdOptionCheckBox.TabIndex = 62
        Me.ThirdOptionCheckBox.Text = "Podklejanie folią zabezpieczającą mleczną"
        Me.ThirdOptionCheckBox.UseVisualStyleBackColor = True
        '
        'FourthOptionCheckBox
        '
        Me.FourthOptionCheckBox.AutoSize = True
        Me.FourthOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FourthOptionCheckBox.Location = New System.Drawing.Point(25, 136)
        Me.FourthOptionCheckBox.Name = "chkusluga6"
        Me.FourthOptionCheckBox.Size = New System.Drawing.Size(140, 16)
        Me.FourthOptionCheckBox.TabIndex = 58
        Me.FourthOptionCheckBox.Text = "Szlifowanie krawędzi szkła"
        Me.FourthOptionCheckBox.UseVisualStyleBackColor = True
        '
        'chkusluga5
        '
        Me.chkusluga5.AutoSize = True
        Me.chkusluga5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.chkusluga5.Location = New System.Drawing.Point(25, 116)
        Me.chkusluga5.Name = "chkusluga5"
        Me.chkusluga5.Size = New System.Drawing.Size(116, 16)
        Me.chkusluga5.TabIndex = 54
        Me.chkusluga5.Text = "Montaż nitonakrętek"
        Me.chkusluga5.UseVisualStyleBackColor = True
        '
        'SixthOptionCheckBox
        '
        Me.SixthOptionCheckBox.AutoSize = True
        Me.SixthOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SixthOptionCheckBox.Location = New System.Drawing.Point(25, 96)
        Me.SixthOptionCheckBox.Name = "chkusluga4"
        Me.SixthOptionCheckBox.Size = New System.Drawing.Size(161, 16)
        Me.SixthOptionCheckBox.TabIndex = 50
        Me.SixthOptionCheckBox.Text = "Frezowanie ramki pod zawiasy"
        Me.SixthOptionCheckBox.UseVisualStyleBackColor = True
        '
        'SeventhOptionCheckBox
        '
        Me.SeventhOptionCheckBox.AutoSize = True
        Me.SeventhOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SeventhOptionCheckBox.Location = New System.Drawing.Point(25, 76)
        Me.SeventhOptionCheckBox.Name = "chkusluga3"
        Me.SeventhOptionCheckBox.Size = New System.Drawing.Size(147, 16)
        Me.SeventhOptionCheckBox.TabIndex = 46
        Me.SeventhOptionCheckBox.Text = "Wiercenie otworu w profilu"
        Me.SeventhOptionCheckBox.UseVisualStyleBackColor = True
        '
        'chkusluga2
        '
        Me.chkusluga2.AutoSize = True
        Me.chkusluga2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.chkusluga2.Location = New System.Drawing.Point(25, 56)
        Me.chkusluga2.Name = "chkusluga2"
        Me.chkusluga2.Size = New System.Drawing.Size(194, 16)
        Me.chkusluga2.TabIndex = 42
        Me.chkusluga2.Text = "Wiercenie otworu od Ø20 mm w szkle"
        Me.chkusluga2.UseVisualStyleBackColor = True
        '
        'NinthOptionCheckBox
        '
        Me.NinthOptionCheckBox.AutoSize = True
        Me.NinthOptionCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.NinthOptionCheckBox.Location = New System.Drawing.Point(25, 36)
        Me.NinthOptionCheckBox.Name = "chkusluga1"
        Me.NinthOptionCheckBox.Size = New System.Drawing.Size(194, 16)
        Me.NinthOptionCheckBox.TabIndex = 38
        Me.NinthOptionCheckBox.Text = "Wiercenie otworu do Ø20 mm w szkle"
        Me.NinthOptionCheckBox.UseVisualStyleBackColor = True
        '
        'OptionsGroupBox
        '
        Me.OptionsGroupBox.Controls.Add(Me.FirstCaptionLabel)
        Me.OptionsGroupBox.Controls.Add(Me.Label9)
        Me.OptionsGroupBox.Controls.Add(Me.Label10)
        Me.OptionsGroupBox.Controls.Add(Me.FirstValueTextBox)
        Me.OptionsGroupBox.Controls.Add(Me.SecondValueTextBox)
        Me.OptionsGroupBox.Controls.Add(Me.txtszklo1)
        Me.OptionsGroupBox.Controls.Add(Me.SelectorComboBox)
        Me.OptionsGroupBox.Controls.Add(Me.Label11)
        Me.OptionsGroupBox.Controls.Add(Me.FifthCaptionLabel)
        Me.OptionsGroupBox.Controls.Add(Me.SixthCaptionLabel)
        Me.OptionsGroupBox.Controls.Add(Me.Label14)
        Me.OptionsGroupBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.OptionsGroupBox.Location = New System.Drawing.Point(13, 219)
        Me.OptionsGroupBox.Name = "GroupBox5"
        Me.OptionsGroupBox.Size = New System.Drawing.Size(413, 102)
        Me.OptionsGroupBox.TabIndex = 111
        Me.OptionsGroupBox.TabStop = False
        '
        'FirstCaptionLabel
        '
        Me.FirstCaptionLabel.AutoSize = True
        Me.FirstCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FirstCaptionLabel.Location = New System.Drawing.Point(309, 78)
        Me.FirstCaptionLabel.Name = "Label8"
        Me.FirstCaptionLabel.Size = New System.Drawing.Size(19, 12)
        Me.FirstCaptionLabel.TabIndex = 32
        Me.FirstCaptionLabel.Text = "szt."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label9.Location = New System.Drawing.Point(309, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 12)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "mm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(309, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 12)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "mm"
        '
        'FirstValueTextBox
        '
        Me.FirstValueTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.FirstValueTextBox.Location = New System.Drawing.Point(170, 73)
        Me.FirstValueTextBox.Name = "txtszklo3"
        Me.FirstValueTextBox.Size = New System.Drawing.Size(135, 20)
        Me.FirstValueTextBox.TabIndex = 31
        Me.FirstValueTextBox.Text = "1"
        Me.FirstValueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SecondValueTextBox
        '
        Me.SecondValueTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SecondValueTextBox.Location = New System.Drawing.Point(170, 53)
        Me.SecondValueTextBox.Name = "txtszklo2"
        Me.SecondValueTextBox.Size = New System.Drawing.Size(135, 20)
        Me.SecondValueTextBox.TabIndex = 28
        Me.SecondValueTextBox.Text = "70"
        Me.SecondValueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtszklo1
        '
        Me.txtszklo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtszklo1.Location = New System.Drawing.Point(170, 33)
        Me.txtszklo1.Name = "txtszklo1"
        Me.txtszklo1.Size = New System.Drawing.Size(135, 20)
        Me.txtszklo1.TabIndex = 25
        Me.txtszklo1.Text = "70"
        Me.txtszklo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SelectorComboBox
        '
        Me.SelectorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectorComboBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SelectorComboBox.FormattingEnabled = True
        Me.SelectorComboBox.Items.AddRange(New Object() {"[2 mm] Float antyrefleksyjny", "[4 mm] Antisol brązowy", "[4 mm] Antisol ciemny grafit ", "[4 mm] Antisol grafitowy", "[4 mm] Float - szkło bezbarwne", "[4 mm] Lacobel 9003,0337,1013,9006,9007, 5001", "[4 mm] Lacobel: 8017,7013,2230,5002", "[4 mm] Lacobel: 9005,7035,9010,4006,7016,1015,1236,2232", "[4 mm] Lakomat biały/szary", "[4 mm] Lustro brązowe", "[4 mm] Lustro brązowe - matelac", "[4 mm] Lustro grafitowe", "[4 mm] Lustro grafitowe - matelac", "[4 mm] Lustro Optiwhtie", "[4 mm] Lustro srebrne", "[4 mm] Lustro srebrne - matelac", "[4 mm] OptiWhite - szkło bezbarwne", "[4 mm] Satinato", "[4 mm] Szkło Matelac - wszystkie", "[5 mm] Antisol grafitowy", "[5 mm] Float - szkło bezbarwne", "[5 mm] OptiWhite - szkło bezbarwne", "[6 mm] Antisol brązowy", "[6 mm] Antisol ciemny grafit ", "[6 mm] Antisol grafitowy", "[6 mm] Float - szkło bezbarwne", "[6 mm] OptiWhite - szkło bezbarwne", "[6 mm] Satinato", "[8 mm] Antisol brązowy", "[8 mm] Antisol ciemny grafit ", "[8 mm] Antisol grafitowy", "[8 mm] Float - szkło bezbarwne", "[8 mm] OptiWhite - szkło bezbarwne", "[8 mm] Satinato", "[10 mm] Antisol brązowy", "[10 mm] Antisol ciemny grafit ", "[10 mm] Antisol grafitowy", "[10 mm] Float - szkło bezbarwne", "[12 mm] Float - szkło bezbarwne", "szkło laminowane 22.1", "szkło laminowane 22.1 mat", "szkło laminowane 44.1", "Szkło malowane CI 3M15 PUDROWY RÓŻ 4,0", "Szkło malowane CI 7042 GOŁĘBI 4,0", "Szkło malowane CI 5S24 BŁĘKITNY 4,0", "Szkło malowane CI 9S03 POLARNY 4,0", "Szkło malowane CI 7046 PLATYNOWY 4,0", "Szkło malowane CI 7S32 TOFFI 4,0", "Szkło malowane CI 8S19 KAWOWY 4,0", "Szkło malowane CI 7M21 BAZALTOWY 4,0", "Szkło malowane CI 6M04 SZMARAGDOWY 4,0", "Szkło malowane CI 7M30 ORZECHOWY 4,0", "Szkło malowane CI 9M03 SOFT BIAŁY 4,0", "Szkło malowane CI 9005 SOFT CZARNY 4,0", "Szkło malowane CI 7M30 SOFT ORZECHOWY 4,0", "Szkło malowane CI 7M30 ARENA ORZECHOWY 4,0", "Szkło malowane CI 7M30 ESTO ORZECHOWY 4,0", "Szkło malowane CI 7M30 TELA ORZECHOWY 4,0", "Szkło malowane CI 7M30 GLOS ORZECHOWY 4,0", "Szkło malowane CI  8M17KASZTANOWY 4,0", "Szkło malowane CI 1013 PERŁOWY 4,0", "Szkło malowane CI 1015 WANILIOWY 4,0", "Szkło malowane CI 1M04 MIODOWY 4,0", "Szkło malowane CI 1M13 BANANOWY 4,0", "Szkło malowane CI 1M19 CAPPUCINO 4,0", "Szkło malowane CI 1M20 PISTACJOWY 4,0", "Szkło malowane CI 3004 CZEREŚNIOWY 4,0", "Szkło malowane CI 4M01 LILIOWY 4,0", "Szkło malowane CI 4M07 ŚLIWKOWY 4,0", "Szkło malowane CI 5M23 MODRY 4,0", "Szkło malowane CI 5M24 NIEZAPOMINAJKA 4,0", "Szkło malowane CI 7012 GRAFITOWY 4,0", "Szkło malowane CI 7M44 SZAMPAŃSKI 4,0", "Szkło malowane CI 8017 CZEKOLADOWY 4,0", "Szkło malowane CI 8022 HEBAN 4,0", "Szkło malowane CI JAGODOWY 4,0"})
        Me.SelectorComboBox.Location = New System.Drawing.Point(86, 10)
        Me.SelectorComboBox.Name = "Comboszklo"
        Me.SelectorComboBox.Size = New System.Drawing.Size(246, 19)
        Me.SelectorComboBox.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(85, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 12)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Ilość"
        '
        'FifthCaptionLabel
        '
        Me.FifthCaptionLabel.AutoSize = True
        Me.FifthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FifthCaptionLabel.Location = New System.Drawing.Point(85, 58)
        Me.FifthCaptionLabel.Name = "Label12"
        Me.FifthCaptionLabel.Size = New System.Drawing.Size(51, 12)
        Me.FifthCaptionLabel.TabIndex = 27
        Me.FifthCaptionLabel.Text = "Szerokość"
        '
        'SixthCaptionLabel
        '
        Me.SixthCaptionLabel.AutoSize = True
        Me.SixthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SixthCaptionLabel.Location = New System.Drawing.Point(85, 38)
        Me.SixthCaptionLabel.Name = "Label13"
        Me.SixthCaptionLabel.Size = New System.Drawing.Size(52, 12)
        Me.SixthCaptionLabel.TabIndex = 24
        Me.SixthCaptionLabel.Text = "Wysokość"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(6, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 17)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "SZKŁO"
        '
        'DetailsGroupBox
        '
        Me.DetailsGroupBox.Controls.Add(Me.ProfileComboBox)
        Me.DetailsGroupBox.Controls.Add(Me.SurfaceLabel)
        Me.DetailsGroupBox.Controls.Add(Me.PriceTextBox)
        Me.DetailsGroupBox.Controls.Add(Me.Label21)
        Me.DetailsGroupBox.Controls.Add(Me.SixteenthCaptionLabel)
        Me.DetailsGroupBox.Controls.Add(Me.SixthFocusInputBox)
        Me.DetailsGroupBox.Controls.Add(Me.Label22)
        Me.DetailsGroupBox.Controls.Add(Me.Label25)
        Me.DetailsGroupBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DetailsGroupBox.Location = New System.Drawing.Point(13, 315)
        Me.DetailsGroupBox.Name = "GroupBox4"
        Me.DetailsGroupBox.Size = New System.Drawing.Size(413, 79)
        Me.DetailsGroupBox.TabIndex = 112
        Me.DetailsGroupBox.TabStop = False
        '
        'ProfileComboBox
        '
        Me.ProfileComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfileComboBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ProfileComboBox.FormattingEnabled = True
        Me.ProfileComboBox.Location = New System.Drawing.Point(86, 10)
        Me.ProfileComboBox.Name = "combozawias1"
        Me.ProfileComboBox.Size = New System.Drawing.Size(246, 19)
        Me.ProfileComboBox.TabIndex = 33
        '
        'SurfaceLabel
        '
        Me.SurfaceLabel.AutoSize = True
        Me.SurfaceLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SurfaceLabel.Location = New System.Drawing.Point(309, 55)
        Me.SurfaceLabel.Name = "Label15"
        Me.SurfaceLabel.Size = New System.Drawing.Size(19, 12)
        Me.SurfaceLabel.TabIndex = 40
        Me.SurfaceLabel.Text = "szt."
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PriceTextBox.Location = New System.Drawing.Point(170, 52)
        Me.PriceTextBox.Name = "txtszpros2"
        Me.PriceTextBox.Size = New System.Drawing.Size(135, 19)
        Me.PriceTextBox.TabIndex = 39
        Me.PriceTextBox.Text = "1"
        Me.PriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(85, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 12)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Ilość poziomych"
        '
        'SixteenthCaptionLabel
        '
        Me.SixteenthCaptionLabel.AutoSize = True
        Me.SixteenthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SixteenthCaptionLabel.Location = New System.Drawing.Point(309, 36)
        Me.SixteenthCaptionLabel.Name = "Label19"
        Me.SixteenthCaptionLabel.Size = New System.Drawing.Size(19, 12)
        Me.SixteenthCaptionLabel.TabIndex = 37
        Me.SixteenthCaptionLabel.Text = "szt."
        '
        'SixthFocusInputBox
        '
        Me.SixthFocusInputBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SixthFocusInputBox.Location = New System.Drawing.Point(170, 33)
        Me.SixthFocusInputBox.Name = "txtszpros1"
        Me.SixthFocusInputBox.Size = New System.Drawing.Size(135, 19)
        Me.SixthFocusInputBox.TabIndex = 36
        Me.SixthFocusInputBox.Text = "1"
        Me.SixthFocusInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(85, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 12)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Ilość pionowych"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(6, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 17)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "SZPROS"
        '
        'BTN_ZERO
        '
        Me.CalculateButton.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.CalculateButton.Location = New System.Drawing.Point(435, 513)
        Me.CalculateButton.Name = "BTN_ZERO"
        Me.CalculateButton.Size = New System.Drawing.Size(294, 51)
        Me.CalculateButton.TabIndex = 106
        Me.CalculateButton.Text = "PRZELICZ"
        Me.CalculateButton.UseVisualStyleBackColor = True
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.My.Resources.Resources.Bitmap07
        Me.LogoPictureBox.Location = New System.Drawing.Point(13, 6)
        Me.LogoPictureBox.Name = "PictureBox1"
        Me.LogoPictureBox.Size = New System.Drawing.Size(834, 82)
        Me.LogoPictureBox.TabIndex = 136
        Me.LogoPictureBox.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.Location = New System.Drawing.Point(556, 71)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 13)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "www.firma.example"
        '
        'TwentyFirstCaptionLabel
        '
        Me.TwentyFirstCaptionLabel.AutoSize = True
        Me.TwentyFirstCaptionLabel.BackColor = System.Drawing.Color.White
        Me.TwentyFirstCaptionLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TwentyFirstCaptionLabel.ForeColor = System.Drawing.Color.DimGray
        Me.TwentyFirstCaptionLabel.Location = New System.Drawing.Point(556, 11)
        Me.TwentyFirstCaptionLabel.Name = "Label29"
        Me.TwentyFirstCaptionLabel.Size = New System.Drawing.Size(108, 13)
        Me.TwentyFirstCaptionLabel.TabIndex = 138
        Me.TwentyFirstCaptionLabel.Text = "FIRMA Spółka z o.o."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.Location = New System.Drawing.Point(556, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(187, 39)
        Me.Label31.TabIndex = 137
        Me.Label31.Text = "PL 00-001 Miasto, ul. Przykładowa 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tel. +48 00 000 0000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fax. +48 00 000 0001"
        '
        'CalculatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TwentyFirstCaptionLabel)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.ContactGroup)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.OptionsGroupBox)
        Me.Controls.Add(Me.DetailsGroupBox)
        Me.Controls.Add(Me.ShippingGroup)
        Me.Controls.Add(Me.DetailsGroup)
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("く"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(880, 620)
        Me.MinimumSize = New System.Drawing.Size(880, 620)
        Me.Name = "F_01KALKULACJA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "tekst"
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        Me.ContactGroup.ResumeLayout(False)
        Me.ContactGroup.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ShippingGroup.ResumeLayout(False)
        Me.ShippingGroup.PerformLayout()
        Me.OptionsGroupBox.ResumeLayout(False)
        Me.OptionsGroupBox.PerformLayout()
        Me.DetailsGroupBox.ResumeLayout(False)
        Me.DetailsGroupBox.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
