Partial Class CalculatorForm
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez projektanta formularzy systemu Windows
    'Możesz to edytować, używając projektanta formularzy systemu Windows. 
    'Nie należy edytować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorForm))
        Me.PrintQuoteButton = New System.Windows.Forms.Button()
        Me.BackToMenuButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbluslugiw = New System.Windows.Forms.Label()
        Me.lblbrutto = New System.Windows.Forms.Label()
        Me.awaryjne = New System.Windows.Forms.Label()
        Me.NetTotalLabel = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.FrameWidthTextBox = New System.Windows.Forms.TextBox()
        Me.FrameHeightTextBox = New System.Windows.Forms.TextBox()
        Me.lbluslugii = New System.Windows.Forms.Label()
        Me.lblszkloi = New System.Windows.Forms.Label()
        Me.lblprofili = New System.Windows.Forms.Label()
        Me.lbluslugic = New System.Windows.Forms.Label()
        Me.TotalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.DiscountNoteLabel = New System.Windows.Forms.Label()
        Me.lblszkloc = New System.Windows.Forms.Label()
        Me.FrameDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.QuoteTypeGroupBox = New System.Windows.Forms.GroupBox()
        Me.combowycena1 = New System.Windows.Forms.ComboBox()
        Me.QuoteTypeCaptionLabel = New System.Windows.Forms.Label()
        Me.GlassValueLabel = New System.Windows.Forms.Label()
        Me.lblprofilw = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.FrameQuantityUnitLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FrameHeightUnitLabel = New System.Windows.Forms.Label()
        Me.txtprofil3 = New System.Windows.Forms.TextBox()
        Me.ComboProfil = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FrameHeightCaptionLabel = New System.Windows.Forms.Label()
        Me.FramePriceLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableNetTotalCaptionLabel = New System.Windows.Forms.Label()
        Me.TableNetTotalLabel = New System.Windows.Forms.Label()
        Me.GlassDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.ServicesDiscountLabel = New System.Windows.Forms.Label()
        Me.lblrabat2 = New System.Windows.Forms.Label()
        Me.FrameDiscountLabel = New System.Windows.Forms.Label()
        Me.DiscountHeaderLabel = New System.Windows.Forms.Label()
        Me.ValueHeaderLabel = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PriceHeaderLabel = New System.Windows.Forms.Label()
        Me.lbluslugi = New System.Windows.Forms.Label()
        Me.lblszklo = New System.Windows.Forms.Label()
        Me.lblramka = New System.Windows.Forms.Label()
        Me.ServicesGroupBox = New System.Windows.Forms.GroupBox()
        Me.GraphicsCostLabel = New System.Windows.Forms.Label()
        Me.PaintingCostLabel = New System.Windows.Forms.Label()
        Me.GraphicsSquareLabel = New System.Windows.Forms.Label()
        Me.PaintingSquareLabel = New System.Windows.Forms.Label()
        Me.lblusluga11a = New System.Windows.Forms.Label()
        Me.PaintingUnitLabel = New System.Windows.Forms.Label()
        Me.GraphicsAreaTextBox = New System.Windows.Forms.TextBox()
        Me.txtusluga10 = New System.Windows.Forms.TextBox()
        Me.GraphicsCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkusluga10 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ChamferCostLabel = New System.Windows.Forms.Label()
        Me.TemperingCostLabel = New System.Windows.Forms.Label()
        Me.lblusluga7 = New System.Windows.Forms.Label()
        Me.EdgeGrindingCostLabel = New System.Windows.Forms.Label()
        Me.lblusluga5 = New System.Windows.Forms.Label()
        Me.HingeMillingCostLabel = New System.Windows.Forms.Label()
        Me.lblusluga3 = New System.Windows.Forms.Label()
        Me.lblusluga2 = New System.Windows.Forms.Label()
        Me.SmallGlassHoleCostLabel = New System.Windows.Forms.Label()
        Me.TemperingSquareLabel = New System.Windows.Forms.Label()
        Me.lblusluga7b = New System.Windows.Forms.Label()
        Me.lblusluga9b = New System.Windows.Forms.Label()
        Me.lblusluga8a = New System.Windows.Forms.Label()
        Me.ProtectiveFilmUnitLabel = New System.Windows.Forms.Label()
        Me.EdgeGrindingUnitLabel = New System.Windows.Forms.Label()
        Me.RivetNutUnitLabel = New System.Windows.Forms.Label()
        Me.HingeMillingUnitLabel = New System.Windows.Forms.Label()
        Me.lblusluga3a = New System.Windows.Forms.Label()
        Me.lblusluga2a = New System.Windows.Forms.Label()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.ChamferWidthTextBox = New System.Windows.Forms.TextBox()
        Me.TemperingAreaTextBox = New System.Windows.Forms.TextBox()
        Me.ProtectiveFilmAreaTextBox = New System.Windows.Forms.TextBox()
        Me.EdgeGrindingLengthTextBox = New System.Windows.Forms.TextBox()
        Me.txtusluga5 = New System.Windows.Forms.TextBox()
        Me.txtusluga4 = New System.Windows.Forms.TextBox()
        Me.ProfileHoleCountTextBox = New System.Windows.Forms.TextBox()
        Me.txtusluga2 = New System.Windows.Forms.TextBox()
        Me.txtusluga1 = New System.Windows.Forms.TextBox()
        Me.ChamferCheckBox = New System.Windows.Forms.CheckBox()
        Me.TemperingCheckBox = New System.Windows.Forms.CheckBox()
        Me.ProtectiveFilmCheckBox = New System.Windows.Forms.CheckBox()
        Me.EdgeGrindingCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkusluga5 = New System.Windows.Forms.CheckBox()
        Me.HingeMillingCheckBox = New System.Windows.Forms.CheckBox()
        Me.ProfileHoleCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkusluga2 = New System.Windows.Forms.CheckBox()
        Me.SmallGlassHoleCheckBox = New System.Windows.Forms.CheckBox()
        Me.GlassGroupBox = New System.Windows.Forms.GroupBox()
        Me.GlassQuantityUnitLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GlassQuantityTextBox = New System.Windows.Forms.TextBox()
        Me.GlassWidthTextBox = New System.Windows.Forms.TextBox()
        Me.txtszklo1 = New System.Windows.Forms.TextBox()
        Me.GlassComboBox = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GlassWidthCaptionLabel = New System.Windows.Forms.Label()
        Me.GlassHeightCaptionLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BarsGroupBox = New System.Windows.Forms.GroupBox()
        Me.BarComboBox = New System.Windows.Forms.ComboBox()
        Me.HorizontalBarUnitLabel = New System.Windows.Forms.Label()
        Me.HorizontalBarCountTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.VerticalBarUnitLabel = New System.Windows.Forms.Label()
        Me.VerticalBarCountTextBox = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.MainToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CompanyNameLabel = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TotalsGroupBox.SuspendLayout()
        Me.QuoteTypeGroupBox.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ServicesGroupBox.SuspendLayout()
        Me.GlassGroupBox.SuspendLayout()
        Me.BarsGroupBox.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintQuoteButton
        '
        Me.PrintQuoteButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PrintQuoteButton.Location = New System.Drawing.Point(735, 513)
        Me.PrintQuoteButton.Name = "BTN_DRUKUJ"
        Me.PrintQuoteButton.Size = New System.Drawing.Size(112, 25)
        Me.PrintQuoteButton.TabIndex = 107
        Me.PrintQuoteButton.Text = "Drukuj"
        Me.PrintQuoteButton.UseVisualStyleBackColor = True
        '
        'BackToMenuButton
        '
        Me.BackToMenuButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BackToMenuButton.Location = New System.Drawing.Point(735, 539)
        Me.BackToMenuButton.Name = "BTN_ZAKONCZ"
        Me.BackToMenuButton.Size = New System.Drawing.Size(112, 25)
        Me.BackToMenuButton.TabIndex = 108
        Me.BackToMenuButton.Text = "Zakończ"
        Me.BackToMenuButton.UseVisualStyleBackColor = True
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
        'NetTotalLabel
        '
        Me.NetTotalLabel.BackColor = System.Drawing.Color.Red
        Me.NetTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NetTotalLabel.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NetTotalLabel.ForeColor = System.Drawing.Color.Black
        Me.NetTotalLabel.Location = New System.Drawing.Point(205, 22)
        Me.NetTotalLabel.Name = "lblnetto"
        Me.NetTotalLabel.Size = New System.Drawing.Size(146, 32)
        Me.NetTotalLabel.TabIndex = 103
        Me.NetTotalLabel.Text = "- - -,- - zł"
        Me.NetTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.FrameWidthTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FrameWidthTextBox.Location = New System.Drawing.Point(170, 53)
        Me.FrameWidthTextBox.Name = "txtprofil2"
        Me.FrameWidthTextBox.Size = New System.Drawing.Size(135, 19)
        Me.FrameWidthTextBox.TabIndex = 12
        Me.FrameWidthTextBox.Text = "300"
        Me.FrameWidthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrameHeightTextBox
        '
        Me.FrameHeightTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FrameHeightTextBox.Location = New System.Drawing.Point(170, 33)
        Me.FrameHeightTextBox.Name = "Txtprofil1"
        Me.FrameHeightTextBox.Size = New System.Drawing.Size(135, 19)
        Me.FrameHeightTextBox.TabIndex = 9
        Me.FrameHeightTextBox.Text = "600"
        Me.FrameHeightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FrameHeightTextBox.WordWrap = False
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
        'TotalsGroupBox
        '
        Me.TotalsGroupBox.Controls.Add(Me.lblbrutto)
        Me.TotalsGroupBox.Controls.Add(Me.NetTotalLabel)
        Me.TotalsGroupBox.Controls.Add(Me.Label45)
        Me.TotalsGroupBox.Controls.Add(Me.Label35)
        Me.TotalsGroupBox.Location = New System.Drawing.Point(435, 394)
        Me.TotalsGroupBox.Name = "GroupBox1"
        Me.TotalsGroupBox.Size = New System.Drawing.Size(412, 112)
        Me.TotalsGroupBox.TabIndex = 115
        Me.TotalsGroupBox.TabStop = False
        '
        'DiscountNoteLabel
        '
        Me.DiscountNoteLabel.AutoSize = True
        Me.DiscountNoteLabel.Location = New System.Drawing.Point(49, 143)
        Me.DiscountNoteLabel.Name = "Label18"
        Me.DiscountNoteLabel.Size = New System.Drawing.Size(10, 13)
        Me.DiscountNoteLabel.TabIndex = 106
        Me.DiscountNoteLabel.Text = " "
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
        Me.FrameDiscountTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FrameDiscountTextBox.Location = New System.Drawing.Point(100, 44)
        Me.FrameDiscountTextBox.Name = "txtrabat1"
        Me.FrameDiscountTextBox.Size = New System.Drawing.Size(59, 21)
        Me.FrameDiscountTextBox.TabIndex = 6
        Me.FrameDiscountTextBox.Text = "0"
        Me.FrameDiscountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QuoteTypeGroupBox
        '
        Me.QuoteTypeGroupBox.Controls.Add(Me.combowycena1)
        Me.QuoteTypeGroupBox.Controls.Add(Me.QuoteTypeCaptionLabel)
        Me.QuoteTypeGroupBox.Controls.Add(Me.awaryjne)
        Me.QuoteTypeGroupBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.QuoteTypeGroupBox.Location = New System.Drawing.Point(13, 83)
        Me.QuoteTypeGroupBox.Name = "GroupBox8"
        Me.QuoteTypeGroupBox.Size = New System.Drawing.Size(834, 40)
        Me.QuoteTypeGroupBox.TabIndex = 109
        Me.QuoteTypeGroupBox.TabStop = False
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
        'QuoteTypeCaptionLabel
        '
        Me.QuoteTypeCaptionLabel.AutoSize = True
        Me.QuoteTypeCaptionLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.QuoteTypeCaptionLabel.Location = New System.Drawing.Point(6, 16)
        Me.QuoteTypeCaptionLabel.Name = "Label17"
        Me.QuoteTypeCaptionLabel.Size = New System.Drawing.Size(71, 17)
        Me.QuoteTypeCaptionLabel.TabIndex = 97
        Me.QuoteTypeCaptionLabel.Text = "WYCENA"
        '
        'GlassValueLabel
        '
        Me.GlassValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GlassValueLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GlassValueLabel.Location = New System.Drawing.Point(286, 66)
        Me.GlassValueLabel.Name = "lblszklow"
        Me.GlassValueLabel.Size = New System.Drawing.Size(59, 17)
        Me.GlassValueLabel.TabIndex = 93
        Me.GlassValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.GroupBox6.Controls.Add(Me.FrameWidthTextBox)
        Me.GroupBox6.Controls.Add(Me.FrameQuantityUnitLabel)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.FrameHeightUnitLabel)
        Me.GroupBox6.Controls.Add(Me.txtprofil3)
        Me.GroupBox6.Controls.Add(Me.FrameHeightTextBox)
        Me.GroupBox6.Controls.Add(Me.ComboProfil)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.FrameHeightCaptionLabel)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 122)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(413, 102)
        Me.GroupBox6.TabIndex = 110
        Me.GroupBox6.TabStop = False
        '
        'FrameQuantityUnitLabel
        '
        Me.FrameQuantityUnitLabel.AutoSize = True
        Me.FrameQuantityUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FrameQuantityUnitLabel.Location = New System.Drawing.Point(311, 77)
        Me.FrameQuantityUnitLabel.Name = "Label7"
        Me.FrameQuantityUnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.FrameQuantityUnitLabel.TabIndex = 19
        Me.FrameQuantityUnitLabel.Text = "szt."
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
        'FrameHeightUnitLabel
        '
        Me.FrameHeightUnitLabel.AutoSize = True
        Me.FrameHeightUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FrameHeightUnitLabel.Location = New System.Drawing.Point(311, 36)
        Me.FrameHeightUnitLabel.Name = "Label5"
        Me.FrameHeightUnitLabel.Size = New System.Drawing.Size(21, 12)
        Me.FrameHeightUnitLabel.TabIndex = 10
        Me.FrameHeightUnitLabel.Text = "mm"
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
        'FrameHeightCaptionLabel
        '
        Me.FrameHeightCaptionLabel.AutoSize = True
        Me.FrameHeightCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FrameHeightCaptionLabel.Location = New System.Drawing.Point(84, 36)
        Me.FrameHeightCaptionLabel.Name = "Label2"
        Me.FrameHeightCaptionLabel.Size = New System.Drawing.Size(52, 12)
        Me.FrameHeightCaptionLabel.TabIndex = 8
        Me.FrameHeightCaptionLabel.Text = "Wysokość"
        '
        'FramePriceLabel
        '
        Me.FramePriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramePriceLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FramePriceLabel.Location = New System.Drawing.Point(162, 46)
        Me.FramePriceLabel.Name = "lblprofilc"
        Me.FramePriceLabel.Size = New System.Drawing.Size(59, 17)
        Me.FramePriceLabel.TabIndex = 86
        Me.FramePriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DiscountNoteLabel)
        Me.GroupBox2.Controls.Add(Me.TableNetTotalCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.TableNetTotalLabel)
        Me.GroupBox2.Controls.Add(Me.GlassDiscountTextBox)
        Me.GroupBox2.Controls.Add(Me.ServicesDiscountLabel)
        Me.GroupBox2.Controls.Add(Me.lblrabat2)
        Me.GroupBox2.Controls.Add(Me.FrameDiscountTextBox)
        Me.GroupBox2.Controls.Add(Me.FrameDiscountLabel)
        Me.GroupBox2.Controls.Add(Me.DiscountHeaderLabel)
        Me.GroupBox2.Controls.Add(Me.lbluslugiw)
        Me.GroupBox2.Controls.Add(Me.GlassValueLabel)
        Me.GroupBox2.Controls.Add(Me.lblprofilw)
        Me.GroupBox2.Controls.Add(Me.lbluslugii)
        Me.GroupBox2.Controls.Add(Me.lblszkloi)
        Me.GroupBox2.Controls.Add(Me.lblprofili)
        Me.GroupBox2.Controls.Add(Me.lbluslugic)
        Me.GroupBox2.Controls.Add(Me.lblszkloc)
        Me.GroupBox2.Controls.Add(Me.FramePriceLabel)
        Me.GroupBox2.Controls.Add(Me.ValueHeaderLabel)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.PriceHeaderLabel)
        Me.GroupBox2.Controls.Add(Me.lbluslugi)
        Me.GroupBox2.Controls.Add(Me.lblszklo)
        Me.GroupBox2.Controls.Add(Me.lblramka)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 394)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(413, 178)
        Me.GroupBox2.TabIndex = 114
        Me.GroupBox2.TabStop = False
        '
        'TableNetTotalCaptionLabel
        '
        Me.TableNetTotalCaptionLabel.AutoSize = True
        Me.TableNetTotalCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TableNetTotalCaptionLabel.Location = New System.Drawing.Point(221, 119)
        Me.TableNetTotalCaptionLabel.Name = "Label27"
        Me.TableNetTotalCaptionLabel.Size = New System.Drawing.Size(59, 12)
        Me.TableNetTotalCaptionLabel.TabIndex = 103
        Me.TableNetTotalCaptionLabel.Text = "Razem netto"
        '
        'TableNetTotalLabel
        '
        Me.TableNetTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableNetTotalLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TableNetTotalLabel.Location = New System.Drawing.Point(286, 116)
        Me.TableNetTotalLabel.Name = "Label24"
        Me.TableNetTotalLabel.Size = New System.Drawing.Size(59, 17)
        Me.TableNetTotalLabel.TabIndex = 102
        Me.TableNetTotalLabel.Text = "0"
        Me.TableNetTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtrabat2
        '
        Me.GlassDiscountTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GlassDiscountTextBox.Location = New System.Drawing.Point(100, 64)
        Me.GlassDiscountTextBox.Name = "txtrabat2"
        Me.GlassDiscountTextBox.Size = New System.Drawing.Size(59, 21)
        Me.GlassDiscountTextBox.TabIndex = 22
        Me.GlassDiscountTextBox.Text = "0"
        Me.GlassDiscountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ServicesDiscountLabel
        '
        Me.ServicesDiscountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ServicesDiscountLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ServicesDiscountLabel.Location = New System.Drawing.Point(100, 86)
        Me.ServicesDiscountLabel.Name = "lblrabat4"
        Me.ServicesDiscountLabel.Size = New System.Drawing.Size(59, 17)
        Me.ServicesDiscountLabel.TabIndex = 98
        Me.ServicesDiscountLabel.Text = "- - -"
        Me.ServicesDiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'FrameDiscountLabel
        '
        Me.FrameDiscountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameDiscountLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FrameDiscountLabel.Location = New System.Drawing.Point(348, 46)
        Me.FrameDiscountLabel.Name = "lblrabat1"
        Me.FrameDiscountLabel.Size = New System.Drawing.Size(59, 17)
        Me.FrameDiscountLabel.TabIndex = 85
        Me.FrameDiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FrameDiscountLabel.Visible = False
        '
        'DiscountHeaderLabel
        '
        Me.DiscountHeaderLabel.AutoSize = True
        Me.DiscountHeaderLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DiscountHeaderLabel.Location = New System.Drawing.Point(114, 14)
        Me.DiscountHeaderLabel.Name = "Label16"
        Me.DiscountHeaderLabel.Size = New System.Drawing.Size(30, 24)
        Me.DiscountHeaderLabel.TabIndex = 80
        Me.DiscountHeaderLabel.Text = "Rabat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[%]"
        Me.DiscountHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueHeaderLabel
        '
        Me.ValueHeaderLabel.AutoSize = True
        Me.ValueHeaderLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ValueHeaderLabel.Location = New System.Drawing.Point(294, 14)
        Me.ValueHeaderLabel.Name = "Label52"
        Me.ValueHeaderLabel.Size = New System.Drawing.Size(42, 24)
        Me.ValueHeaderLabel.TabIndex = 83
        Me.ValueHeaderLabel.Text = "Wartość" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[zł]"
        Me.ValueHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'PriceHeaderLabel
        '
        Me.PriceHeaderLabel.AutoSize = True
        Me.PriceHeaderLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PriceHeaderLabel.Location = New System.Drawing.Point(177, 14)
        Me.PriceHeaderLabel.Name = "Label34"
        Me.PriceHeaderLabel.Size = New System.Drawing.Size(28, 24)
        Me.PriceHeaderLabel.TabIndex = 81
        Me.PriceHeaderLabel.Text = "Cena" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[zł]"
        Me.PriceHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'ServicesGroupBox
        '
        Me.ServicesGroupBox.Controls.Add(Me.GraphicsCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.PaintingCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.GraphicsSquareLabel)
        Me.ServicesGroupBox.Controls.Add(Me.PaintingSquareLabel)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga11a)
        Me.ServicesGroupBox.Controls.Add(Me.PaintingUnitLabel)
        Me.ServicesGroupBox.Controls.Add(Me.GraphicsAreaTextBox)
        Me.ServicesGroupBox.Controls.Add(Me.txtusluga10)
        Me.ServicesGroupBox.Controls.Add(Me.GraphicsCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.chkusluga10)
        Me.ServicesGroupBox.Controls.Add(Me.Label23)
        Me.ServicesGroupBox.Controls.Add(Me.Label20)
        Me.ServicesGroupBox.Controls.Add(Me.ChamferCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.TemperingCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga7)
        Me.ServicesGroupBox.Controls.Add(Me.EdgeGrindingCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga5)
        Me.ServicesGroupBox.Controls.Add(Me.HingeMillingCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga3)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga2)
        Me.ServicesGroupBox.Controls.Add(Me.SmallGlassHoleCostLabel)
        Me.ServicesGroupBox.Controls.Add(Me.TemperingSquareLabel)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga7b)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga9b)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga8a)
        Me.ServicesGroupBox.Controls.Add(Me.ProtectiveFilmUnitLabel)
        Me.ServicesGroupBox.Controls.Add(Me.EdgeGrindingUnitLabel)
        Me.ServicesGroupBox.Controls.Add(Me.RivetNutUnitLabel)
        Me.ServicesGroupBox.Controls.Add(Me.HingeMillingUnitLabel)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga3a)
        Me.ServicesGroupBox.Controls.Add(Me.lblusluga2a)
        Me.ServicesGroupBox.Controls.Add(Me.UnitLabel)
        Me.ServicesGroupBox.Controls.Add(Me.ChamferWidthTextBox)
        Me.ServicesGroupBox.Controls.Add(Me.TemperingAreaTextBox)
        Me.ServicesGroupBox.Controls.Add(Me.ProtectiveFilmAreaTextBox)
        Me.ServicesGroupBox.Controls.Add(Me.EdgeGrindingLengthTextBox)
        Me.ServicesGroupBox.Controls.Add(Me.txtusluga5)
        Me.ServicesGroupBox.Controls.Add(Me.txtusluga4)
        Me.ServicesGroupBox.Controls.Add(Me.ProfileHoleCountTextBox)
        Me.ServicesGroupBox.Controls.Add(Me.txtusluga2)
        Me.ServicesGroupBox.Controls.Add(Me.txtusluga1)
        Me.ServicesGroupBox.Controls.Add(Me.ChamferCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.TemperingCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.ProtectiveFilmCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.EdgeGrindingCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.chkusluga5)
        Me.ServicesGroupBox.Controls.Add(Me.HingeMillingCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.ProfileHoleCheckBox)
        Me.ServicesGroupBox.Controls.Add(Me.chkusluga2)
        Me.ServicesGroupBox.Controls.Add(Me.SmallGlassHoleCheckBox)
        Me.ServicesGroupBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ServicesGroupBox.Location = New System.Drawing.Point(434, 122)
        Me.ServicesGroupBox.Name = "GroupBox3"
        Me.ServicesGroupBox.Size = New System.Drawing.Size(413, 272)
        Me.ServicesGroupBox.TabIndex = 113
        Me.ServicesGroupBox.TabStop = False
        '
        'GraphicsCostLabel
        '
        Me.GraphicsCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GraphicsCostLabel.Enabled = False
        Me.GraphicsCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GraphicsCostLabel.Location = New System.Drawing.Point(337, 237)
        Me.GraphicsCostLabel.Name = "lblusluga11"
        Me.GraphicsCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.GraphicsCostLabel.TabIndex = 147
        Me.GraphicsCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PaintingCostLabel
        '
        Me.PaintingCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaintingCostLabel.Enabled = False
        Me.PaintingCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaintingCostLabel.Location = New System.Drawing.Point(337, 217)
        Me.PaintingCostLabel.Name = "lblusluga10"
        Me.PaintingCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.PaintingCostLabel.TabIndex = 142
        Me.PaintingCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GraphicsSquareLabel
        '
        Me.GraphicsSquareLabel.AutoSize = True
        Me.GraphicsSquareLabel.Enabled = False
        Me.GraphicsSquareLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GraphicsSquareLabel.Location = New System.Drawing.Point(320, 235)
        Me.GraphicsSquareLabel.Name = "lblusluga11b"
        Me.GraphicsSquareLabel.Size = New System.Drawing.Size(9, 9)
        Me.GraphicsSquareLabel.TabIndex = 146
        Me.GraphicsSquareLabel.Text = "2"
        Me.GraphicsSquareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaintingSquareLabel
        '
        Me.PaintingSquareLabel.AutoSize = True
        Me.PaintingSquareLabel.Enabled = False
        Me.PaintingSquareLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PaintingSquareLabel.Location = New System.Drawing.Point(320, 215)
        Me.PaintingSquareLabel.Name = "lblusluga10b"
        Me.PaintingSquareLabel.Size = New System.Drawing.Size(9, 9)
        Me.PaintingSquareLabel.TabIndex = 141
        Me.PaintingSquareLabel.Text = "2"
        Me.PaintingSquareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'PaintingUnitLabel
        '
        Me.PaintingUnitLabel.AutoSize = True
        Me.PaintingUnitLabel.Enabled = False
        Me.PaintingUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaintingUnitLabel.Location = New System.Drawing.Point(312, 219)
        Me.PaintingUnitLabel.Name = "lblusluga10a"
        Me.PaintingUnitLabel.Size = New System.Drawing.Size(13, 12)
        Me.PaintingUnitLabel.TabIndex = 140
        Me.PaintingUnitLabel.Text = "m"
        Me.PaintingUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GraphicsAreaTextBox
        '
        Me.GraphicsAreaTextBox.Enabled = False
        Me.GraphicsAreaTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GraphicsAreaTextBox.Location = New System.Drawing.Point(245, 236)
        Me.GraphicsAreaTextBox.Name = "txtusluga11"
        Me.GraphicsAreaTextBox.Size = New System.Drawing.Size(64, 19)
        Me.GraphicsAreaTextBox.TabIndex = 144
        Me.GraphicsAreaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'GraphicsCheckBox
        '
        Me.GraphicsCheckBox.AutoSize = True
        Me.GraphicsCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GraphicsCheckBox.Location = New System.Drawing.Point(25, 236)
        Me.GraphicsCheckBox.Name = "chkusluga11"
        Me.GraphicsCheckBox.Size = New System.Drawing.Size(94, 16)
        Me.GraphicsCheckBox.TabIndex = 143
        Me.GraphicsCheckBox.Text = "Grafika na szkle"
        Me.GraphicsCheckBox.UseVisualStyleBackColor = True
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
        'ChamferCostLabel
        '
        Me.ChamferCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ChamferCostLabel.Enabled = False
        Me.ChamferCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ChamferCostLabel.Location = New System.Drawing.Point(337, 197)
        Me.ChamferCostLabel.Name = "lblusluga9"
        Me.ChamferCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.ChamferCostLabel.TabIndex = 75
        Me.ChamferCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TemperingCostLabel
        '
        Me.TemperingCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TemperingCostLabel.Enabled = False
        Me.TemperingCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TemperingCostLabel.Location = New System.Drawing.Point(337, 177)
        Me.TemperingCostLabel.Name = "lblusluga8"
        Me.TemperingCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.TemperingCostLabel.TabIndex = 71
        Me.TemperingCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'EdgeGrindingCostLabel
        '
        Me.EdgeGrindingCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EdgeGrindingCostLabel.Enabled = False
        Me.EdgeGrindingCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.EdgeGrindingCostLabel.Location = New System.Drawing.Point(337, 137)
        Me.EdgeGrindingCostLabel.Name = "lblusluga6"
        Me.EdgeGrindingCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.EdgeGrindingCostLabel.TabIndex = 61
        Me.EdgeGrindingCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'HingeMillingCostLabel
        '
        Me.HingeMillingCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HingeMillingCostLabel.Enabled = False
        Me.HingeMillingCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HingeMillingCostLabel.Location = New System.Drawing.Point(337, 97)
        Me.HingeMillingCostLabel.Name = "lblusluga4"
        Me.HingeMillingCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.HingeMillingCostLabel.TabIndex = 53
        Me.HingeMillingCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'SmallGlassHoleCostLabel
        '
        Me.SmallGlassHoleCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SmallGlassHoleCostLabel.Enabled = False
        Me.SmallGlassHoleCostLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SmallGlassHoleCostLabel.Location = New System.Drawing.Point(337, 37)
        Me.SmallGlassHoleCostLabel.Name = "lblusluga1"
        Me.SmallGlassHoleCostLabel.Size = New System.Drawing.Size(59, 17)
        Me.SmallGlassHoleCostLabel.TabIndex = 41
        Me.SmallGlassHoleCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TemperingSquareLabel
        '
        Me.TemperingSquareLabel.AutoSize = True
        Me.TemperingSquareLabel.Enabled = False
        Me.TemperingSquareLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TemperingSquareLabel.Location = New System.Drawing.Point(320, 175)
        Me.TemperingSquareLabel.Name = "lblusluga8b"
        Me.TemperingSquareLabel.Size = New System.Drawing.Size(9, 9)
        Me.TemperingSquareLabel.TabIndex = 70
        Me.TemperingSquareLabel.Text = "2"
        Me.TemperingSquareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'ProtectiveFilmUnitLabel
        '
        Me.ProtectiveFilmUnitLabel.AutoSize = True
        Me.ProtectiveFilmUnitLabel.Enabled = False
        Me.ProtectiveFilmUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ProtectiveFilmUnitLabel.Location = New System.Drawing.Point(312, 159)
        Me.ProtectiveFilmUnitLabel.Name = "lblusluga7a"
        Me.ProtectiveFilmUnitLabel.Size = New System.Drawing.Size(13, 12)
        Me.ProtectiveFilmUnitLabel.TabIndex = 64
        Me.ProtectiveFilmUnitLabel.Text = "m"
        Me.ProtectiveFilmUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EdgeGrindingUnitLabel
        '
        Me.EdgeGrindingUnitLabel.AutoSize = True
        Me.EdgeGrindingUnitLabel.Enabled = False
        Me.EdgeGrindingUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.EdgeGrindingUnitLabel.Location = New System.Drawing.Point(312, 139)
        Me.EdgeGrindingUnitLabel.Name = "lblusluga6a"
        Me.EdgeGrindingUnitLabel.Size = New System.Drawing.Size(22, 12)
        Me.EdgeGrindingUnitLabel.TabIndex = 60
        Me.EdgeGrindingUnitLabel.Text = "mb."
        Me.EdgeGrindingUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RivetNutUnitLabel
        '
        Me.RivetNutUnitLabel.AutoSize = True
        Me.RivetNutUnitLabel.Enabled = False
        Me.RivetNutUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RivetNutUnitLabel.Location = New System.Drawing.Point(312, 119)
        Me.RivetNutUnitLabel.Name = "lblusluga5a"
        Me.RivetNutUnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.RivetNutUnitLabel.TabIndex = 56
        Me.RivetNutUnitLabel.Text = "szt."
        Me.RivetNutUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HingeMillingUnitLabel
        '
        Me.HingeMillingUnitLabel.AutoSize = True
        Me.HingeMillingUnitLabel.Enabled = False
        Me.HingeMillingUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HingeMillingUnitLabel.Location = New System.Drawing.Point(312, 99)
        Me.HingeMillingUnitLabel.Name = "lblusluga4a"
        Me.HingeMillingUnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.HingeMillingUnitLabel.TabIndex = 52
        Me.HingeMillingUnitLabel.Text = "szt."
        Me.HingeMillingUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'ChamferWidthTextBox
        '
        Me.ChamferWidthTextBox.Enabled = False
        Me.ChamferWidthTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ChamferWidthTextBox.Location = New System.Drawing.Point(245, 196)
        Me.ChamferWidthTextBox.Name = "txtusluga9"
        Me.ChamferWidthTextBox.Size = New System.Drawing.Size(64, 19)
        Me.ChamferWidthTextBox.TabIndex = 73
        Me.ChamferWidthTextBox.Text = "0"
        Me.ChamferWidthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TemperingAreaTextBox
        '
        Me.TemperingAreaTextBox.Enabled = False
        Me.TemperingAreaTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TemperingAreaTextBox.Location = New System.Drawing.Point(245, 176)
        Me.TemperingAreaTextBox.Name = "txtusluga8"
        Me.TemperingAreaTextBox.Size = New System.Drawing.Size(64, 19)
        Me.TemperingAreaTextBox.TabIndex = 68
        Me.TemperingAreaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProtectiveFilmAreaTextBox
        '
        Me.ProtectiveFilmAreaTextBox.Enabled = False
        Me.ProtectiveFilmAreaTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ProtectiveFilmAreaTextBox.Location = New System.Drawing.Point(245, 156)
        Me.ProtectiveFilmAreaTextBox.Name = "txtusluga7"
        Me.ProtectiveFilmAreaTextBox.Size = New System.Drawing.Size(64, 19)
        Me.ProtectiveFilmAreaTextBox.TabIndex = 63
        Me.ProtectiveFilmAreaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EdgeGrindingLengthTextBox
        '
        Me.EdgeGrindingLengthTextBox.Enabled = False
        Me.EdgeGrindingLengthTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.EdgeGrindingLengthTextBox.Location = New System.Drawing.Point(245, 136)
        Me.EdgeGrindingLengthTextBox.Name = "txtusluga6"
        Me.EdgeGrindingLengthTextBox.Size = New System.Drawing.Size(64, 19)
        Me.EdgeGrindingLengthTextBox.TabIndex = 59
        Me.EdgeGrindingLengthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'ProfileHoleCountTextBox
        '
        Me.ProfileHoleCountTextBox.Enabled = False
        Me.ProfileHoleCountTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ProfileHoleCountTextBox.Location = New System.Drawing.Point(245, 76)
        Me.ProfileHoleCountTextBox.Name = "txtusluga3"
        Me.ProfileHoleCountTextBox.Size = New System.Drawing.Size(64, 19)
        Me.ProfileHoleCountTextBox.TabIndex = 47
        Me.ProfileHoleCountTextBox.Text = "0"
        Me.ProfileHoleCountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'ChamferCheckBox
        '
        Me.ChamferCheckBox.AutoSize = True
        Me.ChamferCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ChamferCheckBox.Location = New System.Drawing.Point(25, 196)
        Me.ChamferCheckBox.Name = "chkusluga9"
        Me.ChamferCheckBox.Size = New System.Drawing.Size(115, 16)
        Me.ChamferCheckBox.TabIndex = 72
        Me.ChamferCheckBox.Text = "Fazowanie do 25mm"
        Me.ChamferCheckBox.UseVisualStyleBackColor = True
        '
        'TemperingCheckBox
        '
        Me.TemperingCheckBox.AutoSize = True
        Me.TemperingCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.TemperingCheckBox.Location = New System.Drawing.Point(25, 176)
        Me.TemperingCheckBox.Name = "chkusluga8"
        Me.TemperingCheckBox.Size = New System.Drawing.Size(99, 16)
        Me.TemperingCheckBox.TabIndex = 67
        Me.TemperingCheckBox.Text = "Hartowanie szkła"
        Me.TemperingCheckBox.UseVisualStyleBackColor = True
        '
        'ProtectiveFilmCheckBox
        '
        Me.ProtectiveFilmCheckBox.AutoSize = True
        Me.ProtectiveFilmCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ProtectiveFilmCheckBox.Location = New System.Drawing.Point(25, 156)
        Me.ProtectiveFilmCheckBox.Name = "chkusluga7"
        Me.ProtectiveFilmCheckBox.Size = New System.Drawing.Size(207, 16)
        Me.ProtectiveFilmCheckBox.TabIndex = 62
        Me.ProtectiveFilmCheckBox.Text = "Podklejanie folią zabezpieczającą mleczną"
        Me.ProtectiveFilmCheckBox.UseVisualStyleBackColor = True
        '
        'EdgeGrindingCheckBox
        '
        Me.EdgeGrindingCheckBox.AutoSize = True
        Me.EdgeGrindingCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.EdgeGrindingCheckBox.Location = New System.Drawing.Point(25, 136)
        Me.EdgeGrindingCheckBox.Name = "chkusluga6"
        Me.EdgeGrindingCheckBox.Size = New System.Drawing.Size(140, 16)
        Me.EdgeGrindingCheckBox.TabIndex = 58
        Me.EdgeGrindingCheckBox.Text = "Szlifowanie krawędzi szkła"
        Me.EdgeGrindingCheckBox.UseVisualStyleBackColor = True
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
        'HingeMillingCheckBox
        '
        Me.HingeMillingCheckBox.AutoSize = True
        Me.HingeMillingCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HingeMillingCheckBox.Location = New System.Drawing.Point(25, 96)
        Me.HingeMillingCheckBox.Name = "chkusluga4"
        Me.HingeMillingCheckBox.Size = New System.Drawing.Size(161, 16)
        Me.HingeMillingCheckBox.TabIndex = 50
        Me.HingeMillingCheckBox.Text = "Frezowanie ramki pod zawiasy"
        Me.HingeMillingCheckBox.UseVisualStyleBackColor = True
        '
        'ProfileHoleCheckBox
        '
        Me.ProfileHoleCheckBox.AutoSize = True
        Me.ProfileHoleCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ProfileHoleCheckBox.Location = New System.Drawing.Point(25, 76)
        Me.ProfileHoleCheckBox.Name = "chkusluga3"
        Me.ProfileHoleCheckBox.Size = New System.Drawing.Size(147, 16)
        Me.ProfileHoleCheckBox.TabIndex = 46
        Me.ProfileHoleCheckBox.Text = "Wiercenie otworu w profilu"
        Me.ProfileHoleCheckBox.UseVisualStyleBackColor = True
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
        'SmallGlassHoleCheckBox
        '
        Me.SmallGlassHoleCheckBox.AutoSize = True
        Me.SmallGlassHoleCheckBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SmallGlassHoleCheckBox.Location = New System.Drawing.Point(25, 36)
        Me.SmallGlassHoleCheckBox.Name = "chkusluga1"
        Me.SmallGlassHoleCheckBox.Size = New System.Drawing.Size(194, 16)
        Me.SmallGlassHoleCheckBox.TabIndex = 38
        Me.SmallGlassHoleCheckBox.Text = "Wiercenie otworu do Ø20 mm w szkle"
        Me.SmallGlassHoleCheckBox.UseVisualStyleBackColor = True
        '
        'GlassGroupBox
        '
        Me.GlassGroupBox.Controls.Add(Me.GlassQuantityUnitLabel)
        Me.GlassGroupBox.Controls.Add(Me.Label9)
        Me.GlassGroupBox.Controls.Add(Me.Label10)
        Me.GlassGroupBox.Controls.Add(Me.GlassQuantityTextBox)
        Me.GlassGroupBox.Controls.Add(Me.GlassWidthTextBox)
        Me.GlassGroupBox.Controls.Add(Me.txtszklo1)
        Me.GlassGroupBox.Controls.Add(Me.GlassComboBox)
        Me.GlassGroupBox.Controls.Add(Me.Label11)
        Me.GlassGroupBox.Controls.Add(Me.GlassWidthCaptionLabel)
        Me.GlassGroupBox.Controls.Add(Me.GlassHeightCaptionLabel)
        Me.GlassGroupBox.Controls.Add(Me.Label14)
        Me.GlassGroupBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GlassGroupBox.Location = New System.Drawing.Point(13, 219)
        Me.GlassGroupBox.Name = "GroupBox5"
        Me.GlassGroupBox.Size = New System.Drawing.Size(413, 102)
        Me.GlassGroupBox.TabIndex = 111
        Me.GlassGroupBox.TabStop = False
        '
        'GlassQuantityUnitLabel
        '
        Me.GlassQuantityUnitLabel.AutoSize = True
        Me.GlassQuantityUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GlassQuantityUnitLabel.Location = New System.Drawing.Point(309, 78)
        Me.GlassQuantityUnitLabel.Name = "Label8"
        Me.GlassQuantityUnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.GlassQuantityUnitLabel.TabIndex = 32
        Me.GlassQuantityUnitLabel.Text = "szt."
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
        'GlassQuantityTextBox
        '
        Me.GlassQuantityTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GlassQuantityTextBox.Location = New System.Drawing.Point(170, 73)
        Me.GlassQuantityTextBox.Name = "txtszklo3"
        Me.GlassQuantityTextBox.Size = New System.Drawing.Size(135, 20)
        Me.GlassQuantityTextBox.TabIndex = 31
        Me.GlassQuantityTextBox.Text = "1"
        Me.GlassQuantityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GlassWidthTextBox
        '
        Me.GlassWidthTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GlassWidthTextBox.Location = New System.Drawing.Point(170, 53)
        Me.GlassWidthTextBox.Name = "txtszklo2"
        Me.GlassWidthTextBox.Size = New System.Drawing.Size(135, 20)
        Me.GlassWidthTextBox.TabIndex = 28
        Me.GlassWidthTextBox.Text = "70"
        Me.GlassWidthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'GlassComboBox
        '
        Me.GlassComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GlassComboBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GlassComboBox.FormattingEnabled = True
        Me.GlassComboBox.Items.AddRange(New Object() {"[2 mm] Float antyrefleksyjny", "[4 mm] Antisol brązowy", "[4 mm] Antisol ciemny grafit ", "[4 mm] Antisol grafitowy", "[4 mm] Float - szkło bezbarwne", "[4 mm] Lacobel 9003,0337,1013,9006,9007, 5001", "[4 mm] Lacobel: 8017,7013,2230,5002", "[4 mm] Lacobel: 9005,7035,9010,4006,7016,1015,1236,2232", "[4 mm] Lakomat biały/szary", "[4 mm] Lustro brązowe", "[4 mm] Lustro brązowe - matelac", "[4 mm] Lustro grafitowe", "[4 mm] Lustro grafitowe - matelac", "[4 mm] Lustro Optiwhtie", "[4 mm] Lustro srebrne", "[4 mm] Lustro srebrne - matelac", "[4 mm] OptiWhite - szkło bezbarwne", "[4 mm] Satinato", "[4 mm] Szkło Matelac - wszystkie", "[5 mm] Antisol grafitowy", "[5 mm] Float - szkło bezbarwne", "[5 mm] OptiWhite - szkło bezbarwne", "[6 mm] Antisol brązowy", "[6 mm] Antisol ciemny grafit ", "[6 mm] Antisol grafitowy", "[6 mm] Float - szkło bezbarwne", "[6 mm] OptiWhite - szkło bezbarwne", "[6 mm] Satinato", "[8 mm] Antisol brązowy", "[8 mm] Antisol ciemny grafit ", "[8 mm] Antisol grafitowy", "[8 mm] Float - szkło bezbarwne", "[8 mm] OptiWhite - szkło bezbarwne", "[8 mm] Satinato", "[10 mm] Antisol brązowy", "[10 mm] Antisol ciemny grafit ", "[10 mm] Antisol grafitowy", "[10 mm] Float - szkło bezbarwne", "[12 mm] Float - szkło bezbarwne", "szkło laminowane 22.1", "szkło laminowane 22.1 mat", "szkło laminowane 44.1", "Szkło malowane CI 3M15 PUDROWY RÓŻ 4,0", "Szkło malowane CI 7042 GOŁĘBI 4,0", "Szkło malowane CI 5S24 BŁĘKITNY 4,0", "Szkło malowane CI 9S03 POLARNY 4,0", "Szkło malowane CI 7046 PLATYNOWY 4,0", "Szkło malowane CI 7S32 TOFFI 4,0", "Szkło malowane CI 8S19 KAWOWY 4,0", "Szkło malowane CI 7M21 BAZALTOWY 4,0", "Szkło malowane CI 6M04 SZMARAGDOWY 4,0", "Szkło malowane CI 7M30 ORZECHOWY 4,0", "Szkło malowane CI 9M03 SOFT BIAŁY 4,0", "Szkło malowane CI 9005 SOFT CZARNY 4,0", "Szkło malowane CI 7M30 SOFT ORZECHOWY 4,0", "Szkło malowane CI 7M30 ARENA ORZECHOWY 4,0", "Szkło malowane CI 7M30 ESTO ORZECHOWY 4,0", "Szkło malowane CI 7M30 TELA ORZECHOWY 4,0", "Szkło malowane CI 7M30 GLOS ORZECHOWY 4,0", "Szkło malowane CI  8M17KASZTANOWY 4,0", "Szkło malowane CI 1013 PERŁOWY 4,0", "Szkło malowane CI 1015 WANILIOWY 4,0", "Szkło malowane CI 1M04 MIODOWY 4,0", "Szkło malowane CI 1M13 BANANOWY 4,0", "Szkło malowane CI 1M19 CAPPUCINO 4,0", "Szkło malowane CI 1M20 PISTACJOWY 4,0", "Szkło malowane CI 3004 CZEREŚNIOWY 4,0", "Szkło malowane CI 4M01 LILIOWY 4,0", "Szkło malowane CI 4M07 ŚLIWKOWY 4,0", "Szkło malowane CI 5M23 MODRY 4,0", "Szkło malowane CI 5M24 NIEZAPOMINAJKA 4,0", "Szkło malowane CI 7012 GRAFITOWY 4,0", "Szkło malowane CI 7M44 SZAMPAŃSKI 4,0", "Szkło malowane CI 8017 CZEKOLADOWY 4,0", "Szkło malowane CI 8022 HEBAN 4,0", "Szkło malowane CI JAGODOWY 4,0"})
        Me.GlassComboBox.Location = New System.Drawing.Point(86, 10)
        Me.GlassComboBox.Name = "Comboszklo"
        Me.GlassComboBox.Size = New System.Drawing.Size(246, 19)
        Me.GlassComboBox.TabIndex = 23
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
        'GlassWidthCaptionLabel
        '
        Me.GlassWidthCaptionLabel.AutoSize = True
        Me.GlassWidthCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GlassWidthCaptionLabel.Location = New System.Drawing.Point(85, 58)
        Me.GlassWidthCaptionLabel.Name = "Label12"
        Me.GlassWidthCaptionLabel.Size = New System.Drawing.Size(51, 12)
        Me.GlassWidthCaptionLabel.TabIndex = 27
        Me.GlassWidthCaptionLabel.Text = "Szerokość"
        '
        'GlassHeightCaptionLabel
        '
        Me.GlassHeightCaptionLabel.AutoSize = True
        Me.GlassHeightCaptionLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GlassHeightCaptionLabel.Location = New System.Drawing.Point(85, 38)
        Me.GlassHeightCaptionLabel.Name = "Label13"
        Me.GlassHeightCaptionLabel.Size = New System.Drawing.Size(52, 12)
        Me.GlassHeightCaptionLabel.TabIndex = 24
        Me.GlassHeightCaptionLabel.Text = "Wysokość"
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
        'BarsGroupBox
        '
        Me.BarsGroupBox.Controls.Add(Me.BarComboBox)
        Me.BarsGroupBox.Controls.Add(Me.HorizontalBarUnitLabel)
        Me.BarsGroupBox.Controls.Add(Me.HorizontalBarCountTextBox)
        Me.BarsGroupBox.Controls.Add(Me.Label21)
        Me.BarsGroupBox.Controls.Add(Me.VerticalBarUnitLabel)
        Me.BarsGroupBox.Controls.Add(Me.VerticalBarCountTextBox)
        Me.BarsGroupBox.Controls.Add(Me.Label22)
        Me.BarsGroupBox.Controls.Add(Me.Label25)
        Me.BarsGroupBox.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.BarsGroupBox.Location = New System.Drawing.Point(13, 315)
        Me.BarsGroupBox.Name = "GroupBox4"
        Me.BarsGroupBox.Size = New System.Drawing.Size(413, 79)
        Me.BarsGroupBox.TabIndex = 112
        Me.BarsGroupBox.TabStop = False
        '
        'BarComboBox
        '
        Me.BarComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BarComboBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.BarComboBox.FormattingEnabled = True
        Me.BarComboBox.Location = New System.Drawing.Point(86, 10)
        Me.BarComboBox.Name = "combozawias1"
        Me.BarComboBox.Size = New System.Drawing.Size(246, 19)
        Me.BarComboBox.TabIndex = 33
        '
        'HorizontalBarUnitLabel
        '
        Me.HorizontalBarUnitLabel.AutoSize = True
        Me.HorizontalBarUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HorizontalBarUnitLabel.Location = New System.Drawing.Point(309, 55)
        Me.HorizontalBarUnitLabel.Name = "Label15"
        Me.HorizontalBarUnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.HorizontalBarUnitLabel.TabIndex = 40
        Me.HorizontalBarUnitLabel.Text = "szt."
        '
        'HorizontalBarCountTextBox
        '
        Me.HorizontalBarCountTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HorizontalBarCountTextBox.Location = New System.Drawing.Point(170, 52)
        Me.HorizontalBarCountTextBox.Name = "txtszpros2"
        Me.HorizontalBarCountTextBox.Size = New System.Drawing.Size(135, 19)
        Me.HorizontalBarCountTextBox.TabIndex = 39
        Me.HorizontalBarCountTextBox.Text = "1"
        Me.HorizontalBarCountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'VerticalBarUnitLabel
        '
        Me.VerticalBarUnitLabel.AutoSize = True
        Me.VerticalBarUnitLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.VerticalBarUnitLabel.Location = New System.Drawing.Point(309, 36)
        Me.VerticalBarUnitLabel.Name = "Label19"
        Me.VerticalBarUnitLabel.Size = New System.Drawing.Size(19, 12)
        Me.VerticalBarUnitLabel.TabIndex = 37
        Me.VerticalBarUnitLabel.Text = "szt."
        '
        'VerticalBarCountTextBox
        '
        Me.VerticalBarCountTextBox.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.VerticalBarCountTextBox.Location = New System.Drawing.Point(170, 33)
        Me.VerticalBarCountTextBox.Name = "txtszpros1"
        Me.VerticalBarCountTextBox.Size = New System.Drawing.Size(135, 19)
        Me.VerticalBarCountTextBox.TabIndex = 36
        Me.VerticalBarCountTextBox.Text = "1"
        Me.VerticalBarCountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.LogoPictureBox.Image = Global.My.Resources.Resources.CalculatorLogo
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
        'CompanyNameLabel
        '
        Me.CompanyNameLabel.AutoSize = True
        Me.CompanyNameLabel.BackColor = System.Drawing.Color.White
        Me.CompanyNameLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CompanyNameLabel.ForeColor = System.Drawing.Color.DimGray
        Me.CompanyNameLabel.Location = New System.Drawing.Point(556, 11)
        Me.CompanyNameLabel.Name = "Label29"
        Me.CompanyNameLabel.Size = New System.Drawing.Size(108, 13)
        Me.CompanyNameLabel.TabIndex = 138
        Me.CompanyNameLabel.Text = "FIRMA Spółka z o.o."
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
        Me.Controls.Add(Me.CompanyNameLabel)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.QuoteTypeGroupBox)
        Me.Controls.Add(Me.BackToMenuButton)
        Me.Controls.Add(Me.PrintQuoteButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GlassGroupBox)
        Me.Controls.Add(Me.BarsGroupBox)
        Me.Controls.Add(Me.ServicesGroupBox)
        Me.Controls.Add(Me.TotalsGroupBox)
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("く"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(880, 620)
        Me.MinimumSize = New System.Drawing.Size(880, 620)
        Me.Name = "F_01KALKULACJA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "tekst"
        Me.TotalsGroupBox.ResumeLayout(False)
        Me.TotalsGroupBox.PerformLayout()
        Me.QuoteTypeGroupBox.ResumeLayout(False)
        Me.QuoteTypeGroupBox.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ServicesGroupBox.ResumeLayout(False)
        Me.ServicesGroupBox.PerformLayout()
        Me.GlassGroupBox.ResumeLayout(False)
        Me.GlassGroupBox.PerformLayout()
        Me.BarsGroupBox.ResumeLayout(False)
        Me.BarsGroupBox.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
