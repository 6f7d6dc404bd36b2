''' <summary>
''' Main MDI window: each menu command either creates a new frmDocument child, makes this form its
''' MdiParent, fills it from the file picked in the open dialog or from Outlook and then shows it,
''' or saves the active child under a file name picked in the save dialog.
''' </summary>
Public Class frmMain

		Sub New()
			MyBase.New()

			'This call is required by the Windows Form Designer.
			InitializeComponent()

		End Sub


		Private Sub mnuOeffnen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOeffnen.Click
			Dim frm As frmDocument

			If dlgOeffnen.ShowDialog() = DialogResult.OK Then
				frm = New frmDocument
				frm.MdiParent = Me
				frm.LoadDoc(dlgOeffnen.FileName)
				frm.Show()
			End If
		End Sub

		Private Sub mnuSpeichernUnter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSpeichernUnter.Click
			' Ohne offenes Dokument gibt es nichts zu speichern
			If Not ActiveMdiChild Is Nothing Then
				If dlgSpeichern.ShowDialog() = DialogResult.OK Then
					' Every child created in this form is a frmDocument, so the active child is
					' cast to it and writes itself to the chosen file.
					CType(ActiveMdiChild, frmDocument).SaveDoc(dlgSpeichern.FileName)
				End If
			End If
		End Sub

		Private Sub mnuOutlook_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOutlook.Click
			Dim frm As New frmDocument

			frm.MdiParent = Me
			frm.LoadOutlook()
			frm.Show()
		End Sub

		Private Sub mnuBeenden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuBeenden.Click
			Close()
		End Sub
End Class
