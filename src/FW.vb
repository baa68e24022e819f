' Lets the user open a DYMO label template, fill its four text objects from checkbox choices and
' print it on a chosen label printer through the DYMO Label Framework. On load the form fills the
' printer list and sets a flag for the viewer button, based on whether either of two executables
' exists. Opening a template stores it in mLabel, and CheckMultiAdd then checks it and sets
' multiAdd. The print handler reads multiAdd, builds Line1 to Line4 and writes them into mLabel.
' Printing relies on FileNameEdit being filled only after a template has opened, because its empty
' check is the only guard before mLabel is used.
Imports DYMO.Label.Framework


Public NotInheritable Class FW
    ''' <summary>
    ''' Text for the template objects Text1 to Text4. All four are reset and rebuilt on each print
    ''' click.
    ''' </summary>
    Public Line1 As String
    Public Line2 As String
    Public Line3 As String
    Public Line4 As String
    ''' <summary>
    ''' Set by CheckMultiAdd when the open template lacks one of Text1 to Text4. It is cleared
    ''' before each new template is checked, and while it is True printing is refused.
    ''' </summary>
    Public multiAdd As Boolean = False
    ''' <summary>
    ''' Template opened by Button7. It stays Nothing until a file opens, and a failed open keeps the
    ''' previous template.
    ''' </summary>
    Dim mLabel As DYMO.Label.Framework.ILabel

    ''' <summary>
    ''' Untyped flag that FW_Load sets to True or False. Button7 and Button1 read it through CBool
    ''' to gate the viewer.
    ''' </summary>
    Public userName
    Private Sub FW_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Enter runs the print handler and Escape runs Button4.
        Me.AcceptButton = PrintLabelBtn
        Me.CancelButton = Button4

        ' If the printers can't be read, setupPrinters reports it and closes the form, but the
        ' rest of this handler still runs.
        Call setupPrinters()

        ' Both paths are relative, so they are resolved against the process's current directory.
        ' Either file being present turns the flag on.
        If My.Computer.FileSystem.FileExists("disiseasesinas") Then
            userName = True
        ElseIf My.Computer.FileSystem.FileExists("DIDyn") Then
            userName = True
        Else : userName = False
        End If

        ' Starts the open dialog in the DYMO examples folder under My Documents when it exists,
        ' otherwise in the application folder.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DYMO Label Software\Examples") Then
            OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DYMO Label Software\Examples"
        Else
            OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the printer list from the framework on each call. TrayCmb is enabled when any
    ''' LabelWriter found is a Twin Turbo, and nothing here disables it again.
    ''' </summary>
    Public Sub setupPrinters()
        LabelWriterCmb.Items.Clear()

        Try
            For Each aPrinter As IPrinter In Framework.GetPrinters()
                Dim i As Int32 = LabelWriterCmb.Items.Add(aPrinter.Name)
                If TypeOf aPrinter Is ILabelWriterPrinter Then
                    If CType(aPrinter, ILabelWriterPrinter).IsTwinTurbo Then TrayCmb.Enabled = True
                End If

            Next

            ' Selecting the first entry gives LabelWriterCmb.Text a printer name that the print
            ' handler can look up.
            If LabelWriterCmb.Items.Count > 0 Then LabelWriterCmb.SelectedIndex = 0

        Catch ex As Exception
            Utilities.LogError("Error setting up the label printers", ex)
            Dim Response As MsgBoxResult = MsgBox("There is a problem seting up your printer software " & vbNewLine & vbNewLine _
                & ex.Message, MsgBoxStyle.Exclamation)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the chosen template. On failure it logs, warns and returns, leaving FileNameEdit,
    ''' multiAdd and mLabel as they were. On success multiAdd is reset before CheckMultiAdd, so a
    ''' result from the previous template can't carry over. The first printer is then selected
    ''' again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                mLabel = Framework.OpenLabelFile(OpenFileDialog1.FileName)
            Catch ex As Exception
                Utilities.LogError("Error opening the label template", ex)
                Dim Response As MsgBoxResult = MsgBox("There is a problem opening your label template " & vbNewLine & vbNewLine _
                    & ex.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
            multiAdd = False
            FileNameEdit.Text = OpenFileDialog1.FileName
            CheckMultiAdd()
            firstPrinter()

            ' The viewer button is enabled only when FW_Load found one of the viewer executables.
            If CBool(userName) Then
                Button1.Enabled = True
            Else : Button1.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refuses to print without a template or when the template failed CheckMultiAdd. Otherwise it
    ''' builds the four lines from the checked options, writes them into the template and prints
    ''' NumCopies copies.
    ''' </summary>
    Private Sub PrintLabelBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintLabelBtn.Click
        If FileNameEdit.Text = "" Then
            Dim response As MsgBoxResult = MsgBox("Where template?", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        If multiAdd = True Then
            Dim response As MsgBoxResult = MsgBox("Have Multiple Addresses, check Administrator. Labels Will NOT print", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Groups fill lines in order: recorder, PGVG, date, then custom text. A later group
        ' overwrites an earlier one that picked the same line; a line no group picks is empty.
        Line1 = "" : Line2 = "" : Line3 = "" : Line4 = ""
        ' Recorder text comes from txtRecName on the AM form. Any number of the four boxes may be
        ' checked, and each checked box copies the text.
        If RecLine1.Checked = True Then Line1 = My.Forms.AM.txtRecName.Text
        If RecLine2.Checked = True Then Line2 = My.Forms.AM.txtRecName.Text
        If RecLine3.Checked = True Then Line3 = My.Forms.AM.txtRecName.Text
        If RecLine4.Checked = True Then Line4 = My.Forms.AM.txtRecName.Text

        '--------------------------
        If PGVGLine1.Checked = True Then
            If PGVGAddLabel.Checked = True Then
                ' With target PG "12", VG "3", nicotine "4" and amount "5", this gives "12 PG, 3 VG, 4
                ' / 5 ". Without Add, the line is "12/3 - 4 / 5 ". The trailing space is removed
                ' by Trim before printing.
                Line1 = My.Forms.AM.targetPctPG.Text & " PG, " & My.Forms.AM.targetPctVG.Text & " VG, " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            Else
                Line1 = My.Forms.AM.targetPctPG.Text & "/" & My.Forms.AM.targetPctVG.Text & " - " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            End If
        End If
        If PGVGLine2.Checked = True Then
            If PGVGAddLabel.Checked = True Then
                Line2 = My.Forms.AM.targetPctPG.Text & " PG, " & My.Forms.AM.targetPctVG.Text & " VG, " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            Else
                Line2 = My.Forms.AM.targetPctPG.Text & "/" & My.Forms.AM.targetPctVG.Text & " - " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            End If
        End If
        If PGVGLine3.Checked = True Then
            If PGVGAddLabel.Checked = True Then
                Line3 = My.Forms.AM.targetPctPG.Text & " PG, " & My.Forms.AM.targetPctVG.Text & " VG, " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            Else
                Line3 = My.Forms.AM.targetPctPG.Text & "/" & My.Forms.AM.targetPctVG.Text & " - " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            End If
        End If
        If PGVGLine4.Checked = True Then
            If PGVGAddLabel.Checked = True Then
                Line4 = My.Forms.AM.targetPctPG.Text & " PG, " & My.Forms.AM.targetPctVG.Text & " VG, " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            Else
                Line4 = My.Forms.AM.targetPctPG.Text & "/" & My.Forms.AM.targetPctVG.Text & " - " & My.Forms.AM.targetNicMg.Text & " / " & My.Forms.AM.targetAmount.Text & " "
            End If
        End If

        '--------------------
        If DateLine1.Checked = True Then
            If IncludeTime.Checked = True Then
                ' With IncludeTime, Now.ToString gives date and time in the current culture.
                ' CStr(Today) gives only the date, because VB leaves out a midnight time when it
                ' converts a Date.
                Line1 = Now.ToString()
            Else
                Line1 = CStr(Today)
            End If
        End If
        If DateLine2.Checked = True Then
            If IncludeTime.Checked = True Then
                Line2 = Now.ToString()
            Else
                Line2 = CStr(Today)
            End If
        End If
        If DateLine3.Checked = True Then
            If IncludeTime.Checked = True Then
                Line3 = Now.ToString()
            Else
                Line3 = CStr(Today)
            End If
        End If
        If DateLine4.Checked = True Then
            If IncludeTime.Checked = True Then
                Line4 = Now.ToString()
            Else
                Line4 = CStr(Today)
            End If
        End If

        '++++++++++++++++++++++++++
        If TextLine1.Checked = True Then Line1 = TextLineText.Text
        ' Custom text goes last, so it wins over the recorder, PG/VG and date for any line it also
        ' picks.
        If TextLine2.Checked = True Then Line2 = TextLineText.Text
        If TextLine3.Checked = True Then Line3 = TextLineText.Text
        If TextLine4.Checked = True Then Line4 = TextLineText.Text

        If Line1 = Nothing Then Line1 = ""
        If Line2 = Nothing Then Line2 = ""
        If Line3 = Nothing Then Line3 = ""
        If Line4 = Nothing Then Line4 = ""

        Try
            ' Trim removes the trailing space of the PG/VG lines and any padding. The object names
            ' must match exactly the names CheckMultiAdd looked for.
            mLabel.SetObjectText("Text1", Trim(Line1))
            mLabel.SetObjectText("Text2", Trim(Line2))
            mLabel.SetObjectText("Text3", Trim(Line3))
            mLabel.SetObjectText("Text4", Trim(Line4))

            ' Looks up the printer by the name currently shown in LabelWriterCmb.
            Dim printer As IPrinter = Framework.GetPrinters()(LabelWriterCmb.Text)
            Dim printParams As IPrintParams = New LabelWriterPrintParams()

            ' NumCopies.Value is a Decimal, and CInt turns it into the Integer that Copies needs.
            printParams.Copies = CInt(NumCopies.Value)
            printParams.JobTitle = "Print Job"

            If TypeOf printer Is ILabelWriterPrinter Then
                If CType(printer, ILabelWriterPrinter).IsTwinTurbo Then
                    ' Enum.Parse maps the TrayCmb text to a RollSelection member, so the tray
                    ' entries must match member names. Text that matches no member throws, and the
                    ' catch below reports it. CObj makes the property set late-bound.
                    CObj(printParams).RollSelection = [Enum].Parse(GetType(RollSelection), TrayCmb.Text)
                    mLabel.Print(printer, printParams)
                Else
                    mLabel.Print(printer, printParams)
                End If

            End If

            Dim Response As MsgBoxResult = MsgBox("Labels Printed Sucessfully", MsgBoxStyle.Information)
        Catch ex As Exception
            Utilities.LogError("Error printing labels", ex)
            Dim Response As MsgBoxResult = MsgBox("Error printing your labels - Check labels printer is turned on and try again " & vbNewLine & vbNewLine _
                                                                  & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>Selects the first label printer of the list, as setupPrinters does, when there is one.</summary>
    Sub firstPrinter()
        If LabelWriterCmb.Items.Count > 0 Then LabelWriterCmb.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Looks for Text1 to Text4 among the template's object names, comparing each name after
    ''' trimming. It does nothing when no template is open. It only ever sets multiAdd to True, so
    ''' callers clear it first.
    ''' </summary>
    Sub CheckMultiAdd()
        Dim txtL1 As Boolean = False
        Dim txtL2 As Boolean = False
        Dim txtL3 As Boolean = False
        Dim txtL4 As Boolean = False

        If mLabel Is Nothing Then Exit Sub
        ' Each name is compared against all four targets, so duplicates and extra objects don't
        ' change the result.
        For Each label As String In mLabel.GetObjectNames()
            If Trim(label) = "Text1" Then txtL1 = True
            If Trim(label) = "Text2" Then txtL2 = True
            If Trim(label) = "Text3" Then txtL3 = True
            If Trim(label) = "Text4" Then txtL4 = True

        Next

        ' The print fills the objects Text1 to Text4: a template that lacks one of them sets
        ' multiAdd, which blocks PrintLabelBtn until a different template is opened.
        If txtL1 = False Or txtL2 = False Or txtL3 = False Or txtL4 = False Then
            multiAdd = True
            Helpers.LogInfo("Label template has multiple addresses")
            Dim Response As MsgBoxResult = MsgBox("Have Multiple Addresses, check Administrator. Labels Will NOT print", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Closes the form and then releases its resources.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Shows the label-writing help with this form as owner.
        Utilities.ShowHelp("Need label asistance", Me, "Label Writer")
        Cursor.Clip = New Rectangle(50, 250, 1000, 600)
    End Sub

    ''' <summary>
    ''' Runs only when the flag from FW_Load is on, and needs a template path. On a 64-bit OS it
    ''' starts disiseasesinas, otherwise DIDyn, each by relative name. A start failure is logged and
    ''' shown instead of thrown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        If CBool(userName) Then
            If FileNameEdit.Text = "" Then
                Dim Response As MsgBoxResult = MsgBox("Where template?", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If Environment.Is64BitOperatingSystem Then
                Try
                    ' The path is wrapped in quotes, so a path with spaces reaches the viewer as a
                    ' single argument.
                    Dim proc As Process = Process.Start("disiseasesinas", """" & FileNameEdit.Text & """")
                Catch ex As Exception
                    Helpers.LogInfo("Could not open the label template viewer")
                    Dim Response As MsgBoxResult = MsgBox("Sorry there is no template pdf for your name. Contact Administrator" & vbNewLine & vbNewLine _
                      & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            Else
                Try
                    Dim proc As Process = Process.Start("DIDyn", """" & FileNameEdit.Text & """")
                Catch ex As Exception
                    Helpers.LogInfo("Could not open the label template viewer")
                    Dim Response As MsgBoxResult = MsgBox("Sorry there is no template pdf for your name. Contact Administrator" & vbNewLine & vbNewLine _
                      & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
        End If

    End Sub
End Class
