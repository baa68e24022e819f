' Stand-in for ComponentOne C1Editor (C1.Win.C1Editor), which can't be had here: a rich text
' editor whose document is given as XHTML in Xml; this one shows the text of that document.
' Only the members the program uses are here.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace C1.Win.C1Editor

    Public Class C1Editor
        Inherits RichTextBox
        Implements ISupportInitialize

        Private _xml As String = ""

        ' The document as XHTML. Setting it shows the document's text, one line per paragraph.
        Public Property Xml As String
            Get
                Return _xml
            End Get
            Set(value As String)
                _xml = If(value, "")
                Dim lines As String = Regex.Replace(_xml, "</p>|<br\s*/?>", vbLf, RegexOptions.IgnoreCase)
                Text = Net.WebUtility.HtmlDecode(Regex.Replace(lines, "<[^>]*>", "")).Trim()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
