Public Class clsFirma

#Region "Deklarationen"
		' Spalten der Firma ("Name", "Node")
		Public m_dicSpalten As New System.Collections.Specialized.OrderedDictionary
		' Adressen der Firma, nach CStr ihres "Node" in der Reihenfolge des Einfuegens
		Public m_dicAdressen As New System.Collections.Specialized.OrderedDictionary
#End Region


		Public Function SaveToXML() As String
			Dim objAdresse As clsAdresse
			Dim strXML As String

			' Jede Spalte als eigenes Element, jedes Element auf einer eigenen Zeile
			strXML = "<Firma>" & vbCrLf & SpaltenToXML(m_dicSpalten)
			For Each objAdresse In m_dicAdressen.Values
				strXML = strXML & "<Adresse>" & vbCrLf & SpaltenToXML(objAdresse.m_dicSpalten) & "</Adresse>" & vbCrLf
			Next

			Return strXML & "</Firma>" & vbCrLf
		End Function

		Private Function SpaltenToXML(ByVal dicSpalten As System.Collections.Specialized.OrderedDictionary) As String
			Dim objSpalte As DictionaryEntry
			Dim strXML As String = ""

			For Each objSpalte In dicSpalten
				strXML = strXML & "<" & objSpalte.Key & ">" & System.Security.SecurityElement.Escape(CStr(objSpalte.Value)) & _
					"</" & objSpalte.Key & ">" & vbCrLf
			Next

			Return strXML
		End Function

		Public Sub LoadFromXML(ByVal strXML As String, ByVal frm As frmDocument)
			Dim objDoc As New XmlDocument
			Dim objElement As XmlNode
			Dim objSpalte As XmlNode
			Dim objAdresse As clsAdresse

			objDoc.LoadXml(strXML)

			' Der Node wird nie aus der Datei gelesen, sondern neu vergeben, zuerst der Firma
			m_dicSpalten.Add("Node", GetID(frm))

			For Each objElement In objDoc.DocumentElement.ChildNodes
				If objElement.Name = "Adresse" Then
					objAdresse = New clsAdresse
					objAdresse.m_dicSpalten.Add("Node", GetID(frm))
					For Each objSpalte In objElement.ChildNodes
						If objSpalte.Name <> "Node" Then
							objAdresse.m_dicSpalten.Add(objSpalte.Name, objSpalte.InnerText)
						End If
					Next
					m_dicAdressen.Add(CStr(objAdresse.m_dicSpalten.Item("Node")), objAdresse)
				ElseIf objElement.Name <> "Node" Then
					m_dicSpalten.Add(objElement.Name, objElement.InnerText)
				End If
			Next
		End Sub

		Public Sub ShowTree(ByVal trv As TreeView)
			Dim objWurzel As TreeNode
			Dim objAdresse As clsAdresse

			trv.Nodes.Clear()

			' Wurzel = Firma, darunter ein Knoten je Adresse
			objWurzel = trv.Nodes.Add(CStr(m_dicSpalten("Name")))
			For Each objAdresse In m_dicAdressen.Values
				objWurzel.Nodes.Add(CStr(objAdresse.m_dicSpalten("Name"))).Tag = objAdresse
			Next

			objWurzel.Expand()
		End Sub

End Class
