Partial Class frmDocument
		Inherits System.Windows.Forms.Form

		'Form overrides dispose to clean up the component list.
		Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing Then
				If Not (components Is Nothing) Then
					components.Dispose()
				End If
			End If
			MyBase.Dispose(disposing)
		End Sub

		'Required by the Windows Form Designer
		Private components As System.ComponentModel.IContainer

		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.  
		'Do not modify it using the code editor.
		Friend WithEvents trvBaum As System.Windows.Forms.TreeView
		Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
		Public WithEvents lblAnrede As System.Windows.Forms.Label
		Public WithEvents txtTyp As System.Windows.Forms.TextBox
		Public WithEvents txtInternet As System.Windows.Forms.TextBox
		Public WithEvents Label1 As System.Windows.Forms.Label
		Public WithEvents txtMobiltelefon As System.Windows.Forms.TextBox
		Public WithEvents txtFax As System.Windows.Forms.TextBox
		Public WithEvents txtOrt As System.Windows.Forms.TextBox
		Public WithEvents Label2 As System.Windows.Forms.Label
		Public WithEvents txtFunktion As System.Windows.Forms.TextBox
		Public WithEvents txtVorname As System.Windows.Forms.TextBox
		Public WithEvents txtKennzeichen As System.Windows.Forms.TextBox
		Public WithEvents txtTitel As System.Windows.Forms.TextBox
		Public WithEvents Label3 As System.Windows.Forms.Label
		Public WithEvents txtEMail As System.Windows.Forms.TextBox
		Public WithEvents txtTelefon2 As System.Windows.Forms.TextBox
		Public WithEvents txtLand As System.Windows.Forms.TextBox
		Public WithEvents Label4 As System.Windows.Forms.Label
		Public WithEvents txtTelefon As System.Windows.Forms.TextBox
		Public WithEvents txtPLZ As System.Windows.Forms.TextBox
		Public WithEvents Label5 As System.Windows.Forms.Label
		Public WithEvents txtStrasse As System.Windows.Forms.TextBox
		Public WithEvents txtName3 As System.Windows.Forms.TextBox
		Public WithEvents txtAbteilung As System.Windows.Forms.TextBox
		Public WithEvents txtName2 As System.Windows.Forms.TextBox
		Public WithEvents Label6 As System.Windows.Forms.Label
		Public WithEvents txtName As System.Windows.Forms.TextBox
		Public WithEvents txtAnrede As System.Windows.Forms.TextBox
		Public WithEvents Label23 As System.Windows.Forms.Label
		Public WithEvents Label8 As System.Windows.Forms.Label
		Public WithEvents Label22 As System.Windows.Forms.Label
		Public WithEvents Label20 As System.Windows.Forms.Label
		Public WithEvents Label7 As System.Windows.Forms.Label
		Public WithEvents Label9 As System.Windows.Forms.Label
		Public WithEvents Label19 As System.Windows.Forms.Label
		Public WithEvents Label16 As System.Windows.Forms.Label
		Public WithEvents Label14 As System.Windows.Forms.Label
		Public WithEvents Label13 As System.Windows.Forms.Label
		Public WithEvents Label10 As System.Windows.Forms.Label
		Public WithEvents Label12 As System.Windows.Forms.Label
		Public WithEvents Label11 As System.Windows.Forms.Label

		<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container
			Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDocument))
			Me.trvBaum = New System.Windows.Forms.TreeView
			Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
			Me.txtTyp = New System.Windows.Forms.TextBox
			Me.txtInternet = New System.Windows.Forms.TextBox
			Me.txtMobiltelefon = New System.Windows.Forms.TextBox
			Me.txtFax = New System.Windows.Forms.TextBox
			Me.txtOrt = New System.Windows.Forms.TextBox
			Me.txtFunktion = New System.Windows.Forms.TextBox
			Me.txtVorname = New System.Windows.Forms.TextBox
			Me.txtKennzeichen = New System.Windows.Forms.TextBox
			Me.txtTitel = New System.Windows.Forms.TextBox
			Me.txtEMail = New System.Windows.Forms.TextBox
			Me.txtTelefon2 = New System.Windows.Forms.TextBox
			Me.txtLand = New System.Windows.Forms.TextBox
			Me.txtTelefon = New System.Windows.Forms.TextBox
			Me.txtPLZ = New System.Windows.Forms.TextBox
			Me.txtStrasse = New System.Windows.Forms.TextBox
			Me.txtName3 = New System.Windows.Forms.TextBox
			Me.txtAbteilung = New System.Windows.Forms.TextBox
			Me.txtName2 = New System.Windows.Forms.TextBox
			Me.txtName = New System.Windows.Forms.TextBox
			Me.txtAnrede = New System.Windows.Forms.TextBox
			Me.Label23 = New System.Windows.Forms.Label
			Me.Label22 = New System.Windows.Forms.Label
			Me.Label20 = New System.Windows.Forms.Label
			Me.Label19 = New System.Windows.Forms.Label
			Me.Label16 = New System.Windows.Forms.Label
			Me.Label14 = New System.Windows.Forms.Label
			Me.Label13 = New System.Windows.Forms.Label
			Me.Label12 = New System.Windows.Forms.Label
			Me.Label11 = New System.Windows.Forms.Label
			Me.Label10 = New System.Windows.Forms.Label
			Me.Label9 = New System.Windows.Forms.Label
			Me.Label8 = New System.Windows.Forms.Label
			Me.Label6 = New System.Windows.Forms.Label
			Me.Label5 = New System.Windows.Forms.Label
			Me.Label4 = New System.Windows.Forms.Label
			Me.Label3 = New System.Windows.Forms.Label
			Me.Label2 = New System.Windows.Forms.Label
			Me.Label1 = New System.Windows.Forms.Label
			Me.lblAnrede = New System.Windows.Forms.Label
			Me.Label7 = New System.Windows.Forms.Label
			Me.SuspendLayout()
			'
			'trvBaum
			'
			Me.trvBaum.ImageList = Me.ImageList1
			Me.trvBaum.Location = New System.Drawing.Point(8, 8)
			Me.trvBaum.Name = "trvBaum"
			Me.trvBaum.Size = New System.Drawing.Size(264, 344)
			Me.trvBaum.TabIndex = 0
			'
			'ImageList1
			'
			Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
			Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
			Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
			Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
			'
			'txtTyp
			'
			Me.txtTyp.AcceptsReturn = True
			Me.txtTyp.AutoSize = False
			Me.txtTyp.BackColor = System.Drawing.SystemColors.Window
			Me.txtTyp.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtTyp.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtTyp.Location = New System.Drawing.Point(360, 24)
			Me.txtTyp.MaxLength = 0
			Me.txtTyp.Name = "txtTyp"
			Me.txtTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtTyp.Size = New System.Drawing.Size(134, 19)
			Me.txtTyp.TabIndex = 79
			Me.txtTyp.Text = ""
			'
			'txtInternet
			'
			Me.txtInternet.AcceptsReturn = True
			Me.txtInternet.AutoSize = False
			Me.txtInternet.BackColor = System.Drawing.SystemColors.Window
			Me.txtInternet.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtInternet.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtInternet.Location = New System.Drawing.Point(568, 288)
			Me.txtInternet.MaxLength = 0
			Me.txtInternet.Name = "txtInternet"
			Me.txtInternet.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtInternet.Size = New System.Drawing.Size(134, 19)
			Me.txtInternet.TabIndex = 77
			Me.txtInternet.Text = ""
			'
			'txtMobiltelefon
			'
			Me.txtMobiltelefon.AcceptsReturn = True
			Me.txtMobiltelefon.AutoSize = False
			Me.txtMobiltelefon.BackColor = System.Drawing.SystemColors.Window
			Me.txtMobiltelefon.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtMobiltelefon.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtMobiltelefon.Location = New System.Drawing.Point(568, 264)
			Me.txtMobiltelefon.MaxLength = 0
			Me.txtMobiltelefon.Name = "txtMobiltelefon"
			Me.txtMobiltelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtMobiltelefon.Size = New System.Drawing.Size(134, 19)
			Me.txtMobiltelefon.TabIndex = 75
			Me.txtMobiltelefon.Text = ""
			'
			'txtFax
			'
			Me.txtFax.AcceptsReturn = True
			Me.txtFax.AutoSize = False
			Me.txtFax.BackColor = System.Drawing.SystemColors.Window
			Me.txtFax.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtFax.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtFax.Location = New System.Drawing.Point(568, 240)
			Me.txtFax.MaxLength = 0
			Me.txtFax.Name = "txtFax"
			Me.txtFax.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtFax.Size = New System.Drawing.Size(134, 19)
			Me.txtFax.TabIndex = 73
			Me.txtFax.Text = ""
			'
			'txtOrt
			'
			Me.txtOrt.AcceptsReturn = True
			Me.txtOrt.AutoSize = False
			Me.txtOrt.BackColor = System.Drawing.SystemColors.Window
			Me.txtOrt.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtOrt.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtOrt.Location = New System.Drawing.Point(568, 192)
			Me.txtOrt.MaxLength = 0
			Me.txtOrt.Name = "txtOrt"
			Me.txtOrt.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtOrt.Size = New System.Drawing.Size(134, 19)
			Me.txtOrt.TabIndex = 71
			Me.txtOrt.Text = ""
			'
			'txtFunktion
			'
			Me.txtFunktion.AcceptsReturn = True
			Me.txtFunktion.AutoSize = False
			Me.txtFunktion.BackColor = System.Drawing.SystemColors.Window
			Me.txtFunktion.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtFunktion.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtFunktion.Location = New System.Drawing.Point(568, 144)
			Me.txtFunktion.MaxLength = 0
			Me.txtFunktion.Name = "txtFunktion"
			Me.txtFunktion.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtFunktion.Size = New System.Drawing.Size(134, 19)
			Me.txtFunktion.TabIndex = 69
			Me.txtFunktion.Text = ""
			'
			'txtVorname
			'
			Me.txtVorname.AcceptsReturn = True
			Me.txtVorname.AutoSize = False
			Me.txtVorname.BackColor = System.Drawing.SystemColors.Window
			Me.txtVorname.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtVorname.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtVorname.Location = New System.Drawing.Point(568, 72)
			Me.txtVorname.MaxLength = 0
			Me.txtVorname.Name = "txtVorname"
			Me.txtVorname.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtVorname.Size = New System.Drawing.Size(134, 19)
			Me.txtVorname.TabIndex = 67
			Me.txtVorname.Text = ""
			'
			'txtKennzeichen
			'
			Me.txtKennzeichen.AcceptsReturn = True
			Me.txtKennzeichen.AutoSize = False
			Me.txtKennzeichen.BackColor = System.Drawing.SystemColors.Window
			Me.txtKennzeichen.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtKennzeichen.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtKennzeichen.Location = New System.Drawing.Point(360, 312)
			Me.txtKennzeichen.MaxLength = 0
			Me.txtKennzeichen.Name = "txtKennzeichen"
			Me.txtKennzeichen.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtKennzeichen.Size = New System.Drawing.Size(134, 19)
			Me.txtKennzeichen.TabIndex = 65
			Me.txtKennzeichen.Text = ""
			'
			'txtTitel
			'
			Me.txtTitel.AcceptsReturn = True
			Me.txtTitel.AutoSize = False
			Me.txtTitel.BackColor = System.Drawing.SystemColors.Window
			Me.txtTitel.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtTitel.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtTitel.Location = New System.Drawing.Point(568, 48)
			Me.txtTitel.MaxLength = 0
			Me.txtTitel.Name = "txtTitel"
			Me.txtTitel.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtTitel.Size = New System.Drawing.Size(134, 19)
			Me.txtTitel.TabIndex = 63
			Me.txtTitel.Text = ""
			'
			'txtEMail
			'
			Me.txtEMail.AcceptsReturn = True
			Me.txtEMail.AutoSize = False
			Me.txtEMail.BackColor = System.Drawing.SystemColors.Window
			Me.txtEMail.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtEMail.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtEMail.Location = New System.Drawing.Point(360, 288)
			Me.txtEMail.MaxLength = 0
			Me.txtEMail.Name = "txtEMail"
			Me.txtEMail.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtEMail.Size = New System.Drawing.Size(134, 19)
			Me.txtEMail.TabIndex = 61
			Me.txtEMail.Text = ""
			'
			'txtTelefon2
			'
			Me.txtTelefon2.AcceptsReturn = True
			Me.txtTelefon2.AutoSize = False
			Me.txtTelefon2.BackColor = System.Drawing.SystemColors.Window
			Me.txtTelefon2.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtTelefon2.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtTelefon2.Location = New System.Drawing.Point(360, 264)
			Me.txtTelefon2.MaxLength = 0
			Me.txtTelefon2.Name = "txtTelefon2"
			Me.txtTelefon2.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtTelefon2.Size = New System.Drawing.Size(134, 19)
			Me.txtTelefon2.TabIndex = 59
			Me.txtTelefon2.Text = ""
			'
			'txtLand
			'
			Me.txtLand.AcceptsReturn = True
			Me.txtLand.AutoSize = False
			Me.txtLand.BackColor = System.Drawing.SystemColors.Window
			Me.txtLand.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtLand.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtLand.Location = New System.Drawing.Point(360, 216)
			Me.txtLand.MaxLength = 0
			Me.txtLand.Name = "txtLand"
			Me.txtLand.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtLand.Size = New System.Drawing.Size(134, 19)
			Me.txtLand.TabIndex = 57
			Me.txtLand.Text = ""
			'
			'txtTelefon
			'
			Me.txtTelefon.AcceptsReturn = True
			Me.txtTelefon.AutoSize = False
			Me.txtTelefon.BackColor = System.Drawing.SystemColors.Window
			Me.txtTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtTelefon.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtTelefon.Location = New System.Drawing.Point(360, 240)
			Me.txtTelefon.MaxLength = 0
			Me.txtTelefon.Name = "txtTelefon"
			Me.txtTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtTelefon.Size = New System.Drawing.Size(134, 19)
			Me.txtTelefon.TabIndex = 55
			Me.txtTelefon.Text = ""
			'
			'txtPLZ
			'
			Me.txtPLZ.AcceptsReturn = True
			Me.txtPLZ.AutoSize = False
			Me.txtPLZ.BackColor = System.Drawing.SystemColors.Window
			Me.txtPLZ.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtPLZ.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtPLZ.Location = New System.Drawing.Point(360, 192)
			Me.txtPLZ.MaxLength = 0
			Me.txtPLZ.Name = "txtPLZ"
			Me.txtPLZ.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtPLZ.Size = New System.Drawing.Size(134, 19)
			Me.txtPLZ.TabIndex = 54
			Me.txtPLZ.Text = ""
			'
			'txtStrasse
			'
			Me.txtStrasse.AcceptsReturn = True
			Me.txtStrasse.AutoSize = False
			Me.txtStrasse.BackColor = System.Drawing.SystemColors.Window
			Me.txtStrasse.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtStrasse.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtStrasse.Location = New System.Drawing.Point(360, 168)
			Me.txtStrasse.MaxLength = 0
			Me.txtStrasse.Name = "txtStrasse"
			Me.txtStrasse.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtStrasse.Size = New System.Drawing.Size(134, 19)
			Me.txtStrasse.TabIndex = 52
			Me.txtStrasse.Text = ""
			'
			'txtName3
			'
			Me.txtName3.AcceptsReturn = True
			Me.txtName3.AutoSize = False
			Me.txtName3.BackColor = System.Drawing.SystemColors.Window
			Me.txtName3.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtName3.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtName3.Location = New System.Drawing.Point(360, 120)
			Me.txtName3.MaxLength = 0
			Me.txtName3.Name = "txtName3"
			Me.txtName3.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtName3.Size = New System.Drawing.Size(134, 19)
			Me.txtName3.TabIndex = 50
			Me.txtName3.Text = ""
			'
			'txtAbteilung
			'
			Me.txtAbteilung.AcceptsReturn = True
			Me.txtAbteilung.AutoSize = False
			Me.txtAbteilung.BackColor = System.Drawing.SystemColors.Window
			Me.txtAbteilung.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtAbteilung.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtAbteilung.Location = New System.Drawing.Point(360, 144)
			Me.txtAbteilung.MaxLength = 0
			Me.txtAbteilung.Name = "txtAbteilung"
			Me.txtAbteilung.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtAbteilung.Size = New System.Drawing.Size(134, 19)
			Me.txtAbteilung.TabIndex = 48
			Me.txtAbteilung.Text = ""
			'
			'txtName2
			'
			Me.txtName2.AcceptsReturn = True
			Me.txtName2.AutoSize = False
			Me.txtName2.BackColor = System.Drawing.SystemColors.Window
			Me.txtName2.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtName2.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtName2.Location = New System.Drawing.Point(360, 96)
			Me.txtName2.MaxLength = 0
			Me.txtName2.Name = "txtName2"
			Me.txtName2.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtName2.Size = New System.Drawing.Size(134, 19)
			Me.txtName2.TabIndex = 46
			Me.txtName2.Text = ""
			'
			'txtName
			'
			Me.txtName.AcceptsReturn = True
			Me.txtName.AutoSize = False
			Me.txtName.BackColor = System.Drawing.SystemColors.Window
			Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtName.Location = New System.Drawing.Point(360, 72)
			Me.txtName.MaxLength = 0
			Me.txtName.Name = "txtName"
			Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtName.Size = New System.Drawing.Size(134, 19)
			Me.txtName.TabIndex = 44
			Me.txtName.Text = ""
			'
			'txtAnrede
			'
			Me.txtAnrede.AcceptsReturn = True
			Me.txtAnrede.AutoSize = False
			Me.txtAnrede.BackColor = System.Drawing.SystemColors.Window
			Me.txtAnrede.Cursor = System.Windows.Forms.Cursors.IBeam
			Me.txtAnrede.ForeColor = System.Drawing.SystemColors.WindowText
			Me.txtAnrede.Location = New System.Drawing.Point(360, 48)
			Me.txtAnrede.MaxLength = 0
			Me.txtAnrede.Name = "txtAnrede"
			Me.txtAnrede.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.txtAnrede.Size = New System.Drawing.Size(134, 19)
			Me.txtAnrede.TabIndex = 41
			Me.txtAnrede.Text = ""
			'
			'Label23
			'
			Me.Label23.AutoSize = True
			Me.Label23.BackColor = System.Drawing.SystemColors.Control
			Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label23.Location = New System.Drawing.Point(504, 288)
			Me.Label23.Name = "Label23"
			Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label23.Size = New System.Drawing.Size(43, 13)
			Me.Label23.TabIndex = 78
			Me.Label23.Text = "Internet"
			'
			'Label22
			'
			Me.Label22.AutoSize = True
			Me.Label22.BackColor = System.Drawing.SystemColors.Control
			Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label22.Location = New System.Drawing.Point(504, 264)
			Me.Label22.Name = "Label22"
			Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label22.Size = New System.Drawing.Size(65, 13)
			Me.Label22.TabIndex = 76
			Me.Label22.Text = "Mobiltelefon"
			'
			'Label20
			'
			Me.Label20.AutoSize = True
			Me.Label20.BackColor = System.Drawing.SystemColors.Control
			Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label20.Location = New System.Drawing.Point(504, 240)
			Me.Label20.Name = "Label20"
			Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label20.Size = New System.Drawing.Size(23, 13)
			Me.Label20.TabIndex = 74
			Me.Label20.Text = "Fax"
			'
			'Label19
			'
			Me.Label19.AutoSize = True
			Me.Label19.BackColor = System.Drawing.SystemColors.Control
			Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label19.Location = New System.Drawing.Point(504, 192)
			Me.Label19.Name = "Label19"
			Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label19.Size = New System.Drawing.Size(20, 13)
			Me.Label19.TabIndex = 72
			Me.Label19.Text = "Ort"
			'
			'Label16
			'
			Me.Label16.AutoSize = True
			Me.Label16.BackColor = System.Drawing.SystemColors.Control
			Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label16.Location = New System.Drawing.Point(504, 144)
			Me.Label16.Name = "Label16"
			Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label16.Size = New System.Drawing.Size(48, 13)
			Me.Label16.TabIndex = 70
			Me.Label16.Text = "Funktion"
			'
			'Label14
			'
			Me.Label14.AutoSize = True
			Me.Label14.BackColor = System.Drawing.SystemColors.Control
			Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label14.Location = New System.Drawing.Point(504, 72)
			Me.Label14.Name = "Label14"
			Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label14.Size = New System.Drawing.Size(50, 13)
			Me.Label14.TabIndex = 68
			Me.Label14.Text = "Vorname"
			'
			'Label13
			'
			Me.Label13.AutoSize = True
			Me.Label13.BackColor = System.Drawing.SystemColors.Control
			Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label13.Location = New System.Drawing.Point(288, 312)
			Me.Label13.Name = "Label13"
			Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label13.Size = New System.Drawing.Size(70, 13)
			Me.Label13.TabIndex = 66
			Me.Label13.Text = "Kennzeichen"
			'
			'Label12
			'
			Me.Label12.AutoSize = True
			Me.Label12.BackColor = System.Drawing.SystemColors.Control
			Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label12.Location = New System.Drawing.Point(504, 48)
			Me.Label12.Name = "Label12"
			Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label12.Size = New System.Drawing.Size(26, 13)
			Me.Label12.TabIndex = 64
			Me.Label12.Text = "Titel"
			'
			'Label11
			'
			Me.Label11.AutoSize = True
			Me.Label11.BackColor = System.Drawing.SystemColors.Control
			Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label11.Location = New System.Drawing.Point(288, 288)
			Me.Label11.Name = "Label11"
			Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label11.Size = New System.Drawing.Size(33, 13)
			Me.Label11.TabIndex = 62
			Me.Label11.Text = "Email"
			'
			'Label10
			'
			Me.Label10.AutoSize = True
			Me.Label10.BackColor = System.Drawing.SystemColors.Control
			Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label10.Location = New System.Drawing.Point(288, 264)
			Me.Label10.Name = "Label10"
			Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label10.Size = New System.Drawing.Size(51, 13)
			Me.Label10.TabIndex = 60
			Me.Label10.Text = "Telefon 2"
			'
			'Label9
			'
			Me.Label9.AutoSize = True
			Me.Label9.BackColor = System.Drawing.SystemColors.Control
			Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label9.Location = New System.Drawing.Point(288, 216)
			Me.Label9.Name = "Label9"
			Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label9.Size = New System.Drawing.Size(29, 13)
			Me.Label9.TabIndex = 58
			Me.Label9.Text = "Land"
			'
			'Label8
			'
			Me.Label8.AutoSize = True
			Me.Label8.BackColor = System.Drawing.SystemColors.Control
			Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label8.Location = New System.Drawing.Point(288, 240)
			Me.Label8.Name = "Label8"
			Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label8.Size = New System.Drawing.Size(42, 13)
			Me.Label8.TabIndex = 56
			Me.Label8.Text = "Telefon"
			'
			'Label6
			'
			Me.Label6.AutoSize = True
			Me.Label6.BackColor = System.Drawing.SystemColors.Control
			Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label6.Location = New System.Drawing.Point(288, 168)
			Me.Label6.Name = "Label6"
			Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label6.Size = New System.Drawing.Size(43, 13)
			Me.Label6.TabIndex = 53
			Me.Label6.Text = "Strasse"
			'
			'Label5
			'
			Me.Label5.AutoSize = True
			Me.Label5.BackColor = System.Drawing.SystemColors.Control
			Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label5.Location = New System.Drawing.Point(288, 120)
			Me.Label5.Name = "Label5"
			Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label5.Size = New System.Drawing.Size(44, 13)
			Me.Label5.TabIndex = 51
			Me.Label5.Text = "Name 3"
			'
			'Label4
			'
			Me.Label4.AutoSize = True
			Me.Label4.BackColor = System.Drawing.SystemColors.Control
			Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label4.Location = New System.Drawing.Point(288, 144)
			Me.Label4.Name = "Label4"
			Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label4.Size = New System.Drawing.Size(52, 13)
			Me.Label4.TabIndex = 49
			Me.Label4.Text = "Abteilung"
			'
			'Label3
			'
			Me.Label3.AutoSize = True
			Me.Label3.BackColor = System.Drawing.SystemColors.Control
			Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label3.Location = New System.Drawing.Point(288, 96)
			Me.Label3.Name = "Label3"
			Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label3.Size = New System.Drawing.Size(44, 13)
			Me.Label3.TabIndex = 47
			Me.Label3.Text = "Name 2"
			'
			'Label2
			'
			Me.Label2.AutoSize = True
			Me.Label2.BackColor = System.Drawing.SystemColors.Control
			Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label2.Location = New System.Drawing.Point(288, 72)
			Me.Label2.Name = "Label2"
			Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label2.Size = New System.Drawing.Size(67, 13)
			Me.Label2.TabIndex = 45
			Me.Label2.Text = "Name/Firma"
			'
			'Label1
			'
			Me.Label1.AutoSize = True
			Me.Label1.BackColor = System.Drawing.SystemColors.Control
			Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label1.Location = New System.Drawing.Point(288, 24)
			Me.Label1.Name = "Label1"
			Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label1.Size = New System.Drawing.Size(55, 13)
			Me.Label1.TabIndex = 43
			Me.Label1.Text = "Adresstyp"
			'
			'lblAnrede
			'
			Me.lblAnrede.AutoSize = True
			Me.lblAnrede.BackColor = System.Drawing.SystemColors.Control
			Me.lblAnrede.Cursor = System.Windows.Forms.Cursors.Default
			Me.lblAnrede.ForeColor = System.Drawing.SystemColors.ControlText
			Me.lblAnrede.Location = New System.Drawing.Point(288, 48)
			Me.lblAnrede.Name = "lblAnrede"
			Me.lblAnrede.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.lblAnrede.Size = New System.Drawing.Size(41, 13)
			Me.lblAnrede.TabIndex = 42
			Me.lblAnrede.Text = "Anrede"
			'
			'Label7
			'
			Me.Label7.AutoSize = True
			Me.Label7.BackColor = System.Drawing.SystemColors.Control
			Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
			Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
			Me.Label7.Location = New System.Drawing.Point(288, 192)
			Me.Label7.Name = "Label7"
			Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me.Label7.Size = New System.Drawing.Size(25, 13)
			Me.Label7.TabIndex = 80
			Me.Label7.Text = "PLZ"
			'
			'frmDocument
			'
			Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
			Me.ClientSize = New System.Drawing.Size(720, 365)
			Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.Label23, Me.Label22, Me.Label20, Me.Label19, Me.Label16, Me.Label14, Me.Label13, Me.Label12, Me.Label11, Me.Label10, Me.Label9, Me.Label8, Me.Label6, Me.Label5, Me.Label4, Me.Label3, Me.Label2, Me.Label1, Me.lblAnrede, Me.txtTyp, Me.txtInternet, Me.txtMobiltelefon, Me.txtFax, Me.txtOrt, Me.txtFunktion, Me.txtVorname, Me.txtKennzeichen, Me.txtTitel, Me.txtEMail, Me.txtTelefon2, Me.txtLand, Me.txtTelefon, Me.txtPLZ, Me.txtStrasse, Me.txtName3, Me.txtAbteilung, Me.txtName2, Me.txtName, Me.txtAnrede, Me.trvBaum})
			Me.Name = "frmDocument"
			Me.Text = "frmDocument"
			Me.ResumeLayout(False)

		End Sub
End Class
