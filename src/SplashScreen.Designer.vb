<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen))
        Me.LabelApplication = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonStart = New System.Windows.Forms.Button
        Me.ButtonLicEng = New System.Windows.Forms.Button
        Me.ButtonLicIta = New System.Windows.Forms.Button
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelCopyright = New System.Windows.Forms.Label
        Me.TextLicEng = New System.Windows.Forms.TextBox
        Me.TextLicIta = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'LabelApplication
        '
        Me.LabelApplication.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelApplication.BackColor = System.Drawing.Color.Transparent
        Me.LabelApplication.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelApplication.Location = New System.Drawing.Point(248, 158)
        Me.LabelApplication.Name = "LabelApplication"
        Me.LabelApplication.Size = New System.Drawing.Size(269, 39)
        Me.LabelApplication.TabIndex = 0
        Me.LabelApplication.Text = "LabelApplication"
        Me.LabelApplication.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(0, 206)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Questo programma viene distribuito ""com'è"" senza alcun tipo di garanzia secondo l" & _
            "a licenza GNU GPL"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(343, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "di Mario Rossi"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(20, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Via Esempio, 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(20, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "00000 Città (Italy)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(20, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Tel e Fax (+39) 000 0000000"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(20, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 14)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "info@azienda.example"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(20, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "www.azienda.example"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(190, 174)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Presenta:"
        '
        'ButtonStart
        '
        Me.ButtonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStart.Location = New System.Drawing.Point(167, 227)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(187, 47)
        Me.ButtonStart.TabIndex = 10
        Me.ButtonStart.Text = "START"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'ButtonLicEng
        '
        Me.ButtonLicEng.Location = New System.Drawing.Point(18, 227)
        Me.ButtonLicEng.Name = "ButtonLicEng"
        Me.ButtonLicEng.Size = New System.Drawing.Size(134, 22)
        Me.ButtonLicEng.TabIndex = 11
        Me.ButtonLicEng.Text = "Licenza GNU GPL"
        Me.ButtonLicEng.UseVisualStyleBackColor = True
        '
        'ButtonLicIta
        '
        Me.ButtonLicIta.Location = New System.Drawing.Point(369, 227)
        Me.ButtonLicIta.Name = "ButtonLicIta"
        Me.ButtonLicIta.Size = New System.Drawing.Size(134, 22)
        Me.ButtonLicIta.TabIndex = 12
        Me.ButtonLicIta.Text = "Traduzione di massima"
        Me.ButtonLicIta.UseVisualStyleBackColor = True
        '
        'LabelVersion
        '
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersion.Location = New System.Drawing.Point(360, 254)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(143, 14)
        Me.LabelVersion.TabIndex = 13
        Me.LabelVersion.Text = "Versione {0}.{1:00}.{2}.{3}"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelCopyright
        '
        Me.LabelCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCopyright.Location = New System.Drawing.Point(16, 254)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(137, 14)
        Me.LabelCopyright.TabIndex = 14
        Me.LabelCopyright.Text = "LabelCopyright"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextLicEng
        '
        Me.TextLicEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLicEng.Location = New System.Drawing.Point(0, 0)
        Me.TextLicEng.Multiline = True
        Me.TextLicEng.Name = "TextLicEng"
        Me.TextLicEng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextLicEng.Size = New System.Drawing.Size(520, 197)
        Me.TextLicEng.TabIndex = 15
        Me.TextLicEng.Text = resources.GetString("TextLicEng.Text")
        '
        'TextLicIta
        '
        Me.TextLicIta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLicIta.Location = New System.Drawing.Point(0, 0)
        Me.TextLicIta.Multiline = True
        Me.TextLicIta.Name = "TextLicIta"
        Me.TextLicIta.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextLicIta.Size = New System.Drawing.Size(520, 197)
        Me.TextLicIta.TabIndex = 16
        Me.TextLicIta.Text = resources.GetString("TextLicIta.Text")
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(520, 277)
        Me.Controls.Add(Me.TextLicIta)
        Me.Controls.Add(Me.TextLicEng)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.ButtonLicIta)
        Me.Controls.Add(Me.ButtonLicEng)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelApplication)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelApplication As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents ButtonLicEng As System.Windows.Forms.Button
    Friend WithEvents ButtonLicIta As System.Windows.Forms.Button
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents TextLicEng As System.Windows.Forms.TextBox
    Friend WithEvents TextLicIta As System.Windows.Forms.TextBox

End Class
