' Stand-in for Outlook's object model (namespace Outlook), which can't be had here: only the members
' that frmDocument.LoadOutlook calls. The default contacts folder is read from the text file named by
' the environment variable OUTLOOK_CONTACTS: UTF-8, semicolon-separated, a header line of ContactItem
' property names (plus MessageClass; IPM.DistList makes a DistListItem), one item a line. No variable
' or no file gives an empty folder.

Public Enum OlDefaultFolders
		olFolderContacts = 10
End Enum

Public Enum OlGender
		olUnspecified = 0
		olFemale = 1
		olMale = 2
End Enum

Public Interface Application
		Function GetNamespace(ByVal Type As String) As [NameSpace]
End Interface

Public Class ApplicationClass
		Implements Application

		Public Function GetNamespace(ByVal Type As String) As [NameSpace] Implements Application.GetNamespace
			Return New [NameSpace]
		End Function
End Class

Public Class [NameSpace]
		Public Function GetDefaultFolder(ByVal FolderType As OlDefaultFolders) As MAPIFolder
			Return New MAPIFolder
		End Function
End Class

Public Class MAPIFolder
		' Jeder Zugriff liefert eine neue Sammlung in der Reihenfolge der Datei
		Public ReadOnly Property Items() As Items
			Get
				Return New Items(Environment.GetEnvironmentVariable("OUTLOOK_CONTACTS"))
			End Get
		End Property
End Class

Public Class Items
		Implements IEnumerable

		Private m_lstItems As New List(Of Object)

		Friend Sub New(ByVal strFile As String)
			Dim strZeilen() As String
			Dim strSpalten() As String
			Dim strWerte() As String
			Dim intKlasse As Integer
			Dim i As Integer

			If strFile = "" OrElse Not IO.File.Exists(strFile) Then Return

			strZeilen = IO.File.ReadAllLines(strFile, Text.Encoding.UTF8)
			strSpalten = strZeilen(0).Split(";"c)
			intKlasse = Array.IndexOf(strSpalten, "MessageClass")
			For i = 1 To UBound(strZeilen)
				If strZeilen(i) <> "" Then
					strWerte = strZeilen(i).Split(";"c)
					If intKlasse >= 0 AndAlso strWerte(intKlasse) = "IPM.DistList" Then
						m_lstItems.Add(New DistListItem)
					Else
						m_lstItems.Add(New ContactItem(strSpalten, strWerte))
					End If
				End If
			Next
		End Sub

		' Sortiert diese Sammlung nach der genannten Eigenschaft, z.B. "[FullName]"
		Public Sub Sort(ByVal [Property] As String, ByVal Descending As Boolean)
			Dim strName As String = [Property].Trim("["c, "]"c)
			Dim fnSchluessel As Func(Of Object, String) = _
				Function(objItem) If(TypeOf objItem Is ContactItem, CStr(CallByName(objItem, strName, CallType.Get)), "")

			If Descending Then
				m_lstItems = m_lstItems.OrderByDescending(fnSchluessel, StringComparer.CurrentCulture).ToList()
			Else
				m_lstItems = m_lstItems.OrderBy(fnSchluessel, StringComparer.CurrentCulture).ToList()
			End If
		End Sub

		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return m_lstItems.GetEnumerator()
		End Function
End Class

Public Class DistListItem
End Class

Public Class ContactItem
		Public Property FullName As String = ""
		Public Property Title As String = ""
		Public Property Gender As OlGender = OlGender.olUnspecified
		Public Property FirstName As String = ""
		Public Property LastName As String = ""
		Public Property Suffix As String = ""
		Public Property BusinessAddressStreet As String = ""
		Public Property BusinessAddressCity As String = ""
		Public Property BusinessAddressPostalCode As String = ""
		Public Property BusinessAddressCountry As String = ""
		Public Property BusinessTelephoneNumber As String = ""
		Public Property Business2TelephoneNumber As String = ""
		Public Property MobileTelephoneNumber As String = ""
		Public Property BusinessFaxNumber As String = ""
		Public Property Email1Address As String = ""
		Public Property BusinessHomePage As String = ""
		Public Property Department As String = ""
		Public Property JobTitle As String = ""

		Friend Sub New(ByVal strSpalten() As String, ByVal strWerte() As String)
			Dim i As Integer

			For i = 0 To Math.Min(UBound(strSpalten), UBound(strWerte))
				If strSpalten(i) = "Gender" Then
					Gender = [Enum].Parse(GetType(OlGender), strWerte(i))
				ElseIf strSpalten(i) <> "MessageClass" Then
					CallByName(Me, strSpalten(i), CallType.Let, strWerte(i))
				End If
			Next
		End Sub

		' Nachname, Leerzeichen, Vorname; leer, wenn beide leer sind
		Public ReadOnly Property LastFirstSpaceOnly() As String
			Get
				Return Trim(LastName & " " & FirstName)
			End Get
		End Property
End Class
