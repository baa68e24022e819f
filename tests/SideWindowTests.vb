Imports A

''' <summary>
''' The side windows that read or write the main window's settings.
''' </summary>
Public Class SideWindowTests

    <Fact>
    Public Sub LiquidTabDosageInItsThreeCases()
        Using f As New ZQ()
            f.Show()
            f.ExistingSizeMl.Value = 100
            f.ExistingNicMg.Value = 18
            f.DesiredNicMg.Value = 12
            f.Button1.PerformClick()
            Assert.Equal("Amount of Nic", f.AddWhat.Text)
            Assert.Equal("50ml", f.AddThis.Text)
            f.ExistingNicMg.Value = 24
            f.DesiredNicMg.Value = 18
            Assert.Null(MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
            Assert.Equal("33.33ml", f.AddThis.Text)
            f.DesiredNicMg.Value = 0
            Assert.Equal("A desired strength of 0 cannot be reached by adding nic.", MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
            f.DesiredNicMg.Value = 12
            f.ExistingNicMg.Value = 6
            f.ExistingBaseMg.Value = 100
            f.NumericUpDown1.Value = 1
            f.Button1.PerformClick()
            Assert.Equal("Amount to Add to Base:", f.AddWhat.Text)
            Assert.Equal("6.82ml", f.AddThis.Text)
            Assert.Equal("6.82mg", f.AddThisG.Text)
            f.ExistingSizeMl.Value = 1000
            f.Button1.PerformClick()
            Assert.Equal("68.18ml", f.AddThis.Text)
            f.ExistingBaseMg.Value = 10
            Assert.Equal("This Product requires a Large Bottle and Small Bottle to achieve this change. Please call out factory",
                         MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
            Assert.Equal("0ml", f.AddThis.Text)
        End Using
    End Sub

    ' Shows the window and gives the exception its opening failed with: Mono throws it from Show,
    ' or for an auto-sized window hands it to Application.ThreadException.
    Friend Shared Function OpeningFailure(f As Form) As Exception
        MessageBoxWatcher.QuietProgramThreadHandler()
        Dim failure As Exception = Nothing
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
        AddHandler Application.ThreadException, handler
        Try
            f.Show()
        Catch ex As Exception
            failure = ex
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Return failure
    End Function

    ' A click on a list's column header, as the list raises it.
    Private Shared Sub ClickColumn(list As ListView, column As Integer)
        GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(list, {New ColumnClickEventArgs(column)})
    End Sub

    Private Shared Function Column(list As ListView, index As Integer) As String()
        Return list.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(index).Text).ToArray()
    End Function

    <Fact>
    Public Sub ActiveGrindersListRemovesFinishedAndSorts()
        Using f As New KM()
            ' Opening reads the main window's flags, and the main window can't be made here, so
            ' the saved list is not read; the buttons work on the rows the list has.
            OpeningFailure(f)
            f.Steeps.Items.Add(New ListViewItem({"B2", "1/2/2030 10:00:00 AM", "90", "40", ""}))
            f.Steeps.Items.Add(New ListViewItem({"A1", "1/1/2030 10:00:00 AM", "45", "0", "FINISHED"}))
            f.Steeps.Items.Add(New ListViewItem({"C3", "1/3/2030 10:00:00 AM", "10", "5", ""}))
            f.Button2.PerformClick()
            Assert.Equal({"B2", "C3"}, Column(f.Steeps, 0))
            ClickColumn(f.Steeps, 2)
            Assert.Equal({"10", "90"}, Column(f.Steeps, 2))
            ClickColumn(f.Steeps, 2)
            Assert.Equal({"90", "10"}, Column(f.Steeps, 2))
        End Using
    End Sub

    <Fact>
    Public Sub AddBatchPutsTheBatchOnTheSteepingListAfterItsChecks()
        Dim steeps = Global.A.My.MyProject.Forms.KM.Steeps
        Using f As New DM()
            f.Show()
            Assert.Equal("Press OK To Accept or Cance To Cancel", MessageBoxWatcher.TextShownBy(Sub() f.btnOK.PerformClick()))
            f.txtRecipeName.Text = "LEMON TART"
            f.DateTimePicker.Value = Date.Today.AddDays(-25)
            Assert.Equal("Mix Date Cannot Be Less Than 7 Days From Now", MessageBoxWatcher.TextShownBy(Sub() f.btnOK.PerformClick()))
            Assert.True(f.Visible)
            f.DateTimePicker.Value = Date.Today
            f.btnOK.PerformClick()
            Assert.False(f.Visible)
        End Using
        Dim added = steeps.Items.Cast(Of ListViewItem)().Single()
        Assert.Equal({"LEMON TART", Date.Today.ToShortDateString(), "30", "30", ">3"}, added.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        Using f As New DM()
            f.Show()
            f.txtRecipeName.Text = "LEMON TART"
            Assert.Equal("Recipe Name Has To Be Different From Previous Batches", MessageBoxWatcher.TextShownBy(Sub() f.btnOK.PerformClick()))
        End Using
        Assert.Equal(1, steeps.Items.Count)
        Global.A.My.MyProject.Forms.KM = Nothing
    End Sub

    <Fact>
    Public Sub LargeNotesStylesTheSelectedText()
        Using f As New PQ()
            ' Opening copies the main window's notes in, and each change of the text marks them
            ' changed on the main window, which can't be made here.
            OpeningFailure(f)
            Record.Exception(Sub() f.BigNotes.Text = "Hello world")
            f.BigNotes.Select(0, 5)
            f.txtBold.PerformClick()
            f.Button13.PerformClick()
            Assert.True(f.BigNotes.SelectionFont.Bold AndAlso f.BigNotes.SelectionFont.Italic)
            f.txtBold.PerformClick()
            Assert.False(f.BigNotes.SelectionFont.Bold)
            Assert.True(f.BigNotes.SelectionFont.Italic)
            f.BigNotes.Select(6, 5)
            Assert.False(f.BigNotes.SelectionFont.Italic)
            f.Button14.PerformClick()
            Assert.True(f.BigNotes.SelectionFont.Strikeout)
            ' A date put in keeps the styles around it.
            f.BigNotes.Select(5, 0)
            Record.Exception(Sub() f.InsertDateToolStripMenuItem.PerformClick())
            f.BigNotes.Select(1, 1)
            Assert.True(f.BigNotes.SelectionFont.Italic)
            f.Button12.PerformClick()
            Assert.True(f.BigNotes.ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub FlavorListGivesTheAmountsForTheBottleAndSorts()
        Using f As New ShowFlavors()
            ' Opening reads the flavours and amounts from the main window, which can't be made
            ' here: the rows are given as opening would make them (flavour, share, amount).
            OpeningFailure(f)
            Dim names = {"Vanilla", "Apple", "Mango"}, shares = {"20.00", "30.00", "50.00"}
            For i As Integer = 0 To 19
                f.lstFlavors.Items.Add(New ListViewItem(If(i < 3, {names(i), shares(i), "0.0"}, {"", "0.0", "0.0"})))
            Next
            f.numBottleSize.Value = 100
            Assert.Equal({"20.00", "30.00", "50.00", "0.0"}, Column(f.lstFlavors, 2).Take(4))
            Assert.Equal("100 ml", f.lblActualTotal.Text)
            ClickColumn(f.lstFlavors, 0)
            Assert.Equal({"Apple", "Mango", "Vanilla"}, Column(f.lstFlavors, 0).Skip(17))
            ClickColumn(f.lstFlavors, 0)
            Assert.Equal({"Vanilla", "Mango", "Apple"}, Column(f.lstFlavors, 0).Take(3))
        End Using
    End Sub

    <Fact>
    Public Sub InventoryPickListKeepsItsFixedRowsAndNeedsARow()
        Using f As New UA()
            ' Opening fills the list from the database the main window names, which can't be made
            ' here (and the inventory's SQL is in the encoded tables).
            OpeningFailure(f)
            Assert.Equal("Error. Cannot insert record without selecting a record to start from first",
                         MessageBoxWatcher.TextShownBy(Sub() f.btnInsert.PerformClick()))
            For Each name In {"Lemon", "Tartaric Acid Powder 25kg", "Lime"}
                Dim row = f.InvDBDataset1.IngredientsInventory.NewRow()
                row("IngredientName") = name
                row("AmountAvailable") = 1
                row("LastUsedOn") = ""
                f.InvDBDataset1.IngredientsInventory.Rows.Add(row)
            Next
            f.SearchControl1.Text = "lem"
            Assert.Equal({"Lemon", "Tartaric Acid Powder 25kg"}, {0, 1}.Select(Function(h) f.GridView1.GetRowCellDisplayText(h, "IngredientName")))
            Assert.Equal(-1, f.GridView1.GetDataSourceRowIndex(2))
            Assert.Equal(1, f.GridView1.GetDataSourceRowIndex(1))
        End Using
    End Sub
    ' A DYMO label file with a text object for each name.
    Private Shared Function LabelFile(ParamArray names As String()) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "fw-" & Guid.NewGuid().ToString("N") & ".label")
        IO.File.WriteAllText(path, "<DieCutLabel Version=""8.0"">" & String.Concat(names.Select(Function(n) "<ObjectInfo><TextObject><Name>" & n & "</Name><StyledText><Element><String>?</String></Element></StyledText></TextObject><Bounds X=""0"" /></ObjectInfo>")) & "</DieCutLabel>")
        Return path
    End Function

    <Fact>
    Public Sub LabelWriterFillsTheFourLinesOfTheLabel()
        Using f As New FW()
            f.Show()
            ' The label printers are the DYMO LabelWriters installed here: none.
            Assert.Equal(0, f.LabelWriterCmb.Items.Count)
            Assert.Equal("Where template?", MessageBoxWatcher.TextShownBy(Sub() f.PrintLabelBtn.PerformClick()))
            Dim shown = BatchesTests.Answer(Sub() f.Button7.PerformClick(), f.OpenFileDialog1, LabelFile("Text1", "Address"))
            Assert.Equal("Have Multiple Addresses, check Administrator. Labels Will NOT print", shown.Single())
            Dim notALabel = IO.Path.GetTempFileName()
            Assert.StartsWith("There is a problem opening your label template", BatchesTests.Answer(Sub() f.Button7.PerformClick(), f.OpenFileDialog1, notALabel).Single())
            BatchesTests.Answer(Sub() f.Button7.PerformClick(), f.OpenFileDialog1, LabelFile("Text1", "Text2", "Text3", "Text4"))
            ' The recipe name and PG/VG lines read the main window, which can't be made here.
            f.RecLineNone.Checked = True
            f.PGVGLineNone.Checked = True
            f.TextLine1.Checked = True
            f.TextLineText.Text = "  Batch 7 "
            Assert.Equal("Labels Printed Sucessfully", MessageBoxWatcher.TextShownBy(Sub() f.PrintLabelBtn.PerformClick()))
            Dim label = CType(GetType(FW).GetField("mLabel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DYMO.Label.Framework.ILabel)
            Assert.Equal({"Batch 7", "", CStr(Today), ""}, label.GetObjectNames().Select(Function(n) label.GetObjectText(n)))
        End Using
    End Sub
End Class
