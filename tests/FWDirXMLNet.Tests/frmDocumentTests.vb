''' <summary>
''' xUnit tests that drive frmDocument directly. Each test builds its input as an XML file, a
''' hand-built clsFirma or a contacts text file, then calls LoadDoc, SaveDoc, ShowTree or
''' LoadOutlook. It then checks the tree in trvBaum, the text boxes and the Node numbers.
''' NeueAdresse draws each Node from GetID, so addresses made on the same form get ascending
''' numbers.
''' </summary>
Public Class frmDocumentTests

		Private Function NeueAdresse(ByVal frm As frmDocument, ByVal strName As String, ByVal strPLZ As String) As clsAdresse
			Dim objAdresse As New clsAdresse
			objAdresse.m_dicSpalten.Add("Node", GetID(frm))
			objAdresse.m_dicSpalten.Add("Name", strName)
			objAdresse.m_dicSpalten.Add("PLZ", strPLZ)
			Return objAdresse
		End Function

		Private Function Knoten(ByVal frm As frmDocument) As String()
			Dim lst As New List(Of String)
			Dim objKnoten As TreeNode
			' Reads only the children of the first root node, which are the address nodes ShowTree
			' places under the company.
			For Each objKnoten In frm.trvBaum.Nodes(0).Nodes
				lst.Add(objKnoten.Text)
			Next
			Return lst.ToArray()
		End Function

		<Fact>
		Public Sub LoadDoc_ZeigtFirmaUndAdressenAusDerDatei()
			Dim strFile As String = IO.Path.GetTempFileName()
			Dim frm As New frmDocument

			' The file is written as ASCII, with entities for umlauts and XML escapes for & and <,
			' so the assertions expect LoadDoc to restore both; every Node is 7 to show that the
			' file's values are ignored.
			IO.File.WriteAllText(strFile, "<?xml version='1.0' encoding='utf-8'?>" & vbCrLf & "<Firma>" & vbCrLf & _
				"<Name>M&uuml;ller &amp; S&ouml;hne</Name>" & vbCrLf & "<Node>7</Node>" & vbCrLf & _
				"<Adresse>" & vbCrLf & "<Node>7</Node>" & vbCrLf & "<Name>Zander</Name>" & vbCrLf & "</Adresse>" & vbCrLf & _
				"<Adresse>" & vbCrLf & "<Node>7</Node>" & vbCrLf & "<Name>&Auml;bel &lt;Gro&szlig;&gt;</Name>" & vbCrLf & "</Adresse>" & vbCrLf & _
				"</Firma>" & vbCrLf, Text.Encoding.ASCII)
			frm.LoadDoc(strFile)

			Assert.Equal(strFile, frm.Text)
			Assert.Equal("Müller & Söhne", frm.trvBaum.Nodes(0).Text)
			Assert.Equal({"Zander", "Äbel <Groß>"}, Knoten(frm))
			' Jeder Node wird neu vergeben, die Firma zuerst
			Assert.Equal(1, frm.m_objFirma.m_dicSpalten("Node"))
			' The company takes 1 from GetID, then the two addresses take 2 and 3, which become
			' the dictionary keys as strings.
			Assert.Equal({"2", "3"}, frm.m_objFirma.m_dicAdressen.Keys.Cast(Of String).ToArray())
		End Sub

		<Fact>
		Public Sub SaveDoc_GibtBeimWiederOeffnenDasselbeDokument()
			Dim strFile As String = IO.Path.GetTempFileName()
			Dim frm As New frmDocument
			Dim frmNeu As New frmDocument
			Dim objAdresse As clsAdresse
			Dim i As Integer

			frm.m_objFirma = New clsFirma
			frm.m_objFirma.m_dicSpalten.Add("Name", "Büro & Co")
			' Name is added before Node here, while LoadFromXML adds Node first; the checks below
			' compare only names and PLZ.
			frm.m_objFirma.m_dicSpalten.Add("Node", GetID(frm))
			For Each objAdresse In {NeueAdresse(frm, "Öztürk <ÄÖÜ>", "80331"), NeueAdresse(frm, "Maß &auml;", ""), NeueAdresse(frm, "Abel", "10115")}
				frm.m_objFirma.m_dicAdressen.Add(CStr(objAdresse.m_dicSpalten("Node")), objAdresse)
			Next
			frm.SaveDoc(strFile)

			Dim strDatei As String = IO.File.ReadAllText(strFile, Text.Encoding.UTF8)
			' Umlauts become entities and & becomes &amp;, so the text "&auml;" in the second name
			' is stored as "&amp;auml;" and must load back unchanged rather than as ä.
			Assert.Contains("&Ouml;zt&uuml;rk &lt;&Auml;&Ouml;&Uuml;&gt;", strDatei)
			Assert.Contains("Ma&szlig; &amp;auml;", strDatei)
			Assert.DoesNotContain("ü", strDatei)

			frmNeu.LoadDoc(strFile)
			Assert.Equal("Büro & Co", frmNeu.trvBaum.Nodes(0).Text)
			Assert.Equal({"Öztürk <ÄÖÜ>", "Maß &auml;", "Abel"}, Knoten(frmNeu))
			For i = 0 To 2
				' The OrderedDictionary is indexed by position here, so this checks that order and
				' PLZ survive, including the empty PLZ of the second address.
				Assert.Equal(frm.m_objFirma.m_dicAdressen(i).m_dicSpalten("PLZ"), frmNeu.m_objFirma.m_dicAdressen(i).m_dicSpalten("PLZ"))
			Next
		End Sub

		<Fact>
		Public Sub AdresseAuswaehlen_FuelltDieTextfelder()
			Dim frm As New frmDocument
			Dim objAdresse As clsAdresse

			frm.m_objFirma = New clsFirma
			frm.m_objFirma.m_dicSpalten.Add("Name", "Firma")
			objAdresse = NeueAdresse(frm, "Erste", "04109")
			' Only the first address has Kennzeichen, so selecting the second one shows how a
			' missing column is displayed.
			objAdresse.m_dicSpalten.Add("Kennzeichen", "K1")
			frm.m_objFirma.m_dicAdressen.Add("1", objAdresse)
			frm.m_objFirma.m_dicAdressen.Add("2", NeueAdresse(frm, "Zweite", "01067"))
			frm.m_objFirma.ShowTree(frm.trvBaum)
			frm.Show()

			frm.trvBaum.SelectedNode = frm.trvBaum.Nodes(0).Nodes(0)
			Assert.Equal("04109", frm.txtPLZ.Text)
			Assert.Equal("K1", frm.txtKennzeichen.Text)

			' Eine fehlende Spalte zeigt leer
			frm.trvBaum.SelectedNode = frm.trvBaum.Nodes(0).Nodes(1)
			Assert.Equal("Zweite", frm.txtName.Text)
			Assert.Equal("", frm.txtKennzeichen.Text)

			' Die Wurzel laesst die Felder stehen
			frm.trvBaum.SelectedNode = frm.trvBaum.Nodes(0)
			' This is still the PLZ of the second address selected before.
			Assert.Equal("01067", frm.txtPLZ.Text)
			frm.Close()
		End Sub

		<Fact>
		Public Sub LoadOutlook_ListetKontakteNachFullName()
			Dim strFile As String = IO.Path.GetTempFileName()
			Dim frm As New frmDocument

			' The header names ContactItem properties. The DistList row should not appear in the
			' tree, and Hausmeister has neither first nor last name.
			IO.File.WriteAllLines(strFile, {
				"MessageClass;FullName;FirstName;LastName;Gender;BusinessAddressPostalCode",
				"IPM.Contact;Zora Weiß;Zora;Weiß;olFemale;50667",
				"IPM.DistList;Alle;;;olUnspecified;",
				"IPM.Contact;Hausmeister;;;olUnspecified;",
				"IPM.Contact;Anton Bauer;Anton;Bauer;olMale;20095"}, Text.Encoding.UTF8)
			Environment.SetEnvironmentVariable("OUTLOOK_CONTACTS", strFile)
			frm.LoadOutlook()

			Assert.Equal("Outlook Adressen", frm.trvBaum.Nodes(0).Text)
			' Sorted by FullName: Anton Bauer, Hausmeister, Zora Weiß. Node text is last name,
			' space, first name, and the expected text falls back to FullName when both are empty.
			Assert.Equal({"Bauer Anton", "Hausmeister", "Weiß Zora"}, Knoten(frm))
			' Typ follows Gender: olMale gives M, olUnspecified gives empty, olFemale gives W.
			Assert.Equal({"M", "", "W"}, frm.m_objFirma.m_dicAdressen.Values.Cast(Of clsAdresse).Select(Function(o) o.m_dicSpalten("Typ")).ToArray())
			' Weiß is third in sorted order yet has key 4, so one number is drawn before the first
			' contact; the last name is kept as Name2.
			Assert.Equal("Weiß", frm.m_objFirma.m_dicAdressen("4").m_dicSpalten("Name2"))
		End Sub

End Class
