Partial Class CodFisc_form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Label_Dalvotec As System.Windows.Forms.Label
	Friend WithEvents ListComuni As System.Windows.Forms.ListBox
	Friend WithEvents txtCodiceFiscale As System.Windows.Forms.TextBox
	Friend WithEvents txtCognome As System.Windows.Forms.TextBox
	Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents Text_Luogo As System.Windows.Forms.TextBox
	Friend WithEvents Label_Year As System.Windows.Forms.Label
    Friend WithEvents Text_Provincia As System.Windows.Forms.TextBox
	Friend WithEvents Text_data_nascita_giorno As System.Windows.Forms.TextBox
	Friend WithEvents Text_data_nascita_mese As System.Windows.Forms.TextBox
	Friend WithEvents Text_data_nascita_anno As System.Windows.Forms.TextBox
	Friend WithEvents Text_Codice As System.Windows.Forms.TextBox
	Friend WithEvents TextSesso As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CodFisc_form))
        Me.Label_Dalvotec = New System.Windows.Forms.Label
        Me.ListComuni = New System.Windows.Forms.ListBox
        Me.txtCodiceFiscale = New System.Windows.Forms.TextBox
        Me.txtCognome = New System.Windows.Forms.TextBox
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.Text_Luogo = New System.Windows.Forms.TextBox
        Me.Label_Year = New System.Windows.Forms.Label
        Me.Text_Provincia = New System.Windows.Forms.TextBox
        Me.Text_data_nascita_giorno = New System.Windows.Forms.TextBox
        Me.Text_data_nascita_mese = New System.Windows.Forms.TextBox
        Me.Text_data_nascita_anno = New System.Windows.Forms.TextBox
        Me.Text_Codice = New System.Windows.Forms.TextBox
        Me.TextSesso = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label_Dalvotec
        '
        Me.Label_Dalvotec.AutoSize = True
        Me.Label_Dalvotec.BackColor = System.Drawing.Color.Transparent
        Me.Label_Dalvotec.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dalvotec.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Dalvotec.Location = New System.Drawing.Point(248, 58)
        Me.Label_Dalvotec.Name = "Label_Dalvotec"
        Me.Label_Dalvotec.Size = New System.Drawing.Size(80, 16)
        Me.Label_Dalvotec.TabIndex = 2
        Me.Label_Dalvotec.Text = "Solrilia.it"
        Me.Label_Dalvotec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListComuni
        '
        Me.ListComuni.Location = New System.Drawing.Point(75, 11)
        Me.ListComuni.Name = "ListComuni"
        Me.ListComuni.Size = New System.Drawing.Size(264, 147)
        Me.ListComuni.Sorted = True
        Me.ListComuni.TabIndex = 5
        Me.ListComuni.Visible = False
        '
        'txtCodiceFiscale
        '
        Me.txtCodiceFiscale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCodiceFiscale.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodiceFiscale.ForeColor = System.Drawing.Color.Navy
        Me.txtCodiceFiscale.Location = New System.Drawing.Point(81, 93)
        Me.txtCodiceFiscale.MaxLength = 100
        Me.txtCodiceFiscale.Name = "txtCodiceFiscale"
        Me.txtCodiceFiscale.Size = New System.Drawing.Size(258, 18)
        Me.txtCodiceFiscale.TabIndex = 0
        Me.txtCodiceFiscale.TabStop = False
        '
        'txtCognome
        '
        Me.txtCognome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCognome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognome.Location = New System.Drawing.Point(81, 124)
        Me.txtCognome.MaxLength = 100
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.Size = New System.Drawing.Size(258, 14)
        Me.txtCognome.TabIndex = 1
        '
        'txtNome
        '
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.Location = New System.Drawing.Point(82, 144)
        Me.txtNome.MaxLength = 100
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(174, 14)
        Me.txtNome.TabIndex = 2
        '
        'Text_Luogo
        '
        Me.Text_Luogo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_Luogo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Luogo.Location = New System.Drawing.Point(81, 164)
        Me.Text_Luogo.MaxLength = 100
        Me.Text_Luogo.Name = "Text_Luogo"
        Me.Text_Luogo.Size = New System.Drawing.Size(258, 14)
        Me.Text_Luogo.TabIndex = 4
        '
        'Label_Year
        '
        Me.Label_Year.AutoSize = True
        Me.Label_Year.BackColor = System.Drawing.Color.Transparent
        Me.Label_Year.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Year.ForeColor = System.Drawing.Color.Green
        Me.Label_Year.Location = New System.Drawing.Point(6, 196)
        Me.Label_Year.Name = "Label_Year"
        Me.Label_Year.Size = New System.Drawing.Size(39, 14)
        Me.Label_Year.TabIndex = 8
        Me.Label_Year.Text = "2005"
        '
        'Text_Provincia
        '
        Me.Text_Provincia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_Provincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Provincia.Location = New System.Drawing.Point(81, 180)
        Me.Text_Provincia.MaxLength = 5
        Me.Text_Provincia.Name = "Text_Provincia"
        Me.Text_Provincia.Size = New System.Drawing.Size(16, 14)
        Me.Text_Provincia.TabIndex = 6
        Me.Text_Provincia.TabStop = False
        Me.Text_Provincia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_data_nascita_giorno
        '
        Me.Text_data_nascita_giorno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_data_nascita_giorno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_data_nascita_giorno.Location = New System.Drawing.Point(244, 180)
        Me.Text_data_nascita_giorno.MaxLength = 2
        Me.Text_data_nascita_giorno.Name = "Text_data_nascita_giorno"
        Me.Text_data_nascita_giorno.Size = New System.Drawing.Size(16, 14)
        Me.Text_data_nascita_giorno.TabIndex = 8
        '
        'Text_data_nascita_mese
        '
        Me.Text_data_nascita_mese.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_data_nascita_mese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_data_nascita_mese.Location = New System.Drawing.Point(273, 180)
        Me.Text_data_nascita_mese.MaxLength = 2
        Me.Text_data_nascita_mese.Name = "Text_data_nascita_mese"
        Me.Text_data_nascita_mese.Size = New System.Drawing.Size(16, 14)
        Me.Text_data_nascita_mese.TabIndex = 9
        '
        'Text_data_nascita_anno
        '
        Me.Text_data_nascita_anno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_data_nascita_anno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_data_nascita_anno.Location = New System.Drawing.Point(299, 180)
        Me.Text_data_nascita_anno.MaxLength = 4
        Me.Text_data_nascita_anno.Name = "Text_data_nascita_anno"
        Me.Text_data_nascita_anno.Size = New System.Drawing.Size(37, 14)
        Me.Text_data_nascita_anno.TabIndex = 10
        '
        'Text_Codice
        '
        Me.Text_Codice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_Codice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Codice.Location = New System.Drawing.Point(100, 180)
        Me.Text_Codice.MaxLength = 10
        Me.Text_Codice.Name = "Text_Codice"
        Me.Text_Codice.Size = New System.Drawing.Size(32, 14)
        Me.Text_Codice.TabIndex = 7
        Me.Text_Codice.TabStop = False
        Me.Text_Codice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextSesso
        '
        Me.TextSesso.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextSesso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSesso.Location = New System.Drawing.Point(300, 144)
        Me.TextSesso.MaxLength = 1
        Me.TextSesso.Name = "TextSesso"
        Me.TextSesso.Size = New System.Drawing.Size(16, 14)
        Me.TextSesso.TabIndex = 3
        Me.TextSesso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 700
        '
        'CodFisc_form
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(349, 217)
        Me.Controls.Add(Me.ListComuni)
        Me.Controls.Add(Me.TextSesso)
        Me.Controls.Add(Me.Text_Codice)
        Me.Controls.Add(Me.Text_data_nascita_anno)
        Me.Controls.Add(Me.Text_data_nascita_mese)
        Me.Controls.Add(Me.Text_data_nascita_giorno)
        Me.Controls.Add(Me.Text_Provincia)
        Me.Controls.Add(Me.Label_Year)
        Me.Controls.Add(Me.Text_Luogo)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.txtCodiceFiscale)
        Me.Controls.Add(Me.Label_Dalvotec)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CodFisc_form"
        Me.ShowInTaskbar = False
        Me.Text = "Codice fiscale (beta form)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
