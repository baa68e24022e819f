Imports System.Reflection

''' <summary>
''' Installs AssemblyResolve handlers that serve an assembly stored as a manifest resource.
''' </summary>
Friend NotInheritable Class Assemblies

    Private Shared ReadOnly loadedAssembly As Assembly

    ''' <summary>
    ''' The handlers go in before the Load call because resolving that name relies on them.
    ''' </summary>
    Shared Sub New()
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf ResolveFromLoadedAssembly
        ' Registered second, so it is consulted only when ResolveFromLoadedAssembly returns
        ' Nothing.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf CurrentDomain_AssemblyResolve

        Dim assem As Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim resName As String = GetResourceName(assem)
        loadedAssembly = System.Reflection.Assembly.Load(resName)
    End Sub


    ''' <summary>
    ''' Call before any type from the embedded assembly is used.
    ''' </summary>
    Friend Shared Sub Initialize()
        ' Does nothing. Only used to make sure the Shared constructor is executed.
    End Sub

    Private Shared Function CurrentDomain_AssemblyResolve(ByVal sender As Object, _
                                                          ByVal args As ResolveEventArgs) _
        As System.Reflection.Assembly

        ' Get the Name of the executing Assembly.
        Dim assem As Assembly = System.Reflection.Assembly.GetExecutingAssembly()

        Dim resFileName As String = GetResourceName(assem)

        ' If the Calling Asssembly wants the one we have, send it.
        ' (We'll actually look for more than just the passed in Assembly
        '  full name because a bug in the AssemblyName class sometimes
        '  leaves off the PublicKeyToken.)
        If args.Name.StartsWith(resFileName) Then
            Dim manifestResourceStream As IO.Stream = assem.GetManifestResourceStream(resFileName)
            Dim buf As Byte() = ResourceDecoder.Decode(97L, manifestResourceStream)
            ' Loaded from memory, so the assembly has no file location.
            Return System.Reflection.Assembly.Load(buf)
        End If

        ' Nothing lets other handlers or the normal load failure take over.
        Return Nothing
    End Function

    Private Shared Function GetResourceName(ByVal asm As System.Reflection.Assembly) _
        As String

        Dim fullName As String = asm.FullName

        Dim index As Integer = fullName.IndexOf(","c)
        If index >= 0 Then
            fullName = fullName.Substring(0, index)
        End If


        Return fullName & "&"c

    End Function

    Private Shared Function ResolveFromLoadedAssembly(ByVal sender As Object, _
                                                      ByVal args As ResolveEventArgs) _
        As System.Reflection.Assembly

        If loadedAssembly IsNot Nothing Then
            For Each resourceName As String In loadedAssembly.GetManifestResourceNames()
                If String.Equals(resourceName, args.Name) Then
                    Return loadedAssembly
                End If
            Next
            Return Nothing
        End If

        ' Reached only before the constructor's Load finishes; Nothing passes the request to
        ' the next handler.
        Return loadedAssembly
    End Function
End Class
