Public Class clsAdresse

#Region "Deklarationen"
		' Spalten der Adresse nach Namen ("Node", "Name", "PLZ", ...), in der Reihenfolge des Einfuegens;
		' eine fehlende Spalte liefert Nothing
		Public m_dicSpalten As New System.Collections.Specialized.OrderedDictionary
#End Region

End Class
