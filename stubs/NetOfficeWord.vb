' Stand-in for NetOffice's Word automation (NetOffice.WordApi), which drives Microsoft Word. Word is
' a host program that isn't here: this plain stand-in lets the code run. Opening a document checks
' that its file is there, as Word would; the document remembers the printer and the copies that
' were printed out, and nothing reaches a printer.
' Only the members the program uses are here.
Imports System.IO

Namespace NetOffice.WordApi

    ''' <summary>A Word session.</summary>
    Public Class Application
        Implements IDisposable

        Public Sub New()
            Documents = New Documents(Me)
        End Sub

        Public ReadOnly Property Documents As Documents

        ''' <summary>The printer the documents print on.</summary>
        Public Property ActivePrinter As String = ""

        ''' <summary>Ends the session and closes its documents.</summary>
        Public Sub Quit()
            For Each document As Document In Documents.Open_.ToArray()
                document.Close()
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Quit()
        End Sub
    End Class

    ''' <summary>The open documents of a Word session.</summary>
    Public Class Documents
        Private ReadOnly _application As Application
        Friend ReadOnly Open_ As New List(Of Document)

        Friend Sub New(application As Application)
            _application = application
        End Sub

        ''' <summary>Opens a document file; a missing file throws, as in Word.</summary>
        Public Function Open(fileName As String) As Document
            Dim path As String = fileName.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not File.Exists(path) Then Throw New FileNotFoundException("The document could not be found.", fileName)
            Dim document As New Document() With {.FullName = path, .Application = _application}
            Open_.Add(document)
            Return document
        End Function
    End Class

    ''' <summary>A Word document.</summary>
    Public Class Document
        Implements IDisposable

        ''' <summary>The document's file.</summary>
        Public Property FullName As String = ""
        Public Property Application As Application
        ''' <summary>The printer of each copy printed out.</summary>
        Public ReadOnly Property PrintedOn As New List(Of String)

        ''' <summary>Prints the document on the session's active printer: recorded, not printed.</summary>
        Public Sub PrintOut()
            PrintedOn.Add(If(Application?.ActivePrinter, ""))
        End Sub

        Public Sub Close()
            Application?.Documents.Open_.Remove(Me)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
