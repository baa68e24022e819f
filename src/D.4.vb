' Event handlers for part of form D. LoadLists fills ListView1, ListCustom and ListManage with
' rows and subitems, and sets the text of thirteen combo boxes, using values from R, Rs and
' GetCustomFieldName. It then sets the shared NoBulk flag to True. GoEditables checks three
' conditions in turn before opening QuotingMethodPage: the key setting, a duplicate scan on the
' product ID, and NoBulk. The remaining handlers hide this form, show the company's bulk product,
' open the fields and managers forms modally, or open a support link.
Imports A.V
Imports LogicNP.CryptoLicensing
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Imports DevExpress
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports PrintableListView

Imports NetOffice
Imports NetOffice.ExcelApi
Imports NetOffice.WordApi
Imports NetOffice.ExcelApi.Enums
Imports NetOffice.WordApi.Enums
Imports Microsoft.Win32
Imports NetOffice.ExcelApi.Tools
Imports CompressLib

Partial Public NotInheritable Class D
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Late-bound flag read by GoEditables. In this file only LoadLists assigns it, always to True.
    ''' Before that it holds Nothing, and Nothing does not compare equal to True in the late-bound
    ''' "=" test, so GoEditables does not stop on it.
    ''' </summary>
    Public NoBulk As Object

    ''' <summary>
    ''' Hides rather than closes, so the form instance keeps its list contents and the NoBulk value
    ''' for the next time it is shown.
    ''' </summary>
    Private Sub HideForm(sender As System.Object, e As System.EventArgs)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Copies the company's BulkProduct into cBulkProd as a string. Refresh repaints the control at
    ''' once instead of waiting for the next paint message.
    ''' </summary>
    Private Sub ShowBulkProduct(sender As System.Object, e As System.EventArgs)
        cBulkProd.Text = CStr(A.V.L.Company.BulkProduct)
        cBulkProd.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the list and combo contents. No list is cleared first, so each call appends another
    ''' full set of rows to whatever ListView1, ListCustom and ListManage already hold.
    ''' </summary>
    Private Sub LoadLists(sender As System.Object, e As System.EventArgs)
        ' sets the location and text of the progress bar
        PBar1.Location = New System.Drawing.Point(15, 600)
        ' The bar must be added to the form's Controls to be drawn. Setting Location alone only
        ' fixes where it will appear once added.
        Me.Controls.Add(PBar1)
        PBar1.ShowPanel = True
        PBar1.Text = ""

        ' Hides Button2 and GroupBox12 and shows GroupBox14, switching which group of controls the
        ' user sees while the lists load.
        Button2.Visible = False
        GroupBox12.Visible = False
        GroupBox14.Visible = True


        ' Forces an immediate repaint so the layout changes and the progress bar appear before the
        ' long run of list additions below blocks the UI thread.
        Me.Refresh()
        cbUOM.Width = 75

        'Hidden editonly fields
        Dim I6 As ListViewItem = ListView1.Items.Add(R(16487))
        ' The four items are added in this order, so their index in ListView1 follows it. Code
        ' that reads items by index depends on it.
        Dim I7 As ListViewItem = ListView1.Items.Add(R(16504))
        Dim I8 As ListViewItem = ListView1.Items.Add(R(16509))
        Dim I9 As ListViewItem = ListView1.Items.Add(R(16514))

        'custom Fields
        Dim cs1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs1"))
        ' Thirty-two custom field rows are added in a fixed key order: cs1 to cs9, cd1 to cd4, ci1
        ' to ci4, clg1 to clg3, ct1 to ct4, cb1 to cb4, then cq1 to cq4. A row's index in
        ' ListCustom therefore identifies its key. Inserting or reordering a key shifts the index
        ' of every later row.
        Dim cs2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs2"))
        Dim cs3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs3"))
        Dim cs4 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs4"))
        Dim cs5 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs5"))
        Dim cs6 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs6"))
        Dim cs7 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs7"))
        Dim cs8 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs8"))
        Dim cs9 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cs9"))
        Dim cd1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cd1"))
        Dim cd2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cd2"))
        Dim cd3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cd3"))
        Dim cd4 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cd4"))
        Dim ci1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ci1"))
        Dim ci2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ci2"))
        Dim ci3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ci3"))
        Dim ci4 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ci4"))
        Dim clg1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "clg1"))
        Dim clg2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "clg2"))
        Dim clg3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "clg3"))
        Dim ct1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ct1"))
        Dim ct2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ct2"))
        Dim ct3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ct3"))
        Dim ct4 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "ct4"))
        Dim cb1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cb1"))
        Dim cb2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cb2"))
        Dim cb3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cb3"))
        Dim cb4 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cb4"))

        ' The cq rows come last, at indexes 28 to 31, after the 28 rows before them.
        Dim cq1 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cq1"))
        Dim cq2 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cq2"))
        Dim cq3 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cq3"))
        Dim cq4 As ListViewItem = ListCustom.Items.Add(GetCustomFieldName(A.V.L.Company, "cq4"))


        ' Twenty-five ListManage rows are added, with keys rising by 4 from 16056 for MP1 to 16152
        ' for MP25. The subitem keys below carry on the same step of 4, starting at 16156.
        Dim MP1 As ListViewItem = ListManage.Items.Add(R(16056))
        Dim MP2 As ListViewItem = ListManage.Items.Add(R(16060))
        Dim MP3 As ListViewItem = ListManage.Items.Add(R(16064))
        Dim MP4 As ListViewItem = ListManage.Items.Add(R(16068))
        Dim MP5 As ListViewItem = ListManage.Items.Add(R(16072))
        Dim MP6 As ListViewItem = ListManage.Items.Add(R(16076))
        Dim MP7 As ListViewItem = ListManage.Items.Add(R(16080))
        Dim MP8 As ListViewItem = ListManage.Items.Add(R(16084))
        Dim MP9 As ListViewItem = ListManage.Items.Add(R(16088))
        Dim MP10 As ListViewItem = ListManage.Items.Add(R(16092))
        Dim MP11 As ListViewItem = ListManage.Items.Add(R(16096))
        Dim MP12 As ListViewItem = ListManage.Items.Add(R(16100))
        Dim MP13 As ListViewItem = ListManage.Items.Add(R(16104))
        Dim MP14 As ListViewItem = ListManage.Items.Add(R(16108))
        Dim MP15 As ListViewItem = ListManage.Items.Add(R(16112))
        Dim MP16 As ListViewItem = ListManage.Items.Add(R(16116))
        Dim MP17 As ListViewItem = ListManage.Items.Add(R(16120))
        Dim MP18 As ListViewItem = ListManage.Items.Add(R(16124))
        Dim MP19 As ListViewItem = ListManage.Items.Add(R(16128))
        Dim MP20 As ListViewItem = ListManage.Items.Add(R(16132))
        Dim MP21 As ListViewItem = ListManage.Items.Add(R(16136))
        Dim MP22 As ListViewItem = ListManage.Items.Add(R(16140))
        Dim MP23 As ListViewItem = ListManage.Items.Add(R(16144))
        Dim MP24 As ListViewItem = ListManage.Items.Add(R(16148))
        Dim MP25 As ListViewItem = ListManage.Items.Add(R(16152))

        ' Add SubItems to MP1
        Dim lvsi1 As ListViewItem.ListViewSubItem
        ' Subitems fill the columns after the item's own text, in the order they are added. MP1
        ' gets three, filling columns 1 to 3, and they show only if ListManage has that many
        ' columns in Details view.
        lvsi1 = MP1.SubItems.Add(Rs(16156))
        Dim lvsi2 As ListViewItem.ListViewSubItem
        lvsi2 = MP1.SubItems.Add(Rs(16160))
        Dim lvsi3 As ListViewItem.ListViewSubItem
        lvsi3 = MP1.SubItems.Add(Rs(16164))
        ' Add SubItems to MP2
        Dim lvsi1a As ListViewItem.ListViewSubItem
        ' MP2 follows MP1's pattern with the next three keys: 16168, 16172 and 16176, still
        ' stepping by 4.
        lvsi1a = MP2.SubItems.Add(Rs(16168))
        Dim lvsi2a As ListViewItem.ListViewSubItem
        lvsi2a = MP2.SubItems.Add(Rs(16172))
        Dim lvsi3a As ListViewItem.ListViewSubItem
        lvsi3a = MP2.SubItems.Add(Rs(16176))
        ' Add SubItems to MP3
        Dim lvsi1b As ListViewItem.ListViewSubItem
        ' MP3 takes keys 16180 to 16188, the last row with three subitems.
        lvsi1b = MP3.SubItems.Add(Rs(16180))
        Dim lvsi2b As ListViewItem.ListViewSubItem
        lvsi2b = MP3.SubItems.Add(Rs(16184))
        Dim lvsi3b As ListViewItem.ListViewSubItem
        lvsi3b = MP3.SubItems.Add(Rs(16188))
        ' Add SubItems to MP4
        Dim lvsi1c As ListViewItem.ListViewSubItem
        lvsi1c = MP4.SubItems.Add(Rs(16192))
        Dim lvsi2c As ListViewItem.ListViewSubItem
        lvsi2c = MP4.SubItems.Add(Rs(16196))
        Dim lvsi3c As ListViewItem.ListViewSubItem
        lvsi3c = MP4.SubItems.Add(Rs(16200))
        ' Add SubItems to MP5
        Dim lvsi1d As ListViewItem.ListViewSubItem
        ' From MP5 on, each row gets four subitems, filling columns 1 to 4. MP5 starts at 16204,
        ' which is MP4's last key, 16200, plus 4.
        lvsi1d = MP5.SubItems.Add(Rs(16204))
        Dim lvsi2d As ListViewItem.ListViewSubItem
        lvsi2d = MP5.SubItems.Add(Rs(16208))
        Dim lvsi3d As ListViewItem.ListViewSubItem
        lvsi3d = MP5.SubItems.Add(Rs(16212))
        Dim lvsi4d As ListViewItem.ListViewSubItem
        lvsi4d = MP5.SubItems.Add(Rs(16216))
        ' Add SubItems to MP6
        Dim lvsi1e As ListViewItem.ListViewSubItem
        ' MP6 continues at 16220, four above MP5's last key of 16216. Each later row starts 16
        ' above the previous row's first key.
        lvsi1e = MP6.SubItems.Add(Rs(16220))
        Dim lvsi2e As ListViewItem.ListViewSubItem
        lvsi2e = MP6.SubItems.Add(Rs(16224))
        Dim lvsi3e As ListViewItem.ListViewSubItem
        lvsi3e = MP6.SubItems.Add(Rs(16228))
        Dim lvsi4e As ListViewItem.ListViewSubItem
        lvsi4e = MP6.SubItems.Add(Rs(16232))
        ' Add SubItems to MP7
        Dim lvsi1f As ListViewItem.ListViewSubItem
        ' MP7 begins at 16236. The rule is 16204 + 16 × (row − 5) for rows 5 to 25, so for MP7 it
        ' is 16204 + 32.
        lvsi1f = MP7.SubItems.Add(Rs(16236))
        Dim lvsi2f As ListViewItem.ListViewSubItem
        lvsi2f = MP7.SubItems.Add(Rs(16240))
        Dim lvsi3f As ListViewItem.ListViewSubItem
        lvsi3f = MP7.SubItems.Add(Rs(16244))
        Dim lvsi4f As ListViewItem.ListViewSubItem
        lvsi4f = MP7.SubItems.Add(Rs(16248))
        ' Add SubItems to MP8
        Dim lvsi1g As ListViewItem.ListViewSubItem
        ' MP8 begins at 16252, which is 16204 + 16 × 3.
        lvsi1g = MP8.SubItems.Add(Rs(16252))
        Dim lvsi2g As ListViewItem.ListViewSubItem
        lvsi2g = MP8.SubItems.Add(Rs(16256))
        Dim lvsi3g As ListViewItem.ListViewSubItem
        lvsi3g = MP8.SubItems.Add(Rs(16260))
        Dim lvsi4g As ListViewItem.ListViewSubItem
        lvsi4g = MP8.SubItems.Add(Rs(16264))
        ' Add SubItems to MP9
        Dim lvsi1h As ListViewItem.ListViewSubItem
        ' MP9 begins at 16268. Adding or removing a subitem in any earlier row would break the
        ' step-of-4 sequence for every row after it.
        lvsi1h = MP9.SubItems.Add(Rs(16268))
        Dim lvsi2h As ListViewItem.ListViewSubItem
        lvsi2h = MP9.SubItems.Add(Rs(16272))
        Dim lvsi3h As ListViewItem.ListViewSubItem
        lvsi3h = MP9.SubItems.Add(Rs(16276))
        Dim lvsi4h As ListViewItem.ListViewSubItem
        lvsi4h = MP9.SubItems.Add(Rs(16280))
        ' Add SubItems to MP10
        Dim lvsi1i As ListViewItem.ListViewSubItem
        ' MP10 begins at 16284, which is 16204 + 16 × 5.
        lvsi1i = MP10.SubItems.Add(Rs(16284))
        Dim lvsi2i As ListViewItem.ListViewSubItem
        lvsi2i = MP10.SubItems.Add(Rs(16288))
        Dim lvsi3i As ListViewItem.ListViewSubItem
        lvsi3i = MP10.SubItems.Add(Rs(16292))
        Dim lvsi4i As ListViewItem.ListViewSubItem
        lvsi4i = MP10.SubItems.Add(Rs(16296))
        ' Add SubItems to MP11
        Dim lvsi1j As ListViewItem.ListViewSubItem
        lvsi1j = MP11.SubItems.Add(Rs(16300))
        Dim lvsi2j As ListViewItem.ListViewSubItem
        lvsi2j = MP11.SubItems.Add(Rs(16304))
        Dim lvsi3j As ListViewItem.ListViewSubItem
        lvsi3j = MP11.SubItems.Add(Rs(16308))
        Dim lvsi4j As ListViewItem.ListViewSubItem
        lvsi4j = MP11.SubItems.Add(Rs(16312))
        ' Add SubItems to MP12
        Dim lvsi1k As ListViewItem.ListViewSubItem
        lvsi1k = MP12.SubItems.Add(Rs(16316))
        Dim lvsi2k As ListViewItem.ListViewSubItem
        lvsi2k = MP12.SubItems.Add(Rs(16320))
        Dim lvsi3k As ListViewItem.ListViewSubItem
        lvsi3k = MP12.SubItems.Add(Rs(16324))
        Dim lvsi4k As ListViewItem.ListViewSubItem
        lvsi4k = MP12.SubItems.Add(Rs(16328))
        ' Add SubItems to MP13
        Dim lvsi1l As ListViewItem.ListViewSubItem
        lvsi1l = MP13.SubItems.Add(Rs(16332))
        Dim lvsi2l As ListViewItem.ListViewSubItem
        lvsi2l = MP13.SubItems.Add(Rs(16336))
        Dim lvsi3l As ListViewItem.ListViewSubItem
        lvsi3l = MP13.SubItems.Add(Rs(16340))
        Dim lvsi4l As ListViewItem.ListViewSubItem
        lvsi4l = MP13.SubItems.Add(Rs(16344))
        ' Add SubItems to MP14
        Dim lvsi1m As ListViewItem.ListViewSubItem
        lvsi1m = MP14.SubItems.Add(Rs(16348))
        Dim lvsi2m As ListViewItem.ListViewSubItem
        lvsi2m = MP14.SubItems.Add(Rs(16352))
        Dim lvsi3m As ListViewItem.ListViewSubItem
        lvsi3m = MP14.SubItems.Add(Rs(16356))
        Dim lvsi4m As ListViewItem.ListViewSubItem
        lvsi4m = MP14.SubItems.Add(Rs(16360))
        ' Add SubItems to MP15
        Dim lvsi1n As ListViewItem.ListViewSubItem
        ' MP15 begins at 16364, which is 16204 + 16 × 10.
        lvsi1n = MP15.SubItems.Add(Rs(16364))
        Dim lvsi2n As ListViewItem.ListViewSubItem
        lvsi2n = MP15.SubItems.Add(Rs(16368))
        Dim lvsi3n As ListViewItem.ListViewSubItem
        lvsi3n = MP15.SubItems.Add(Rs(16372))
        Dim lvsi4n As ListViewItem.ListViewSubItem
        lvsi4n = MP15.SubItems.Add(Rs(16376))
        ' Add SubItems to MP16
        Dim lvsi1o As ListViewItem.ListViewSubItem
        lvsi1o = MP16.SubItems.Add(Rs(16380))
        Dim lvsi2o As ListViewItem.ListViewSubItem
        lvsi2o = MP16.SubItems.Add(Rs(16384))
        Dim lvsi3o As ListViewItem.ListViewSubItem
        lvsi3o = MP16.SubItems.Add(Rs(16388))
        Dim lvsi4o As ListViewItem.ListViewSubItem
        lvsi4o = MP16.SubItems.Add(Rs(16392))
        ' Add SubItems to MP17
        Dim lvsi1p As ListViewItem.ListViewSubItem
        lvsi1p = MP17.SubItems.Add(Rs(16396))
        Dim lvsi2p As ListViewItem.ListViewSubItem
        lvsi2p = MP17.SubItems.Add(Rs(16400))
        Dim lvsi3p As ListViewItem.ListViewSubItem
        lvsi3p = MP17.SubItems.Add(Rs(16404))
        Dim lvsi4p As ListViewItem.ListViewSubItem
        lvsi4p = MP17.SubItems.Add(Rs(16408))
        ' Add SubItems to MP18
        Dim lvsi1q As ListViewItem.ListViewSubItem
        lvsi1q = MP18.SubItems.Add(Rs(16412))
        Dim lvsi2q As ListViewItem.ListViewSubItem
        lvsi2q = MP18.SubItems.Add(Rs(16416))
        Dim lvsi3q As ListViewItem.ListViewSubItem
        lvsi3q = MP18.SubItems.Add(Rs(16420))
        Dim lvsi4q As ListViewItem.ListViewSubItem
        lvsi4q = MP18.SubItems.Add(Rs(16424))
        ' Add SubItems to MP19
        Dim lvsi1r As ListViewItem.ListViewSubItem
        lvsi1r = MP19.SubItems.Add(Rs(16428))
        Dim lvsi2r As ListViewItem.ListViewSubItem
        lvsi2r = MP19.SubItems.Add(Rs(16432))
        Dim lvsi3r As ListViewItem.ListViewSubItem
        lvsi3r = MP19.SubItems.Add(Rs(16436))
        Dim lvsi4r As ListViewItem.ListViewSubItem
        lvsi4r = MP19.SubItems.Add(Rs(16440))
        ' Add SubItems to MP20
        Dim lvsi1s As ListViewItem.ListViewSubItem
        ' MP20 begins at 16444, which is 16204 + 16 × 15.
        lvsi1s = MP20.SubItems.Add(Rs(16444))
        Dim lvsi2s As ListViewItem.ListViewSubItem
        lvsi2s = MP20.SubItems.Add(Rs(16448))
        Dim lvsi3s As ListViewItem.ListViewSubItem
        lvsi3s = MP20.SubItems.Add(Rs(16452))
        Dim lvsi4s As ListViewItem.ListViewSubItem
        lvsi4s = MP20.SubItems.Add(Rs(16456))
        ' Add SubItems to MP21
        Dim lvsi1t As ListViewItem.ListViewSubItem
        lvsi1t = MP21.SubItems.Add(Rs(16460))
        Dim lvsi2t As ListViewItem.ListViewSubItem
        lvsi2t = MP21.SubItems.Add(Rs(16464))
        Dim lvsi3t As ListViewItem.ListViewSubItem
        lvsi3t = MP21.SubItems.Add(Rs(16468))
        Dim lvsi4t As ListViewItem.ListViewSubItem
        lvsi4t = MP21.SubItems.Add(Rs(16472))
        ' Add SubItems to MP22
        Dim lvsi1u As ListViewItem.ListViewSubItem
        lvsi1u = MP22.SubItems.Add(Rs(16476))
        Dim lvsi2u As ListViewItem.ListViewSubItem
        lvsi2u = MP22.SubItems.Add(Rs(16480))
        Dim lvsi3u As ListViewItem.ListViewSubItem
        lvsi3u = MP22.SubItems.Add(Rs(16484))
        Dim lvsi4u As ListViewItem.ListViewSubItem
        lvsi4u = MP22.SubItems.Add(Rs(16488))
        ' Add SubItems to MP23
        Dim lvsi1v As ListViewItem.ListViewSubItem
        lvsi1v = MP23.SubItems.Add(Rs(16492))
        Dim lvsi2v As ListViewItem.ListViewSubItem
        lvsi2v = MP23.SubItems.Add(Rs(16496))
        Dim lvsi3v As ListViewItem.ListViewSubItem
        lvsi3v = MP23.SubItems.Add(Rs(16500))
        Dim lvsi4v As ListViewItem.ListViewSubItem
        lvsi4v = MP23.SubItems.Add(Rs(16504))
        ' Add SubItems to MP24
        Dim lvsi1w As ListViewItem.ListViewSubItem
        lvsi1w = MP24.SubItems.Add(Rs(16508))
        Dim lvsi2w As ListViewItem.ListViewSubItem
        lvsi2w = MP24.SubItems.Add(Rs(16512))
        Dim lvsi3w As ListViewItem.ListViewSubItem
        lvsi3w = MP24.SubItems.Add(Rs(16516))
        Dim lvsi4w As ListViewItem.ListViewSubItem
        lvsi4w = MP24.SubItems.Add(Rs(16520))
        ' Add SubItems to MP25
        Dim lvsi1x As ListViewItem.ListViewSubItem
        ' MP25, the last row, begins at 16524 (16204 + 16 × 20). Its final subitem uses 16536, the
        ' last key in the sequence.
        lvsi1x = MP25.SubItems.Add(Rs(16524))
        Dim lvsi2x As ListViewItem.ListViewSubItem
        lvsi2x = MP25.SubItems.Add(Rs(16528))
        Dim lvsi3x As ListViewItem.ListViewSubItem
        lvsi3x = MP25.SubItems.Add(Rs(16532))
        Dim lvsi4x As ListViewItem.ListViewSubItem
        lvsi4x = MP25.SubItems.Add(Rs(16536))

        ' Sets display text on thirteen combo boxes, from oCostDays to oHot, each from its own R
        ' value.
        SetComboText(oCostDays, R(16540))
        SetComboText(oMSDS, R(16544))
        SetComboText(oSystem1, R(16548))
        SetComboText(oSystem2, R(16552))
        SetComboText(oAuxDevice, R(16556))
        SetComboText(oAuxSystem1, R(16560))
        SetComboText(oAuxSystem2, R(16564))
        SetComboText(oAuxDays, R(16568))
        SetComboText(oAuxMSDS, R(16572))
        SetComboText(oAlarms, R(16576))
        SetComboText(oContinuous, R(16580))
        SetComboText(oLicenseType, R(16584))
        SetComboText(oHot, R(16588))
        ' Set last, after every list and combo has been filled. Once LoadLists has run,
        ' GoEditables refuses to continue for as long as NoBulk stays True.
        NoBulk = True

    End Sub
    Private Sub GoEnterFields(sender As System.Object, e As System.EventArgs)
        ' ShowDialog blocks until EnterFieldsForm closes, and passing Me makes this form its
        ' owner. The dialog result is not examined, so every way of closing it returns here the
        ' same way.
        Dim res As DialogResult = A.V.L.EnterFieldsForm.ShowDialog(Me)

    End Sub
    Private Sub GoEditables(sender As System.Object, e As System.EventArgs)
        ' Three checks run in order, and the first that fails shows its message and exits, so the
        ' user sees only one message. The first check stops when the FS key setting is False.
        If KeySettings.SetKey.FS = False Then
            MsgBox(R(18499), MsgBoxStyle.Exclamation, App.Title)
            Exit Sub
        End If

        ' Passes the ID column key and the current product ID text to ScanDuplicate. A True result
        ' blocks the editables page before the NoBulk check runs.
        If TabDB.ScanDuplicate(Data.Array1(LVW.ID, cProductID.Text)) = True Then
            MsgBox(R(26617), MsgBoxStyle.Exclamation, App.Title)
            Exit Sub
        End If

        ' The late-bound comparison succeeds only when NoBulk holds True. When it is Nothing or
        ' any value not equal to True, the code falls through to open the page.
        If NoBulk = True Then
            Beep()
            MsgBox(R(26759), MsgBoxStyle.Exclamation, App.Title)
            Exit Sub
        End If

        ' Opened modeless with Show, so this handler returns at once and both forms stay usable.
        QuotingMethodPage.Show()

    End Sub
    Private Sub ViewManagers(sender As System.Object, e As System.EventArgs)

        ' Calling ShowDialog on a form that is already visible raises an
        ' InvalidOperationException. So when ManagersForm is visible, this form hides and the open
        ' form is brought to the front instead.
        If A.V.L.ManagersForm.Visible Then
            Me.Hide()
            A.V.L.ManagersForm.Activate()
            Exit Sub
        End If

        ' Hidden before the modal call so only the managers form is on screen. Nothing here shows
        ' this form again after the dialog closes.
        Me.Hide()
        Dim res1 As DialogResult = A.V.L.ManagersForm.ShowDialog(Me)

    End Sub

    Private Sub GoSupport(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Hands ShowURL two R values with this form as the second argument. The mailto control is
        ' then shown with a zero-sized rectangle at the origin.
        ShowURL(R(22771), Me, R(26868))
        mailto.Show(New System.Drawing.Rectangle(0, 0, 0, 0))
    End Sub

End Class
