#Region "Imports"
Imports System.IO
#End Region


Public Class frmDocument

		Sub New()
			MyBase.New()

			'This call is required by the Windows Form Designer.
			InitializeComponent()

			'Add any initialization after the InitializeComponent() call

		End Sub


#Region "Deklararationen"
		Public m_objFirma As clsFirma
		Public m_objAktAdresse As clsAdresse
		Public m_lngID As Integer
#End Region


		Public Function SaveDoc(ByVal strFile As String)
			Dim fs As FileStream
			Dim sw As StreamWriter


			' Cursor auf Wait stellen
			Cursor.Current = Cursors.WaitCursor

			' File Öffnen, falls existent löschen
			Dim fi As FileInfo = New FileInfo(strFile)
			' The old file is deleted first because FileMode.CreateNew throws if the file exists.
			If fi.Exists Then
				fi.Delete()
			End If

			' danach neu anlegen und oeffnen
			fs = New FileStream(strFile, FileMode.CreateNew)

			' Einen Writer erzeugen und in das File schreiben
			sw = New StreamWriter(fs, System.Text.Encoding.UTF8)
			sw.WriteLine("<?xml version='1.0' encoding='utf-8'?>")
			' ReplaceSpecialChars runs with True here and with False in LoadDoc, so the two
			' directions must stay a matching pair.
			sw.Write(ReplaceSpecialChars(m_objFirma.SaveToXML, True))
			sw.Close()
			Me.Text = strFile

			'Cursor wieder auf default stellen
			Cursor.Current = Cursors.Default

		End Function

		Public Sub LoadDoc(ByRef strFile As String)

			' False turns off byte order mark detection, so the file is always read with the
			' encoding given here.
			Dim sr As New StreamReader(strFile, System.Text.Encoding.UTF8, False)
			Dim strDoc As String

			' Cursor auf Wait stellen
			Cursor.Current = Cursors.WaitCursor

			m_lngID = 0

			' Objekt erzeugen 
			m_objFirma = New clsFirma

			' Text aus File lesen
			strDoc = sr.ReadToEnd
			sr.Close()

			' alle HTML part der Sonderzeichen durch ASCII Code ersetzen
			strDoc = ReplaceSpecialChars(strDoc, False)

			' Rein-Übertragen in Firmen Objekt
			m_objFirma.LoadFromXML(ReplaceNL(strDoc), Me)

			' Baum aufbauen
			m_objFirma.ShowTree(trvBaum)

			Me.Text = strFile

			' Cursor wieder auf default stellen
			Cursor.Current = Cursors.Default
		End Sub

		Private Sub trvBaum_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvBaum.AfterSelect
			' The root node has no parent and is skipped, so selecting it leaves the last address
			' on screen.
			If Not e.Node.Parent Is Nothing Then
				m_objAktAdresse = e.Node.Tag
				ShowAdresse()
			End If
		End Sub

		Public Sub ShowAdresse()
			Dim varItem

			' Alle Controlls der Form aktualisieren, die in Ihrem 
			' Namen txt beinhalten (Ausnahme das Tree View)
			For Each varItem In Controls
				If Microsoft.VisualBasic.Left(varItem.name, 3) = "txt" Then
					' The key is the control name minus its "txt" prefix, e.g. txtPLZ reads "PLZ",
					' so renaming a txt control changes which entry it shows.
					varItem.text = m_objAktAdresse.m_dicSpalten(Mid(varItem.name, 4))

				End If
			Next
		End Sub

		Public Sub LoadOutlook()
			Dim [NameSpace] As Outlook.NameSpace
			Dim MAPIFolder As Outlook.MAPIFolder
			Dim Items As Object
			Dim varItem As Object
			Dim objAdresse As clsAdresse
			Dim objFirma As New clsFirma()
			Dim objApp As Outlook.Application = New Outlook.ApplicationClass()

			[NameSpace] = objApp.GetNamespace("MAPI")

			Cursor.Current = Cursors.WaitCursor


			' Zugriff und Sortieren auf alle persönlichen Adressen
			MAPIFolder = [NameSpace].GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts)
			' Sort must act on this held Items object; reading MAPIFolder.Items again returns a
			' new, unsorted collection, so the loop has to iterate this same variable.
			Items = MAPIFolder.Items
			Items.Sort("[FullName]", False)

			' Adressobjekt erzeugen 
			m_objFirma = New clsFirma
			With m_objFirma
				' Die wichtigsten Spalteneinträge der Firma setzen. Die Spalteneinträge der 
				' Adressen werden automatisch beim betrachten der Adressen gesetzt.
				.m_dicSpalten.Add("Name", "Outlook Adressen")
				.m_dicSpalten.Add("Node", GetID(Me))

				For Each varItem In Items
					' Adressobjekt erzeugen 
					If Not TypeName(varItem) = "DistListItem" Then
						objAdresse = New clsAdresse

						objAdresse.m_dicSpalten.Add("Node", GetID(Me))
						' Falls back to FullName when LastFirstSpaceOnly is empty.
						objAdresse.m_dicSpalten.Add("Name", IIf(varItem.LastFirstSpaceOnly = "", varItem.FullName, varItem.LastFirstSpaceOnly))
						objAdresse.m_dicSpalten.Add("Anrede", varItem.Title)
						objAdresse.m_dicSpalten.Add("Typ", IIf(varItem.Gender = Outlook.OlGender.olMale, "M", _
																IIf(varItem.Gender = Outlook.OlGender.olFemale, "W", "")))
						objAdresse.m_dicSpalten.Add("Vorname", varItem.FirstName)
						objAdresse.m_dicSpalten.Add("Name2", varItem.LastName)
						objAdresse.m_dicSpalten.Add("Name3", "")
						objAdresse.m_dicSpalten.Add("Titel", varItem.Suffix)
						objAdresse.m_dicSpalten.Add("Strasse", varItem.BusinessAddressStreet)
						objAdresse.m_dicSpalten.Add("Ort", varItem.BusinessAddressCity)
						objAdresse.m_dicSpalten.Add("PLZ", varItem.BusinessAddressPostalCode)
						objAdresse.m_dicSpalten.Add("Land", varItem.BusinessAddressCountry)
						objAdresse.m_dicSpalten.Add("Telefon", varItem.BusinessTelephoneNumber)
						objAdresse.m_dicSpalten.Add("Telefon2", varItem.Business2TelephoneNumber)
						objAdresse.m_dicSpalten.Add("Mobiltelefon", varItem.MobileTelephoneNumber)
						objAdresse.m_dicSpalten.Add("Fax", varItem.BusinessFaxNumber)
						objAdresse.m_dicSpalten.Add("EMail", varItem.Email1Address)
						objAdresse.m_dicSpalten.Add("Internet", varItem.BusinessHomePage)
						objAdresse.m_dicSpalten.Add("Abteilung", varItem.Department)
						objAdresse.m_dicSpalten.Add("Funktion", varItem.JobTitle)

						' Addresses are keyed by their Node value as a string.
						.m_dicAdressen.Add(CStr(objAdresse.m_dicSpalten.Item("Node")), objAdresse)
					End If
				Next

				' Baum aufbauen
				.ShowTree(trvBaum)
			End With

			Cursor.Current = Cursors.Default

		End Sub
End Class
