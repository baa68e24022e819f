' Handles files dragged onto the form: ASW allows a move drop only when the first path matches one
' of two NotQZA.A patterns, and CSW imports that path and then passes the form to ClQZA.A.
Imports ShaperRater
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "General"


#End Region

#Region "Import Drag N Drop"
    Private Sub CSW(C As Object, A As System.Windows.Forms.DragEventArgs)
        If A.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim P As String(), importer As New XZA, loader As New ClQZA
            P = DirectCast(A.Data.GetData(DataFormats.FileDrop), String())
            ' Only the first dropped path is checked. The pattern it matches decides whether KIA
            ' or QLA is cleared before the import.
            If P(0) Like NotQZA.A(0) Then
                KIA = False
                ' The checkbox takes the result that importer.G returns for that path.
                chkAutoInv.Checked = importer.G(P(0))
                loader.A(Me)
            ElseIf P(0) Like NotQZA.A(1) Then
                QLA = False
                chkAutoInv.Checked = importer.G(P(0))
                loader.A(Me)
            End If
        End If
    End Sub

    Private Sub ASW(C As Object, A As System.Windows.Forms.DragEventArgs)
        Dim P As String()

        P = DirectCast(A.Data.GetData(DataFormats.FileDrop), String())
        If A.Data.GetDataPresent(DataFormats.FileDrop) Then
            If P(0) Like NotQZA.A(0) Then
                A.Effect = DragDropEffects.Move
            ElseIf P(0) Like NotQZA.A(1) Then
                A.Effect = DragDropEffects.Move
            Else
                ' Any other first path gets no effect, so the drop is refused.
                A.Effect = DragDropEffects.None
            End If
        End If
    End Sub

#End Region

End Class
