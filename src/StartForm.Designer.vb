<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartForm))
        Me.CalculationButton = New System.Windows.Forms.Button
        Me.WebsiteButton = New System.Windows.Forms.Button
        Me.LicenseButton = New System.Windows.Forms.Button
        Me.ExitButton = New System.Windows.Forms.Button
        Me.EmailButton = New System.Windows.Forms.Button
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CalculationButton
        '
        Me.CalculationButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CalculationButton.Location = New System.Drawing.Point(12, 225)
        Me.CalculationButton.Name = "Button1"
        Me.CalculationButton.Size = New System.Drawing.Size(75, 23)
        Me.CalculationButton.TabIndex = 0
        Me.CalculationButton.Text = "Kalkulacja"
        Me.CalculationButton.UseVisualStyleBackColor = True
        '
        'WebsiteButton
        '
        Me.WebsiteButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WebsiteButton.Location = New System.Drawing.Point(94, 225)
        Me.WebsiteButton.Name = "Button3"
        Me.WebsiteButton.Size = New System.Drawing.Size(75, 23)
        Me.WebsiteButton.TabIndex = 2
        Me.WebsiteButton.Text = "www"
        Me.WebsiteButton.UseVisualStyleBackColor = True
        '
        'LicenseButton
        '
        Me.LicenseButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LicenseButton.Location = New System.Drawing.Point(258, 225)
        Me.LicenseButton.Name = "Button4"
        Me.LicenseButton.Size = New System.Drawing.Size(75, 23)
        Me.LicenseButton.TabIndex = 3
        Me.LicenseButton.Text = "Licencja"
        Me.LicenseButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(343, 225)
        Me.ExitButton.Name = "Button5"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Zakończ"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'EmailButton
        '
        Me.EmailButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EmailButton.Location = New System.Drawing.Point(176, 225)
        Me.EmailButton.Name = "Button6"
        Me.EmailButton.Size = New System.Drawing.Size(75, 23)
        Me.EmailButton.TabIndex = 6
        Me.EmailButton.Text = "e-mail"
        Me.EmailButton.UseVisualStyleBackColor = True
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackgroundImage = My.Resources.StartLogo
        Me.LogoPictureBox.Location = New System.Drawing.Point(83, 12)
        Me.LogoPictureBox.Name = "PictureBox1"
        Me.LogoPictureBox.Size = New System.Drawing.Size(273, 195)
        Me.LogoPictureBox.TabIndex = 5
        Me.LogoPictureBox.TabStop = False
        '
        'StartForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(430, 258)
        Me.ControlBox = False
        Me.Controls.Add(Me.EmailButton)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.LicenseButton)
        Me.Controls.Add(Me.WebsiteButton)
        Me.Controls.Add(Me.CalculationButton)
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("に"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(450, 300)
        Me.MinimumSize = New System.Drawing.Size(450, 300)
        Me.Name = "F_00START"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nordmar Spółka z o.o.          v. 2.1908.01"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CalculationButton As System.Windows.Forms.Button
    Friend WithEvents WebsiteButton As System.Windows.Forms.Button
    Friend WithEvents LicenseButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents EmailButton As System.Windows.Forms.Button
End Class
