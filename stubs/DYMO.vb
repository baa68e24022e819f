' Stand-in for the DYMO Label Framework, which can't be had here. A label printer is a device: the
' printers are the DYMO LabelWriters installed on this machine (printers whose name holds "DYMO"
' or "LabelWriter"; here there are none), a Twin Turbo by its name. A label is a DYMO .label file
' (XML): its objects are the named objects under ObjectInfo, and a text object's text is its
' StyledText strings or its Text element. Printing sends the label's texts, one line per object,
' through a PrintDocument to the printer.
' Only the members the program uses are here.
Imports System.Collections
Imports System.Drawing.Printing
Imports System.IO
Imports System.Linq
Imports System.Xml

Namespace DYMO.Label.Framework

    Public Interface IPrinter
        ReadOnly Property Name As String
    End Interface

    ''' <summary>A LabelWriter; a Twin Turbo has two label rolls.</summary>
    Public Interface ILabelWriterPrinter
        Inherits IPrinter
        ReadOnly Property IsTwinTurbo As Boolean
    End Interface

    Public Interface IPrintParams
        Property Copies As Integer
        Property JobTitle As String
    End Interface

    ''' <summary>The roll of a Twin Turbo that a label is printed on.</summary>
    Public Enum RollSelection
        Auto
        Left
        Right
    End Enum

    Public Class LabelWriterPrintParams
        Implements IPrintParams

        Public Property Copies As Integer = 1 Implements IPrintParams.Copies
        Public Property JobTitle As String = "" Implements IPrintParams.JobTitle
        Public Property RollSelection As RollSelection
    End Class

    ''' <summary>The label printers, by name; a name of no printer gives Nothing.</summary>
    Public Class Printers
        Implements IEnumerable(Of IPrinter)

        Private ReadOnly _printers As New List(Of IPrinter)

        Friend Sub New(printers As IEnumerable(Of IPrinter))
            _printers.AddRange(printers)
        End Sub

        Default Public ReadOnly Property Item(name As String) As IPrinter
            Get
                Return _printers.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of IPrinter) Implements IEnumerable(Of IPrinter).GetEnumerator
            Return _printers.GetEnumerator()
        End Function

        Private Function GetEnumeratorOfObjects() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Interface ILabel
        Sub SetObjectText(objectName As String, objectText As String)
        Function GetObjectText(objectName As String) As String
        Function GetObjectNames() As String()
        Sub Print(printer As IPrinter, printParams As IPrintParams)
    End Interface

    Public NotInheritable Class Framework

        Private Sub New()
        End Sub

        ''' <summary>The DYMO LabelWriters installed on this machine.</summary>
        Public Shared Function GetPrinters() As Printers
            Dim names As IEnumerable(Of String) = PrinterSettings.InstalledPrinters.Cast(Of String)()
            Return New Printers(names.Where(Function(n) n.IndexOf("DYMO", StringComparison.OrdinalIgnoreCase) >= 0 OrElse n.IndexOf("LabelWriter", StringComparison.OrdinalIgnoreCase) >= 0).
                                Select(Function(n) CType(New LabelWriterPrinter(n), IPrinter)))
        End Function

        ''' <summary>Reads a .label file; a file that is no label throws.</summary>
        Public Shared Function OpenLabelFile(fileName As String) As ILabel
            Dim document As New XmlDocument()
            document.Load(fileName.Replace("\"c, Path.DirectorySeparatorChar))
            Return New LabelFile(document)
        End Function
    End Class

    Friend Class LabelWriterPrinter
        Implements ILabelWriterPrinter

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String Implements IPrinter.Name

        Public ReadOnly Property IsTwinTurbo As Boolean Implements ILabelWriterPrinter.IsTwinTurbo
            Get
                Return Name.IndexOf("Twin Turbo", StringComparison.OrdinalIgnoreCase) >= 0
            End Get
        End Property
    End Class

    ''' <summary>A label read from its file: its objects by name, and their texts.</summary>
    Friend Class LabelFile
        Implements ILabel

        Private ReadOnly _objects As New List(Of XmlElement)

        Friend Sub New(document As XmlDocument)
            For Each info As XmlElement In document.GetElementsByTagName("ObjectInfo")
                For Each labelObject As XmlElement In info.ChildNodes.OfType(Of XmlElement)()
                    If labelObject.Item("Name") IsNot Nothing Then _objects.Add(labelObject)
                Next
            Next
            If document.DocumentElement.LocalName <> "DieCutLabel" AndAlso document.DocumentElement.LocalName <> "ContinuousLabel" Then
                Throw New InvalidDataException("The file is not a DYMO label.")
            End If
        End Sub

        Public Function GetObjectNames() As String() Implements ILabel.GetObjectNames
            Return _objects.Select(Function(o) o.Item("Name").InnerText).ToArray()
        End Function

        Private Function FindObject(objectName As String) As XmlElement
            Dim found As XmlElement = _objects.FirstOrDefault(Function(o) o.Item("Name").InnerText = objectName)
            If found Is Nothing Then Throw New ArgumentException("The label has no object named " & objectName & ".", NameOf(objectName))
            Return found
        End Function

        Public Function GetObjectText(objectName As String) As String Implements ILabel.GetObjectText
            Dim labelObject As XmlElement = FindObject(objectName)
            Dim strings As List(Of XmlElement) = labelObject.GetElementsByTagName("String").OfType(Of XmlElement)().ToList()
            If strings.Count > 0 Then Return String.Concat(strings.Select(Function(s) s.InnerText))
            Return If(labelObject.Item("Text")?.InnerText, "")
        End Function

        ''' <summary>Writes the object's text: into its first StyledText string, else its Text element.</summary>
        Public Sub SetObjectText(objectName As String, objectText As String) Implements ILabel.SetObjectText
            Dim labelObject As XmlElement = FindObject(objectName)
            Dim strings As List(Of XmlElement) = labelObject.GetElementsByTagName("String").OfType(Of XmlElement)().ToList()
            If strings.Count > 0 Then
                strings(0).InnerText = objectText
                For Each other As XmlElement In strings.Skip(1)
                    other.InnerText = ""
                Next
            Else
                If labelObject.Item("Text") Is Nothing Then labelObject.AppendChild(labelObject.OwnerDocument.CreateElement("Text"))
                labelObject.Item("Text").InnerText = objectText
            End If
        End Sub

        ''' <summary>Prints the texts of the label's objects, a line each, on the printer; no copies prints nothing.</summary>
        Public Sub Print(printer As IPrinter, printParams As IPrintParams) Implements ILabel.Print
            If printParams.Copies < 1 Then Return
            Dim lines As String() = GetObjectNames().Select(Function(n) GetObjectText(n)).ToArray()
            Using document As New PrintDocument()
                document.PrinterSettings.PrinterName = printer.Name
                document.PrinterSettings.Copies = CShort(printParams.Copies)
                document.DocumentName = printParams.JobTitle
                AddHandler document.PrintPage,
                    Sub(sender, e)
                        Using font As New Font(FontFamily.GenericSansSerif, 10)
                            e.Graphics.DrawString(String.Join(Environment.NewLine, lines), font, Brushes.Black, e.MarginBounds.Location)
                        End Using
                    End Sub
                document.Print()
            End Using
        End Sub
    End Class

End Namespace
