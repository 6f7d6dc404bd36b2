Module modFunktionen

		' Naechste Nummer des Dokuments, fuer den Node von Firma und Adressen
		Public Function GetID(ByVal frm As frmDocument) As Integer
			frm.m_lngID = frm.m_lngID + 1
			Return frm.m_lngID
		End Function

		' True: Sonderzeichen durch ihre HTML Entities ersetzen, False: Entities zurueck in Sonderzeichen
		Public Function ReplaceSpecialChars(ByVal strText As String, ByVal blnToHTML As Boolean) As String
			Dim strZeichen() As String = {"ä", "ö", "ü", "Ä", "Ö", "Ü", "ß"}
			Dim strHTML() As String = {"&auml;", "&ouml;", "&uuml;", "&Auml;", "&Ouml;", "&Uuml;", "&szlig;"}
			Dim i As Integer

			For i = 0 To UBound(strZeichen)
				If blnToHTML Then
					strText = strText.Replace(strZeichen(i), strHTML(i))
				Else
					strText = strText.Replace(strHTML(i), strZeichen(i))
				End If
			Next

			Return strText
		End Function

		' Zeilenumbrueche entfernen, damit das XML auf einer Zeile steht
		Public Function ReplaceNL(ByVal strText As String) As String
			Return strText.Replace(vbCr, "").Replace(vbLf, "")
		End Function

End Module
