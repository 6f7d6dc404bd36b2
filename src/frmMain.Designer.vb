Partial Class frmMain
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
		Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
		Friend WithEvents mnuDatei As System.Windows.Forms.MenuItem
		Friend WithEvents mnuOeffnen As System.Windows.Forms.MenuItem
		Friend WithEvents mnuSpeichernUnter As System.Windows.Forms.MenuItem
		Friend WithEvents mnuOutlook As System.Windows.Forms.MenuItem
		Friend WithEvents mnuBeenden As System.Windows.Forms.MenuItem
		Friend WithEvents dlgOeffnen As System.Windows.Forms.OpenFileDialog
		Friend WithEvents dlgSpeichern As System.Windows.Forms.SaveFileDialog

		<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container
			Me.mnuMain = New System.Windows.Forms.MainMenu(Me.components)
			Me.mnuDatei = New System.Windows.Forms.MenuItem
			Me.mnuOeffnen = New System.Windows.Forms.MenuItem
			Me.mnuSpeichernUnter = New System.Windows.Forms.MenuItem
			Me.mnuOutlook = New System.Windows.Forms.MenuItem
			Me.mnuBeenden = New System.Windows.Forms.MenuItem
			Me.dlgOeffnen = New System.Windows.Forms.OpenFileDialog
			Me.dlgSpeichern = New System.Windows.Forms.SaveFileDialog
			'
			'mnuMain
			'
			Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDatei})
			'
			'mnuDatei
			'
			Me.mnuDatei.Index = 0
			Me.mnuDatei.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOeffnen, Me.mnuSpeichernUnter, Me.mnuOutlook, Me.mnuBeenden})
			Me.mnuDatei.Text = "Datei"
			'
			'mnuOeffnen
			'
			Me.mnuOeffnen.Index = 0
			Me.mnuOeffnen.Text = "Öffnen..."
			'
			'mnuSpeichernUnter
			'
			Me.mnuSpeichernUnter.Index = 1
			Me.mnuSpeichernUnter.Text = "Speichern unter..."
			'
			'mnuOutlook
			'
			Me.mnuOutlook.Index = 2
			Me.mnuOutlook.Text = "Outlook importieren"
			'
			'mnuBeenden
			'
			Me.mnuBeenden.Index = 3
			Me.mnuBeenden.Text = "Beenden"
			'
			'dlgOeffnen
			'
			Me.dlgOeffnen.Filter = "XML Dateien (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
			'
			'dlgSpeichern
			'
			Me.dlgSpeichern.Filter = "XML Dateien (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
			'
			'frmMain
			'
			Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
			Me.ClientSize = New System.Drawing.Size(760, 480)
			Me.IsMdiContainer = True
			Me.Menu = Me.mnuMain
			Me.Name = "frmMain"
			Me.Text = "FWDirXMLNet"

		End Sub
End Class
