Imports System.Xml

''' <summary>
''' Small helpers for reading a recipe file, which is an XML document whose elements hold the
''' recipe's fields by name (FormulaName, ...).
''' </summary>
Friend Module RecipeXml

    ''' <summary>A new, empty XML document.</summary>
    Friend Function OpenNewXmlDocument() As XmlDocument
        Return New XmlDocument()
    End Function

    ''' <summary>Loads the file into the document; a missing or malformed file throws.</summary>
    Friend Sub LoadXMLFile(ByVal doc As XmlDocument, ByVal fileName As String)
        doc.Load(fileName)
    End Sub

    ''' <summary>The text of the document's first element of that name, or "" when it has none.</summary>
    Friend Function GetItemFromXML(ByVal doc As XmlDocument, ByVal itemName As String) As String
        Dim items As XmlNodeList = doc.GetElementsByTagName(itemName)
        If items.Count = 0 Then Return ""
        Return items(0).InnerText
    End Function

End Module
