Imports System.IO
Imports VistaDB.DDA
Imports VistaDB.Provider

''' <summary>
''' Makes a database file that doesn't exist yet from the schema shipped with the program:
''' Schema\&lt;file name&gt;.sql, embedded as the resource Schema.&lt;file name&gt;.sql (JuiceLedger,
''' JuiceSales, JuiceGrinder2012), so that the adapters' SQL has the tables it reads and writes.
''' </summary>
Friend NotInheritable Class DatabaseSchema

    ''' <summary>
    ''' Creates fileName with the tables of its schema unless the file exists. A backslash in the
    ''' name is a folder separator, as everywhere in the program.
    ''' </summary>
    Friend Shared Sub CreateIfMissing(fileName As String)
        fileName = fileName.Replace("\"c, Path.DirectorySeparatorChar)
        If File.Exists(fileName) Then Return
        Dim schema As String = ReadSchema(Path.GetFileNameWithoutExtension(fileName))
        Using administration As IVistaDBDDA = VistaDBEngine.Connections.OpenDDA()
            administration.CreateDatabase(fileName, False, Nothing, 0, 0, False).Dispose()
        End Using
        Try
            Using connection As New VistaDBConnection("Data Source=" & fileName)
                connection.Open()
                For Each statement As String In schema.Split(";"c)
                    If statement.Trim() = "" Then Continue For
                    Using command As New VistaDBCommand(statement, connection)
                        command.ExecuteNonQuery()
                    End Using
                Next
            End Using
        Catch
            ' A file without its tables would pass for a database next time: it goes.
            File.Delete(fileName)
            Throw
        End Try
    End Sub

    ''' <summary>The CREATE TABLE statements of one database file, without the comment lines.</summary>
    Private Shared Function ReadSchema(databaseName As String) As String
        Using stream As Stream = GetType(DatabaseSchema).Assembly.GetManifestResourceStream("Schema." & databaseName & ".sql")
            If stream Is Nothing Then Throw New ArgumentException("The program has no schema for the database " & databaseName & ".")
            Using reader As New StreamReader(stream)
                Return String.Join(vbLf, reader.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.None).Where(Function(line) Not line.TrimStart().StartsWith("--")))
            End Using
        End Using
    End Function

End Class
