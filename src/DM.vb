''' <summary>
''' Adds a batch row to the Steeps list view on the KM form once the recipe name and mix date pass
''' checks. The name can be typed, copied from the AM form's txtRecName box, or read from the
''' FormulaName item of a chosen XML recipe file. OK turns away an empty name or "123", a name
''' already in Steeps, and a press date seven or fewer days away. Load sets the date to today and
''' ties Enter and Escape to OK and Cancel.
''' </summary>
Public NotInheritable Class DM
    Sub New()
        MyClass.InitializeComponent()


    End Sub


    Private Sub DM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DateTimePicker.Value = Date.Today
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An empty name or the text "123" falls to the last message and leaves the form open.
        If Me.txtRecipeName.Text <> "" And Me.txtRecipeName.Text <> "123" Then

            ' FindItemWithText matches items whose text begins with the given name, so such a
            ' prefix also counts as a previous batch.
            If My.Forms.KM.Steeps.FindItemWithText(Me.txtRecipeName.Text) Is Nothing Then
                ' The press date is the mix date plus the steep days, and DaysLeft is the whole
                ' days from today to it, with any part day dropped. Example: mix date 25 days before
                ' today and 30 steep days gives 5, which is turned away here.
                Dim PressDate As Date = DateAdd(DateInterval.Day, Me.numDaysToSteep.Value, Me.DateTimePicker.Value)
                Dim Diff As TimeSpan = (PressDate - Date.Today)
                Dim DaysLeft As Integer = Diff.Days
                If (DaysLeft <= 7) Then
                    Dim result As MsgBoxResult = MsgBox("Mix Date Cannot Be Less Than 7 Days From Now", MsgBoxStyle.OkOnly)
                    Return
                Else


                    ' The new row is fetched again by its last index, so the subitems follow this
                    ' order: mix date, steep days, days left, then a "<=3" or ">3" flag.
                    Dim lvi2 As System.Windows.Forms.ListViewItem = My.Forms.KM.Steeps.Items.Add(Me.txtRecipeName.Text)
                    Dim l As Integer = (My.Forms.KM.Steeps.Items.Count - 1)
                    My.Forms.KM.Steeps.Items(l).SubItems.Add(Me.DateTimePicker.Value.Date.ToShortDateString)
                    My.Forms.KM.Steeps.Items(l).SubItems.Add(Me.numDaysToSteep.Value)
                    My.Forms.KM.Steeps.Items(l).SubItems.Add(DaysLeft.ToString)
                    If (DaysLeft <= 3) Then
                        My.Forms.KM.Steeps.Items(l).SubItems.Add("<=3")
                    Else
                        My.Forms.KM.Steeps.Items(l).SubItems.Add(">3")
                    End If

                End If
            Else
                Dim result As MsgBoxResult = MsgBox("Recipe Name Has To Be Different From Previous Batches", MsgBoxStyle.OkOnly)
            End If
            ' Closing follows both a new row and the duplicate message, but not the date
            ' rejection, which returns early.
            Me.Close()

        Else
            Dim result As MsgBoxResult = MsgBox("Press OK To Accept or Cance To Cancel", MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty AM name box leaves the current name as it is.
        If My.Forms.AM.txtRecName.Text <> "" Then
            Me.txtRecipeName.Text = My.Forms.AM.txtRecName.Text
        End If
    End Sub

    Private Sub btnGetNameFromRecipeFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetNameFromRecipeFile.Click
        If Me.OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Dim dummydoc As New System.Xml.XmlDocument


            ' A blank name or "openFileDialog1" counts as no file chosen.
            If Me.OpenFileDialog.FileName = "" Or Me.OpenFileDialog.FileName = "openFileDialog1" Then
                Dim result As MsgBoxResult = MsgBox("No File Name Loaded" & vbCrLf & "Try Another File", MsgBoxStyle.OkOnly)
                Return
            Else
                Try

                    ' A fresh document is loaded from the file and its FormulaName item fills the
                    ' name box; any exception is reported and logged instead.
                    dummydoc = OpenNewXmlDocument()
                    LoadXMLFile(dummydoc, Me.OpenFileDialog.FileName)
                    Dim FieldName As String = GetItemFromXML(dummydoc, "FormulaName")

                    Me.txtRecipeName.Text = FieldName

                Catch ex As Exception
                    Dim result As MsgBoxResult = MsgBox("Cant Seem to Load this recipe file!", MsgBoxStyle.OkOnly)
                    Utilities.LogError("Loading Batch Formula", ex)
                    HideSplash()
                    Return
                End Try

            End If
        End If
    End Sub

    Private Sub txtRecipeName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecipeName.TextChanged

    End Sub

    Private Sub DateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker.ValueChanged

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes without touching Steeps.
        Me.Close()
    End Sub

End Class
