' Shows a crash report window for the exception held in the shared ExceptionObject, which has to
' be assigned before the form loads. On load it appends the exception text to ExceptionLog.txt
' unless that exact text is already present, and writes a report of machine, exception and
' assembly details into an Errors folder. Sending runs on bw1: bw1_DoWork builds a MailBee message
' with the report and, optionally, a zipped Trace.log, and bw1_RunWorkerCompleted_1 shows the
' outcome. Every way out closes the form, ends the application and, when chkRestart is checked,
' starts the executable again.
Imports Ionic.Zip
Imports MailBee
Imports MailBee.SmtpMail
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' The fields are typed Object, so comparisons such as MailSent = True and the calls on
''' ExceptionObject are late-bound and resolved at run time.
''' </summary>
Public NotInheritable Class T
    ''' <summary>
    ''' Failure text shown by bw1_RunWorkerCompleted_1; cleared at the start of each bw1_DoWork and
    ''' set from a caught exception's message.
    ''' </summary>
    Public ErrorTitle1 As Object
    ''' <summary>
    ''' Base folder for the Errors subfolder, Trace.log and Trace.zip; taken from AM.UOA, or "C:"
    ''' when that is empty or cannot be read.
    ''' </summary>
    Dim sWebAddress As Object
    ''' <summary>
    ''' File name of this session's report inside the Errors folder, built from the time of loading.
    ''' </summary>
    Public Url As Object
    Dim MailSender As Smtp
    ''' <summary>
    ''' Form height captured in ExceptionForm_Load, used by ExpandButton_Click as the collapsed
    ''' height.
    ''' </summary>
    Public dots As Object
    ''' <summary>
    ''' Shared, so it must be set before the form is created; Load, DoWork and the label all read
    ''' it.
    ''' </summary>
    Public Shared ExceptionObject As Object
    ''' <summary>
    ''' Only set to True by a successful MailSender.Send; any other outcome leaves it False or
    ''' Nothing, and both read as failure.
    ''' </summary>
    Public MailSent As Object
    ''' <summary>
    ''' True when the exception text was already in ExceptionLog.txt; SendReportButton_Click then
    ''' closes without sending.
    ''' </summary>
    Public AppLogData As Object
    ''' <summary>
    ''' Filled in ExceptionForm_Load from OV.J and passed as the SMTP password in bw1_DoWork.
    ''' </summary>
    Public MailPassword As Object

    Public Sub New()
        InitializeComponent()
        ' btnExit_Click has no Handles clause, so this line is the only thing that connects it to
        ' btnClose.
        AddHandler btnClose.Click, AddressOf btnExit_Click
    End Sub

    ''' <summary>
    ''' Handles the KeyDown event of the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="KeyEventArgs"/> instance containing the event data.</param>
    Private Sub ErrorDescriptionTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
    End Sub

    Private Sub ErrorDescriptionTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Keys.C is 67, the code of uppercase C, so only that character is replaced by a carriage
        ' return (13); a lowercase c (99) passes through unchanged.
        If My.Forms.AM.SZA Then
            If AscW(e.KeyChar) = Keys.C Then
                e.KeyChar = ChrW(Keys.Return)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the Load event of the ExceptionForm control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub ExceptionForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'first thing, log it, no matter what happens after this the info dump
        'needs to happen
        Me.dots = Me.Height
        ' With the check off, bw1_DoWork can read EmailAddressTextBox, DescriptionTextBox and
        ' chkNonCrit from the worker thread without the debugger raising
        ' InvalidOperationException. The setting is global, not limited to this form.
        Control.CheckForIllegalCrossThreadCalls = False
        ' Duplicate detection uses this log, not the per-report files written later in this
        ' method.
        Dim logpath As String = CStr(AM.UOA & "\ExceptionLog.txt")
        Dim processorName As String
        Try
            If My.Computer.FileSystem.FileExists(logpath) Then
                Dim sr As StreamReader = File.OpenText(logpath)
                Dim s1 As String = sr.ReadToEnd()
                sr.Close()
                ' The whole ToString text, including message and stack trace, must appear
                ' verbatim; any change in the trace counts as a new error. If ExceptionObject is
                ' Nothing, the exception lands in the Catch and AppLogData becomes False.
                If s1.Contains(ExceptionObject.ToString) Then
                    Me.AppLogData = True
                Else
                    Dim sw As StreamWriter = New StreamWriter(logpath, True)
                    With sw
                        .WriteLine(ExceptionObject)
                        .Close()
                    End With
                    Me.AppLogData = False
                End If
            Else
                Dim sw As StreamWriter = New StreamWriter(logpath, True)
                With sw
                    .WriteLine(ExceptionObject)
                    .Close()
                End With
                Me.AppLogData = False
            End If
        Catch ex As Exception
            Me.AppLogData = False
        End Try

        Dim TheEntryAssembly As Assembly = Assembly.GetEntryAssembly()
        Dim TheProcess As Process = System.Diagnostics.Process.GetCurrentProcess()
        Try
            Me.sWebAddress = AM.UOA
            ' Or evaluates both sides; either an unset value or an empty string falls back to the
            ' root of drive C.
            If Me.sWebAddress = Nothing Or Me.sWebAddress = "" Then
                Me.sWebAddress = "C:"
            End If
        Catch ex As Exception
            Me.sWebAddress = "C:"
        End Try
        ' Two loads in the same second produce the same name, and because the writer below
        ' appends, both reports end up in one file.
        Me.Url = Date.Now.ToString("d_M_yy_H_mm_ss") & ".txt"
        ' CreateDirectory creates any missing parent folders as well, so a base path that does not
        ' exist yet is built here.
        If Not My.Computer.FileSystem.DirectoryExists(CStr(Me.sWebAddress & "\Errors\")) Then
            My.Computer.FileSystem.CreateDirectory(CStr(Me.sWebAddress & "\Errors\"))
        End If
        Dim productic As Object
        If Not AM.FLA Then
            productic = "false"
        Else
            productic = "true"
        End If
        Try
            ' OpenSubKey returns Nothing when the key is absent, so the GetValue call throws and
            ' the Catch records "Unknown".
            processorName = CStr(Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString"))
        Catch ex As Exception
            processorName = "Unknown"
        End Try

        ' All report writing shares one Try with an empty Catch; a failure partway, such as a
        ' Nothing TargetSite or StackTrace, leaves a truncated file that is still attached when
        ' sending.
        Try
            Using fs As StreamWriter = New StreamWriter(CStr(Me.sWebAddress & "\Errors\" & Me.Url), True)
                fs.WriteLine("==============================================================================")
                fs.WriteLine(TheEntryAssembly.FullName)
                fs.WriteLine("------------------------------------------------------------------------------")
                fs.WriteLine("Juice Version Information")
                fs.WriteLine("------------------------------------------------------------------------------")
                fs.WriteLine("Application Path: " & TheEntryAssembly.Location)
                fs.WriteLine("Full Version: " & productic)
                fs.WriteLine("CLR Version: " & Environment.Version.ToString)
                fs.WriteLine("Total Memory: " & CStr(My.Computer.Info.TotalPhysicalMemory))
                fs.WriteLine("Available Memory: " & CStr(My.Computer.Info.AvailablePhysicalMemory))
                fs.WriteLine("Blaster User: " & OV.O())
                fs.WriteLine("Computer Time: " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss"))
                fs.WriteLine("Computername: " & Environment.MachineName)
                fs.WriteLine("User Name: " & Environment.UserName)
                fs.WriteLine("Operating System: " & My.Computer.Info.OSFullName)
                fs.WriteLine("OS Version: " & Environment.OSVersion.VersionString)
                fs.WriteLine("OS Platform: " & My.Computer.Info.OSPlatform)
                fs.WriteLine("Time Zone: " & TimeZoneInfo.Local.ToString)
                fs.WriteLine("Culture: " & Globalization.CultureInfo.CurrentCulture.Name)
                fs.WriteLine("Processor: " & processorName)
                fs.WriteLine("Processor Count: " & CStr(Environment.ProcessorCount))
                fs.WriteLine("64 Bit OS: " & CStr(Environment.Is64BitOperatingSystem))
                fs.WriteLine("Working Set: " & CStr(Environment.WorkingSet))
                fs.WriteLine("------------------------------------------------------------------------------")
                fs.WriteLine("Exception Information")
                fs.WriteLine("------------------------------------------------------------------------------")
                fs.WriteLine("Source: " & ExceptionObject.Source.ToString.Trim)
                fs.WriteLine("Message: " & ExceptionObject.Message)
                fs.WriteLine("Target Site: " & ExceptionObject.TargetSite.Name.ToString)
                fs.WriteLine("Exception Type: " & ExceptionObject.GetType.FullName)
                ' Unlike Message above, this line includes every inner exception, one per line;
                ' see GetLongExceptionMessage.
                fs.WriteLine("Full Message: " & Me.GetLongExceptionMessage(CType(ExceptionObject, Exception)))
                fs.WriteLine("Stack Trace: " & ExceptionObject.StackTrace.ToString.Trim)
                fs.WriteLine("------------------------------------------------------------------------------")
                fs.WriteLine("Referenced Assemblies:")
                fs.WriteLine("------------------------------------------------------------------------------")
                Dim testString As String
                ' Lists references of the executing assembly, which can differ from the entry
                ' assembly named at the top of the report.
                For Each assemblyname As AssemblyName In Assembly.GetExecutingAssembly().GetReferencedAssemblies()
                    fs.WriteLine(assemblyname.Name & " : " & assemblyname.ProcessorArchitecture.ToString)
                Next
                fs.WriteLine("------------------------------------------------------------------------------")
                fs.WriteLine("Files in Application Folder")
                fs.WriteLine("------------------------------------------------------------------------------")
                ' Contains matches any substring of ".dll.exe". So ".dll" and ".exe" pass, a
                ' file with no extension is skipped, ".txt" fails, and ".DLL" passes because
                ' the extension is lower-cased first.
                testString = ".dll.exe"
                ' GetFiles returns full paths, so the report shows complete locations; sorting
                ' keeps the listing order the same from one report to the next.
                Dim files() As String = Directory.GetFiles(My.Application.Info.DirectoryPath, "*.*", SearchOption.TopDirectoryOnly)
                Array.Sort(files)
                For Each filename As String In files
                    If Path.GetExtension(filename) <> "" AndAlso testString.Contains(Path.GetExtension(filename).ToLowerInvariant()) Then
                        fs.WriteLine(filename)
                    End If
                Next
                fs.WriteLine("==============================================================================")
                fs.Close()
            End Using
        Catch
            'do jack nothing
        End Try

        'set title info if it exists
        lblBaseError.Text = ExceptionObject.Message.ToString
        ' ExceptionObject.ToString gives type, message and stack trace, so this box shows more
        ' than the label above.
        ErrorContentsBox.Text = ExceptionObject.ToString
        Me.MailPassword = OV.J("ENCRYPTED_MAIL_PASSWORD", "ENCRYPTION_KEY")
        ' Sending stays disabled when either the full text or the message is empty, so an empty
        ' report can never be mailed.
        If ErrorContentsBox.Text = "" Then
            SendReportButton.Enabled = False
        End If
        If lblBaseError.Text = "" Then
            SendReportButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the DoWork event of the bw1 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.ComponentModel.DoWorkEventArgs"/> instance containing the event data.</param>
    Private Sub bw1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw1.DoWork
        ' Reset first so a message from an earlier run cannot appear in this run's result dialog.
        ErrorTitle1 = ""

        ' When Helpers.IsInternetAvailable() returns False the worker ends here without setting
        ' MailSent, so the completed handler reports a failure.
        If Not Helpers.IsInternetAvailable() Then
            ' The message box is shown from the worker thread and blocks it until dismissed; the
            ' completed handler runs only afterward.
            Dim Printreturn As MsgBoxResult = MsgBox("The error report could not be sent because no internet connection is available. The report was saved to: " & Me.sWebAddress.ToString & "\Errors\" & Me.Url.ToString, MsgBoxStyle.Exclamation)
            Exit Sub 'if cant send its all over dont waste our time
        End If

        Try
            ' The license key is assigned before the Smtp object is created.
            MailBee.[Global].LicenseKey = "MAILBEE_LICENSE_KEY"
            MailSender = New Smtp()
            ' The server collection is empty on a new Smtp object, so the server added here is the
            ' one later addressed as index 0.
            Dim objServer As SmtpServer = MailSender.SmtpServers.Add("smtp.example", "errorreports@mail.example", CStr(Me.MailPassword), AuthenticationMethods.Auto)
            ' CInt("587") is the integer 587.
            MailSender.SmtpServers(0).Port = CInt("587")
            MailSender.SmtpServers(0).Timeout = 30000
            MailSender.From.Email = "errorreports@mail.example"
            MailSender.To.AsString = "support@company.example"
            MailSender.Subject = "Automated Bug Report - Printing Defect"

            ' The four branches differ only in the body text; each attaches the report file and,
            ' when chkNonCrit is checked and Trace.log exists, tries to attach the zipped log. And
            ' evaluates both tests, and the first branch catches the case where both are empty
            ' before the single-field checks run.
            If EmailAddressTextBox.Text = "" And DescriptionTextBox.Text = "" Then
                MailSender.Message.BodyPlainText = "No email address or description was provided. Date/Time: " & Date.Now.ToString() & vbCrLf
                Dim reportAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Errors\" & Me.Url.ToString)
                If chkNonCrit.Checked Then
                    If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.log") Then
                        Me.ZipLogFiles()
                        ' ZipLogFiles deletes an archive over 5,000,000 bytes, so this check is
                        ' what drops an oversized log from the mail.
                        If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.zip") Then
                            Dim logsAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Trace.zip")
                        End If
                    End If
                End If
            ElseIf EmailAddressTextBox.Text = "" Then
                MailSender.Message.BodyPlainText = "No email address was provided. Description: " & DescriptionTextBox.Text & " Date/Time: " & Date.Now.ToString() & vbCrLf
                Dim reportAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Errors\" & Me.Url.ToString)
                If chkNonCrit.Checked Then
                    If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.log") Then
                        Me.ZipLogFiles()
                        If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.zip") Then
                            Dim logsAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Trace.zip")
                        End If
                    End If
                End If
            ElseIf DescriptionTextBox.Text = "" Then
                MailSender.Message.BodyPlainText = "User Email: " & EmailAddressTextBox.Text & " No description was provided. Date/Time: " & Date.Now.ToString() & vbCrLf
                Dim reportAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Errors\" & Me.Url.ToString)
                If chkNonCrit.Checked Then
                    If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.log") Then
                        Me.ZipLogFiles()
                        If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.zip") Then
                            Dim logsAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Trace.zip")
                        End If
                    End If
                End If
            Else
                MailSender.Message.BodyPlainText = "User Email: " & EmailAddressTextBox.Text & " Description: " & DescriptionTextBox.Text & " Date/Time: " & Date.Now.ToString() & vbCrLf
                Dim reportAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Errors\" & Me.Url.ToString)
                If chkNonCrit.Checked Then
                    If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.log") Then
                        Me.ZipLogFiles()
                        If My.Computer.FileSystem.FileExists(Me.sWebAddress.ToString & "\Trace.zip") Then
                            Dim logsAttached As Boolean = MailSender.Message.Attachments.Add(Me.sWebAddress.ToString & "\Trace.zip")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Utilities.LogError("Error while preparing the error report e-mail", ex)
            ErrorTitle1 = ex.Message
            Me.MailSent = False
            Exit Sub
        End Try

        Try
            ' Only a True result marks success; a False return leaves MailSent unset and
            ' ErrorTitle1 empty, so the failure dialog shows no reason.
            If MailSender.Send() Then
                Me.MailSent = True
            End If
        Catch ex As MailBeeException
            ErrorTitle1 = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Handles the RunWorkerCompleted event of the bw1 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.ComponentModel.RunWorkerCompletedEventArgs"/> instance containing the event data.</param>
    Private Sub bw1_RunWorkerCompleted_1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw1.RunWorkerCompleted
        ' Closes the form that SendReportButton_Click showed before starting the worker.
        My.Forms.KS.Close()

        ' With MailSent as Object, Nothing = True evaluates to False, so a worker that never set
        ' it falls into the failure branch.
        If Me.MailSent = True Then
            Dim msgResult As System.Windows.Forms.DialogResult = MessageBox.Show("The error report has been sent. Thank you for your help.", "Report Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            ' Application.Exit asks the message loops to stop and then returns, so the restart
            ' code below still runs after these calls.
            Application.ExitThread()
            Application.Exit()
            If chkRestart.Checked Then
                Dim exeName As String = Assembly.GetExecutingAssembly().GetName().Name & ".exe"
                ' The new process is started by file name, the executing assembly's name plus
                ' ".exe" in the startup folder, so it fails if the executable has been renamed.
                Dim restartedProcess As Process = Process.Start(Application.StartupPath & "\" & exeName)
                Exit Sub
            End If
        Else
            Dim msgResult2 As System.Windows.Forms.DialogResult = MessageBox.Show(CStr("The error report could not be sent: " & ErrorTitle1), "Report Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Application.ExitThread()
            Application.Exit()
            If chkRestart.Checked Then
                Dim executing As Assembly = Assembly.GetExecutingAssembly()
                Dim exeName As String = executing.GetName().Name & ".exe"
                Dim architecture As String = CStr(executing.GetName().ProcessorArchitecture)
                Dim restartedProcess As Process = Process.Start(Application.StartupPath & "\" & exeName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the CheckedChanged event of the chkNonCrit control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub chkNonCrit_CheckedChanged(sender As Object, e As EventArgs) Handles chkNonCrit.CheckedChanged
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Me.Close()
        Application.ExitThread()
        Application.Exit()
        If chkRestart.Checked Then
            Dim exeName As String = Assembly.GetExecutingAssembly().GetName().Name & ".exe"
            Dim restartedProcess As Process = Process.Start(Application.StartupPath & "\" & exeName)
        End If
    End Sub

    ''' <summary>
    ''' Handles the Click event of the ExpandButton control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub ExpandButton_Click(sender As Object, e As EventArgs) Handles ExpandButton.Click
        ' Toggles between the load-time height and 600. For example, on a 1080-pixel-high screen
        ' with Height 600, Top becomes 540 - 300 = 240; the integer division drops half pixels. If
        ' the form was already 600 high at load, both heights match and every click takes this
        ' branch.
        If Me.Height = Me.dots Then
            Me.Height = 600
            Dim bounds As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Top = (bounds.Height \ 2) - (Me.Height \ 2)
            Me.Left = (bounds.Width \ 2) - (Me.Width \ 2)
            ExpandButton.Text = "Hide"
        Else
            Me.Height = CInt(Me.dots)
            Dim bounds As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Top = (bounds.Height \ 2) - (Me.Height \ 2)
            Me.Left = (bounds.Width \ 2) - (Me.Width \ 2)
            ExpandButton.Text = "Show"
        End If
    End Sub

    ''' <summary>
    ''' Walks the InnerException chain from the outermost exception inward; an exception with
    ''' message A wrapping one with message B yields A, a newline, then B. A single exception yields
    ''' just its message.
    ''' </summary>
    Private Function GetLongExceptionMessage(ex As Exception) As String
        Dim LongMessage As New System.Text.StringBuilder
        LongMessage.Append(ex.Message)
        While ex.InnerException IsNot Nothing
            ex = ex.InnerException
            LongMessage.Append(Environment.NewLine)
            LongMessage.Append(ex.Message)
        End While
        Return (LongMessage.ToString)
    End Function

    ''' <summary>
    ''' Handles the Click event of the SendReportButton control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub SendReportButton_Click(sender As Object, e As EventArgs) Handles SendReportButton.Click
        If Me.EmailAddressTextBox.Text = "" Then
            ' Answering No returns to the form, so the user can still type an address before
            ' sending.
            Dim yesNoResult As System.Windows.Forms.DialogResult = MessageBox.Show("You have not entered an email address, so we cannot contact you about this error. Do you want to send the report anyway?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If yesNoResult = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' AppLogData was set during load; when the same exception text was already logged, the
        ' form exits without mailing anything.
        If Me.AppLogData = True Then
            Dim msgResult As MsgBoxResult = MsgBox("This error has already been reported.", MsgBoxStyle.Information)
            Me.Close()
            Application.ExitThread()
            Application.Exit()
            If chkRestart.Checked Then
                Dim exeName As String = Assembly.GetExecutingAssembly().GetName().Name & ".exe"
                Dim restartedProcess As Process = Process.Start(Application.StartupPath & "\" & exeName)
                Return
            End If
        Else
            ' KS is shown modelessly with this form as owner and is closed again in
            ' bw1_RunWorkerCompleted_1.
            My.Forms.KS.Show(Me)
            OV.UA(My.Forms.KS)
            bw1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Writes Trace.zip next to Trace.log. The log is stored at the archive root because the
    ''' directory path in the archive is empty, and Zip64 is used only when the size requires it.
    ''' </summary>
    Public Sub ZipLogFiles()
        Using zip As ZipFile = New ZipFile()
            zip.UseZip64WhenSaving = Zip64Option.AsNecessary
            zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestCompression
            zip.TempFileFolder = My.Computer.FileSystem.SpecialDirectories.Temp
            Dim entry As ZipEntry = zip.AddFile(CStr(Me.sWebAddress & "\Trace.log"), "")
            zip.Save(Me.sWebAddress & "\Trace.zip")
        End Using
        ' An archive over 5,000,000 bytes is deleted, and bw1_DoWork then finds no file to attach.
        If My.Computer.FileSystem.GetFileInfo(CStr(Me.sWebAddress & "\Trace.zip")).Length > 5000000 Then
            My.Computer.FileSystem.DeleteFile(CStr(Me.sWebAddress & "\Trace.zip"))
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs)
        Me.Close()
        Application.ExitThread()
        Application.Exit()
        If chkRestart.Checked Then
            Dim exeName As String = Assembly.GetExecutingAssembly().GetName().Name & ".exe"
            Dim restartedProcess As Process = Process.Start(Application.StartupPath & "\" & exeName)
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box. Retry sets e.Cancel so focus stays in the box; Cancel
    ''' empties it, and an empty string passes IsEmail.
    ''' </summary>
    Private Sub EmailAddressTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EmailAddressTextBox.Validating
        Dim address As String = EmailAddressTextBox.Text
        If Not IsEmail(address) Then
            Dim msgResult As System.Windows.Forms.DialogResult = MessageBox.Show("The email address entered is not valid. Choose Retry to correct it or Cancel to clear it.", "Invalid Email Address", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error)

            If msgResult = System.Windows.Forms.DialogResult.Retry Then
                e.Cancel = True
            Else
                EmailAddressTextBox.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Determines whether the specified text is an email address.
    ''' </summary>
    ''' <param name="email">The email.</param>
    ''' <returns><c>true</c> if the specified text is an email address; otherwise, <c>false</c>.</returns>
    Public Function IsEmail(ByVal email As String) As Boolean
        ' The ^$ alternative accepts an empty string. Otherwise the text needs word characters,
        ' dots or hyphens before @, then a host label and at least one dot-separated label after
        ' it, so a host with no dot fails.
        Dim pattern As String = "^$|^[\w\.\-]+@[\w\-]+(\.[\w\-]+)+$"

        If Regex.Match(email, pattern).Success Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
