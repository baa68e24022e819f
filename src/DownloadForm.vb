Imports System.Net

''' <summary>
''' Offers an upgrade. On confirmation it downloads the installer into Globals.TempPath, reports
''' progress, and on success starts the installer and exits the application. It can also decline the
''' upgrade or open web pages.
''' </summary>
Public NotInheritable Class DownloadForm

    ''' <summary>
    ''' The single client shared by the Yes and cancel handlers. Its progress and completion events
    ''' are attached in btnYes_Click.
    ''' </summary>
    Public Downloader As UpgradeWebClient = New UpgradeWebClient
    ''' <summary>
    ''' Only downCancel_Click sets this, to True.
    ''' </summary>
    Public Paused As Boolean
    ''' <summary>
    ''' Zero means SetProgress has no earlier sample yet, so its next call only records a baseline.
    ''' </summary>
    Private lastBytes As Long = 0
    ''' <summary>
    ''' Created in btnYes_Click just before the download starts. Download_ProgressChanged divides by
    ''' its elapsed seconds, so it must exist before any progress event arrives.
    ''' </summary>
    Private downloadWatch As Stopwatch
    ''' <summary>
    ''' Shared by Download_ProgressChanged, as a text throttle, and SetProgress, as a sample time.
    ''' It starts at the default Date, so the first progress event is far more than 3 seconds later
    ''' and updates the text at once.
    ''' </summary>
    Private lastUpdate As Date
    Public UserState As Object

    'Cancel the update
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button2 is also the form's CancelButton, so pressing Esc closes the form the same way.
        Me.Close()
    End Sub

    Private Sub DownloadForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ApplyStyling(Me) 'in future versions call in the designer so we get it on all forms
        ' The shield icon is added to the Yes button only when the OS build number is at least
        ' 7301. On lower builds the button stays plain.
        If Environment.OSVersion.Version.Build >= 7301 Then AddShieldIcon(btnYes)
        ' Enter triggers btnYes and Esc triggers Button2.
        Me.AcceptButton = btnYes
        Me.CancelButton = Button2
        AvailVersion.Text = CStr(UpdateInfo.AvailableVersion)
    End Sub

    ''' <summary>
    ''' Runs for each progress event of Downloader. It sets the bar on every event but rewrites the
    ''' text label at most once every 3 seconds.
    ''' </summary>
    Private Sub Download_ProgressChanged(ByVal sender As Object, ByVal Stats As System.Net.DownloadProgressChangedEventArgs)
        Dim totalSize, totalBytes, percentage As Double
        Dim speed As Object
        ' The ToString/Parse round trip only turns the Long byte count into a Double.
        Dim bytesIn As Double = Double.Parse(Stats.BytesReceived.ToString())
        totalSize = ToMegabytes(Double.Parse(Stats.TotalBytesToReceive.ToString()))
        totalBytes = Double.Parse(Stats.TotalBytesToReceive.ToString())
        percentage = bytesIn / totalBytes * 100
        ' This is an average over the whole download so far, not the current rate. For example,
        ' 6,291,456 bytes after 3 seconds gives 2,097,152 bytes per second.
        Dim bytesPerSecond As Double = Stats.BytesReceived / Me.downloadWatch.Elapsed.TotalSeconds
        speed = FormatSpeed(CLng(bytesPerSecond.ToString()))
        If totalBytes > 0 Then percent.Value = Integer.Parse(Math.Truncate(percentage).ToString())
        ' Throttles the label so it is rewritten at most every 3 seconds.
        If Date.Now.Subtract(Me.lastUpdate).TotalSeconds >= 3 Then
            txtDown.Text = "Version " & totalSize & " Downloaded at " + speed + " (" & Integer.Parse(Math.Truncate(percentage).ToString()) & "%)"
            Me.lastUpdate = Date.Now
        End If
    End Sub

    '' Yes to update
    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        ' Without permission, the method stops before the timer, prompt or download start.
        If Not HasPermission() Then
            Dim result As DialogResult = MessageBox.Show("No permission to proceed. Please contact support and refer to Error code 0x000389", "Considerations", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Me.Timer.Start()
        ' The user must confirm, because a successful download ends with Completed calling
        ' Application.Exit.
        Dim MessageBoxResult As MsgBoxResult = MsgBox("Download and install upgrade? Note: the install process will close Juice Grinder.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName)
        If MessageBoxResult = MsgBoxResult.Yes Then
            Try
                ' Disabling the button prevents a second download from starting while one is
                ' running.
                btnYes.Enabled = False
                ' Removing the handlers before adding them keeps repeated attempts from attaching
                ' them twice, which would run each handler more than once per event.
                RemoveHandler Downloader.DownloadProgressChanged, AddressOf Download_ProgressChanged
                RemoveHandler Downloader.DownloadFileCompleted, AddressOf Completed
                AddHandler Downloader.DownloadProgressChanged, AddressOf Download_ProgressChanged
                AddHandler Downloader.DownloadFileCompleted, AddressOf Completed
                txtDown.Visible = True 'show the dialog
                percent.Visible = True
                downCancel.Visible = True 'allow downloads to be cancelled
                Try 'delete the old file name if present
                    If My.Computer.FileSystem.FileExists(CStr(Globals.TempPath & "JuiceGrinderSetup.exe")) = True Then
                        My.Computer.FileSystem.DeleteFile(CStr(Globals.TempPath & "JuiceGrinderSetup.exe"))
                    End If
                Catch ex As Exception
                    ' If the old file cannot be deleted, the progress controls are hidden again
                    ' and no download starts.
                    Dim result As MsgBoxResult = MsgBox("Unable to remove temporary file. Setup will try and install this file later.", MsgBoxStyle.OkOnly, Application.ProductName)
                    txtDown.Visible = False 'hide the dialog
                    percent.Visible = False
                    downCancel.Visible = False
                    Return
                End Try
                ' A fresh stopwatch is created for each attempt, so the speed reflects only this
                ' download.
                Me.downloadWatch = New Stopwatch
                Me.downloadWatch.Start()
                Me.Downloader.Timeout = 30000
                ' Starts the download asynchronously and returns at once. Progress and completion
                ' arrive through the handlers attached above. The target path is TempPath joined
                ' directly to the file name, so TempPath must end with a separator.
                Me.Downloader.DownloadFileAsync(New Uri(CStr(UpdateInfo.DownloadUrl)), String.Format("{0}JuiceGrinderSetup.exe", Globals.TempPath))
                Me.Downloader.Dispose()
                ' Restarting the watch here measures speed from the moment the call returns.
                Me.downloadWatch.Restart()
            Catch ex As WebException
                ' A protocol error means the server answered with an HTTP error status, which is
                ' read from the response. Not found gets its own message; any other status is
                ' shown with its code.
                If ex.Status = WebExceptionStatus.ProtocolError Then
                    Dim response As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                    If response.StatusCode = HttpStatusCode.NotFound Then
                        Dim result As MsgBoxResult = MsgBox("File not found", MsgBoxStyle.OkOnly, Application.ProductName)
                        LogError("file not found", ex)
                        txtDown.Visible = False
                        percent.Visible = False
                        downCancel.Visible = False
                    Else
                        Dim result As MsgBoxResult = MsgBox("Error - HTTP: " & ex.Message & vbLf & response.StatusCode.ToString(), MsgBoxStyle.OkOnly, Application.ProductName)
                        LogError("connection error, contact support", ex)
                        txtDown.Visible = False
                        percent.Visible = False
                        downCancel.Visible = False
                    End If
                End If
                ' This status means the host name could not be resolved.
                If ex.Status = WebExceptionStatus.NameResolutionFailure Then
                    Dim result As MsgBoxResult = MsgBox("Unable to connect to download the upgrade. Please check your internet connection and try again.", MsgBoxStyle.OkOnly, Application.ProductName)
                    LogError("unable to resolve url", ex)
                    txtDown.Visible = False
                    percent.Visible = False
                    downCancel.Visible = False
                    Return
                End If
                If ex.Status = WebExceptionStatus.Timeout Then
                    Dim result As MsgBoxResult = MsgBox("Connection timed out. Please check your internet connection and try again.", MsgBoxStyle.OkOnly, Application.ProductName)
                    LogError("unable to resolve url", ex)
                    txtDown.Visible = False
                    percent.Visible = False
                    downCancel.Visible = False
                End If
            Catch ex As Exception
                LogError("download initiation failed", ex)
                Dim result As DialogResult = MessageBox.Show("Requested upgrade could not be downloaded: " & ex.Message, "Considerations", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDown.Visible = False
                percent.Visible = False
                downCancel.Visible = False
            End Try
        ElseIf MessageBoxResult = MsgBoxResult.No Then
            ' Answering No leaves the Yes button enabled, so the user can choose again.
            Return
        End If
        ' Every Yes outcome, including the caught error paths, ends with the button disabled. Only
        ' Completed enables it again.
        btnYes.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Records the decline for this download URL, then closes. If this fails, the form
            ' stays open, and the full exception is shown only in debug mode.
            UpgradeManager.DeclineUpgrade(UpdateInfo.DownloadUrl)
            Me.Close()
        Catch ex2 As Exception
            LogError("declining upgrade failed", ex2)
            If Globals.DebugMode Then
                Dim result As MsgBoxResult = MsgBox(ex2.ToString(), MsgBoxStyle.OkOnly, Application.ProductName)
            Else
                Dim result As DialogResult = MessageBox.Show("An error occured processing your request. Error code 0x000390", "Considerations", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub downCancel_Click(sender As Object, e As EventArgs) Handles downCancel.Click
        ' Cancelling makes Completed run with Cancelled set, and that handler deletes the partial
        ' file and hides the progress controls.
        Me.Downloader.CancelAsync()
        Me.Downloader.Dispose()
        Me.Paused = True
        Me.percent.Value = 0
    End Sub

    Private Sub OpenWebsite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            ' Opens the site in the default browser. A failure is logged, and its details are
            ' shown only in debug mode.
            Dim browser As Process = Process.Start("https://www.vendor.example")
        Catch ex2 As Exception
            LogError("opening web page failed", ex2)
            If Globals.DebugMode Then
                Dim result As MsgBoxResult = MsgBox(ex2.ToString(), MsgBoxStyle.OkOnly, Application.ProductName)
            Else
                Dim result As DialogResult = MessageBox.Show("An error occured processing your request. Error code 0x000394", "Considerations", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Chooses a unit by comparing the size in kilobytes against fixed thresholds. For example, 512
    ''' gives "512 B", 2048 gives "2.00 KB", and 5,242,880 (5120 KB) gives "5.00 MB". Because the KB
    ''' branch stops at 1000 KB, sizes from 1000 to 1023 KB show as MB, such as 0.98 MB.
    ''' </summary>
    Public Shared Function FormatBytes(ByVal i As Long) As String
        Try
            Dim kB As Integer = 1024
            Dim mB As Integer = kB * kB
            Dim GB As Integer = mB * 1024
            If i < kB Then
                Return i.ToString("0") & " B"
            End If
            ' The value d is used only to pick the unit. Each branch divides the original byte
            ' count again.
            Dim d As Double = CDbl(i) / CDbl(kB)
            If d < 1000.0# Then
                Return (CDbl(i) / CDbl(kB)).ToString("0.00") & " KB"
            End If
            If d < 10000000.0# Then
                Return (CDbl(i) / CDbl(mB)).ToString("0.00") & " MB"
            End If
            If d < 1000000000.0# Then
                Return (CDbl(i) / CDbl(mB)).ToString("0.00") & " MB"
            End If
            If d < 100000000000.0# Then
                Return (CDbl(i) / CDbl(mB) / kB).ToString("0.00") & " GB"
            End If
            If d < 100000000000000.0# Then
                Return (CDbl(i) / CDbl(GB) / kB).ToString("0.00") & " TB"
            End If
            Return i.ToString() & " KB"
        Catch ex As Exception
            ' If any exception occurs, the plain number is returned with no unit.
            Return i.ToString()
        End Try
    End Function

    ''' <summary>
    ''' Samples bytes against time. The first call only records a baseline. It uses the Seconds
    ''' component (0 to 59), not the total, so a call less than a second after the last sample
    ''' returns without moving the baseline. Those bytes then count toward the next sample. For
    ''' example, 1,000,000 more bytes after 2 seconds gives 500,000 bytes per second.
    ''' </summary>
    Private Sub SetProgress(ByVal bytesDone As Long)
        If Me.lastBytes = 0 Then
            Me.lastUpdate = Date.Now
            Me.lastBytes = bytesDone
        Else
            Dim now As Date = Date.Now
            Dim timespan As TimeSpan = now.Subtract(Me.lastUpdate)
            If timespan.Seconds = 0 Then
                Return
            End If
            Dim speed As Double = CDbl(bytesDone - Me.lastBytes) / CDbl(timespan.Seconds)
            Me.lastBytes = bytesDone
            Me.lastUpdate = now
        End If
    End Sub

    ''' <summary>
    ''' Runs once the asynchronous download ends. It first restores the buttons and hides the
    ''' progress controls, then handles one of three outcomes: cancelled, failed, or finished.
    ''' </summary>
    Private Sub Completed(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

        btnYes.Enabled = True
        Me.txtDown.Visible = False
        Me.percent.Visible = False
        downCancel.Visible = False
        If e.Cancelled Then
            ' Deletes the partial file so a later attempt starts without it.
            If My.Computer.FileSystem.FileExists(String.Format("{0}JuiceGrinderSetup.exe", Globals.TempPath)) Then
                My.Computer.FileSystem.DeleteFile(String.Format("{0}JuiceGrinderSetup.exe", Globals.TempPath))
            End If
        Else

            If e.Error IsNot Nothing Then
                LogError("error installing upgrade", e.Error)
                ' The message puts four line feeds before the full exception text.
                Dim result As MsgBoxResult = MsgBox(String.Format("There was a problem initiating the installer: {0}{1}{2}{3}{4}", vbLf, vbLf, vbLf, vbLf, e.Error.ToString()), MsgBoxStyle.OkOnly, Application.ProductName)
            Else
                'Run installer
                LogInfo("starting upgrade setup " & AvailVersion.Text)
                Dim startInfo As ProcessStartInfo = New ProcessStartInfo()
                Dim proc As Process = New Process()
                startInfo.ErrorDialog = True
                startInfo.FileName = String.Format("{0}JuiceGrinderSetup.exe", Globals.TempPath)
                ' Starts the installer with a hidden window style. ErrorDialog asks Windows to
                ' show its own dialog if the file cannot be started.
                startInfo.WindowStyle = ProcessWindowStyle.Hidden
                Try
                    Dim installer As Process = Process.Start(startInfo)
                Catch ex As System.ComponentModel.Win32Exception
                    ' Only this error code shows the permissions message and stops here. Any other
                    ' Win32Exception falls through past the Try, so the application still logs and
                    ' exits.
                    If ex.ErrorCode = -2147467259 Then
                        LogError("user did not run installer as admin", ex)
                        Dim result As MsgBoxResult = MsgBox("Juice Grinder could not run the installer, you may not have the right permissions. Try running the installer manually.", MsgBoxStyle.OkOnly, Application.ProductName)
                        Return
                    End If
                Catch ex As Exception
                    LogError("starting upgrade installer failed exception", ex)
                    Dim result As MsgBoxResult = MsgBox("There was a problem initiating the installer", MsgBoxStyle.OkOnly, Application.ProductName)
                    Return
                End Try
                LogInfo("closing after upgrade download")
                ' Exits after the installer has started, as the confirmation prompt told the user
                ' it would.
                Application.Exit()
            End If
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' The form closes only if the browser started. On failure it stays open with an error
            ' message.
            Dim browser As Process = Process.Start("https://www.vendor.example/buy.html")
            Me.Close()
        Catch ex As Exception
            LogError("opening upgrade page failed", ex)
            If Globals.DebugMode Then
                Dim result As MsgBoxResult = MsgBox(ex.ToString(), MsgBoxStyle.OkOnly, Application.ProductName)
            Else
                Dim result As DialogResult = MessageBox.Show("Could not open a web browser. Please try upgrading later. Alternatively, visit https://www.vendor.example to upgrade online.", "Considerations", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
    End Sub

    Private Sub DownloadForm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Rebuilds the cancel button image from the CancelNormal resource as a square 10 pixels
    ''' smaller than the button. For example, a 40 px button gets a 30×30 image. The sender is
    ''' accessed late-bound.
    ''' </summary>
    Private Sub downCancel_MouseLeave(sender As Object, e As EventArgs) Handles downCancel.MouseLeave
        Dim original As Bitmap = New Bitmap(My.Resources.CancelNormal)
        Dim resized As Bitmap = New Bitmap(original, CInt(sender.Height - 10), CInt(sender.Height - 10))
        original.Dispose()
        Dim oldImage As Image = CType(sender.Image, Image)
        sender.Image = resized
        ' The previous image is disposed only after the new one is assigned, so the button never
        ' holds a disposed image.
        If oldImage IsNot Nothing Then oldImage.Dispose()
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub
End Class
