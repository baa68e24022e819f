Imports System.ComponentModel
Imports System.Net

Public Class UpdateForm
    Public client As New TimeoutWebClient 'We need this later to cancel the download if needed
    Public downloadCancelled As Boolean
    ''' <summary>
    ''' Holds the byte count from the previous GetCurrentDownspeed call; zero means no baseline has
    ''' been taken yet, so the next call only records one.
    ''' </summary>
    Dim bytesPerSecond As Long = 0
    Dim downloadStopwatch As Stopwatch
    ''' <summary>
    ''' Time of the last status-text refresh in Client_DownloadProgressChanged, also used as
    ''' GetCurrentDownspeed's baseline time. It starts at Date's default (year 1), so the first
    ''' progress event always passes the half-second check.
    ''' </summary>
    Dim BytesCurrent As Date
    Public Result As Object

    Private Sub UpdateForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Utilities.ApplyTheme(Me)

        CurrentVersion.Text = String.Format("v{0}.{1}.{2}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)

        ' Windows Vista (NT 6.0) and later have UAC elevation prompts, and only on those systems
        ' does the Yes button get the shield marker.
        If Environment.OSVersion.Version.Major >= 6 Then
            Helpers.AddShieldIcon(btnYes)
        End If

        ' Enter starts the update, and Escape acts like Button2, which asks about skipping this
        ' version.
        Me.AcceptButton = btnYes
        Me.CancelButton = Button2

        AvailVersion.Text = AppInfo.LatestVersion

        ' The changelog is read from changelog.rtf by plain concatenation, so AppInfo.UpdateFolder
        ' must already end with a path separator.
        Try
            'Show changelog
            Changelog.LoadFile(CStr(AppInfo.UpdateFolder & "changelog.rtf"))

        Catch ex As Exception

            Utilities.LogError("The changelog could not be loaded", ex)
            Dim result = MsgBox("The changelog could not be loaded.", MsgBoxStyle.Critical)

            ' Returning here skips the beta check below, so the Critical control stays visible
            ' whenever the changelog fails to load.
            Exit Sub

        End Try

        ' Critical is hidden for beta releases; for regular releases it keeps its designer
        ' visibility.
        If AppInfo.BetaVersion = True Then

            Critical.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' When AppInfo.OldUpdate is set, the button only closes the form. That flag also sends
    ''' btnYes_Click to StartBetaDownload. Otherwise the user may mark the version as skipped.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not AppInfo.OldUpdate Then
            Dim answer = MessageBox.Show("Do you want to skip this version? You will not be notified about it again.", Application.ProductName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Select Case answer
                ' Cancel matches this empty case, so nothing happens and the form stays open.
                Case Windows.Forms.DialogResult.Cancel
                Case Windows.Forms.DialogResult.Yes
                    ' Both branches write the same value, so afterwards the value named after
                    ' AppInfo.LatestVersion under SkippedVersions is True whether or not it
                    ' existed. No closes without writing anything.
                    If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Juice Grinder\SkippedVersions", AppInfo.LatestVersion, Nothing) Is Nothing Then
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Juice Grinder\SkippedVersions", AppInfo.LatestVersion, True)
                    Else
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Juice Grinder\SkippedVersions", AppInfo.LatestVersion, True)
                    End If
                    Me.Close()
                Case Windows.Forms.DialogResult.No
                    Me.Close()
            End Select
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on each progress event from client. Speed is an average over the whole transfer:
    ''' BytesReceived divided by the seconds on downloadStopwatch, which the download methods
    ''' restart just before starting. For example, 5,242,880 bytes after 4 seconds gives 1,310,720
    ''' bytes per second, which BytesToString renders as "1.25 MB".
    ''' </summary>
    Private Sub Client_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)
        Dim totalSize, totalBytes, percentage As Double
        Dim speed As Object
        Dim bytesIn As Double = Double.Parse(e.BytesReceived.ToString())
        totalSize = Helpers.BytesToMegabytes(Double.Parse(e.TotalBytesToReceive.ToString()))
        totalBytes = Double.Parse(e.TotalBytesToReceive.ToString())
        ' For example, 5,242,880 of 20,971,520 bytes gives 25. TotalBytesToReceive is -1 when the
        ' server sends no length, which is why the bar is only moved when totalBytes is positive.
        percentage = bytesIn / totalBytes * 100
        speed = BytesToString(CLng((e.BytesReceived / downloadStopwatch.Elapsed.TotalSeconds).ToString()))
        If totalBytes > 0 Then percent.Value = Integer.Parse(Math.Truncate(percentage).ToString())

        ' The label text is rewritten at most once every half second, timed against BytesCurrent,
        ' while the progress bar above follows every event.
        If DateTime.Now.Subtract(BytesCurrent).TotalSeconds >= 0.5 Then
            txtDown.Text = "Downloading " & totalSize & (" MB at " & speed & "/s - ") & Integer.Parse(Math.Truncate(percentage).ToString()) & "% done"
            BytesCurrent = DateTime.Now
        End If
    End Sub

    ''' <summary>
    ''' Fires once per download, whether it finished, failed or was cancelled through
    ''' downCancel_Click. The progress controls are hidden and Yes is re-enabled first, so every
    ''' outcome leaves the form ready for another attempt.
    ''' </summary>
    Private Sub Client_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs)
        btnYes.Enabled = True
        txtDown.Visible = False
        percent.Visible = False
        downCancel.Visible = False

        ' On cancel the partly written file is deleted. The regular path removes Setup.exe
        ' directly under UpdateFolder. The OldUpdate path looks for SetupBeta.exe under
        ' UpdateFolder with an added backslash.
        If e.Cancelled Then
            If Not AppInfo.OldUpdate Then
                If My.Computer.FileSystem.FileExists(String.Format("{0}Setup.exe", AppInfo.UpdateFolder)) Then
                    My.Computer.FileSystem.DeleteFile(String.Format("{0}Setup.exe", AppInfo.UpdateFolder))
                    Return
                End If
            ElseIf My.Computer.FileSystem.FileExists(String.Format("{0}\SetupBeta.exe", AppInfo.UpdateFolder)) Then
                My.Computer.FileSystem.DeleteFile(String.Format("{0}\SetupBeta.exe", AppInfo.UpdateFolder))
                Return
            End If
        Else
            ' Transfer failures arrive here as e.Error rather than as exceptions from
            ' DownloadFileAsync. The failure is logged and reported, and nothing is launched.
            If e.Error IsNot Nothing Then
                Utilities.LogError("The update could not be downloaded", e.Error)
                Dim result = MsgBox(String.Format("The update could not be downloaded.{0}{1}Please try again later.{2}{3}Details: {4}", " ", " ", " ", " ", e.Error.Message), MsgBoxStyle.Critical)
                Return
            End If

            Helpers.LogInfo("Update downloaded: " & AvailVersion.Text)

            If Not AppInfo.OldUpdate Then
                Dim startInfo As New ProcessStartInfo()
                Dim installer As New Process()
                ' UseShellExecute lets the shell launch the installer and show any elevation
                ' prompt. Declining that prompt raises a Win32Exception with native code 1223
                ' (ERROR_CANCELLED).
                startInfo.UseShellExecute = True
                With startInfo
                    .FileName = String.Format("{0}Setup.exe", AppInfo.UpdateFolder)
                    .WindowStyle = ProcessWindowStyle.Normal
                End With
                Try
                    Dim started = Process.Start(startInfo)
                Catch ex As Win32Exception
                    ' Only code 1223 is reported and returns. A Win32Exception with any other code
                    ' is caught without a message, and execution goes on to the End below.
                    If ex.NativeErrorCode = 1223 Then
                        Utilities.LogError("The installation was cancelled by the user", ex)
                        Dim result = MsgBox("The installation was cancelled.", MsgBoxStyle.Exclamation)
                        Return
                    End If
                Catch ex As Exception
                    Utilities.LogError("The installer could not be started", ex)
                    Dim result = MsgBox("The installer could not be started. Please run it manually.", MsgBoxStyle.Critical)
                    Return
                End Try
                ' End stops the whole process at once, skipping the normal form-closing events,
                ' and the started installer keeps running on its own.
                Helpers.LogInfo("Installer started, closing the application")
                End
            End If

            ' Reached only on the OldUpdate path. Yes ends the process; No leaves the form open
            ' with the Yes button enabled again.
            Dim answer = MessageBox.Show("The beta has been downloaded. Close the application now to install it?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Select Case answer
                Case Windows.Forms.DialogResult.Yes
                    End
                Case Windows.Forms.DialogResult.No
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Connectivity is checked before anything else, so with no connection the method stops without
    ''' starting Timer or asking for confirmation.
    ''' </summary>
    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click

        If Not Helpers.IsInternetAvailable() Then
            Dim result = MessageBox.Show("No internet connection is available. Please check your connection and try again.", "No connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Timer starts before the confirmation, so it is running even when the user answers No.
        Timer.Start()

        ' Yes chooses the download by AppInfo.OldUpdate: StartDownload for the regular installer,
        ' StartBetaDownload otherwise. No returns before the button is disabled.
        Select Case MsgBox("The update will be downloaded and installed. Do you want to continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            Case MsgBoxResult.Yes
                If Not AppInfo.OldUpdate Then
                    StartDownload()
                Else
                    StartBetaDownload()
                End If
            Case MsgBoxResult.No
                Exit Sub
        End Select
        btnYes.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens AppInfo.InstallerUrl with the system's default handler. The regular path then closes
    ''' the form; the OldUpdate path keeps it open.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try

            If Not AppInfo.OldUpdate Then
                Dim browser As Process

                browser = Process.Start(AppInfo.InstallerUrl)
                Me.Close()
            Else
                Dim betaBrowser = Process.Start(AppInfo.InstallerUrl)
            End If

        Catch Ex As Exception
            Utilities.LogError("The browser could not be started", Ex)

            ' With overrideUpdating set, the raw exception message is shown, otherwise a generic
            ' one; the Yes/No answer is not read.
            If AppInfo.overrideUpdating Then
                Dim result = MsgBox(Ex.Message, MsgBoxStyle.Critical)
            Else
                Dim answer = MessageBox.Show("An error has occurred. The browser could not be started.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' CancelAsync makes client raise DownloadFileCompleted with Cancelled set, and that handler
    ''' deletes the partial file and hides the progress controls. This method only records the
    ''' cancel and zeroes the bar.
    ''' </summary>
    Private Sub downCancel_Click(sender As Object, e As EventArgs) Handles downCancel.Click

        client.CancelAsync()

        client.Dispose()

        downloadCancelled = True

        percent.Value = 0

    End Sub

    ''' <summary>
    ''' Opens a fixed changelog web page, with the same logging and overrideUpdating-based messages
    ''' as LinkLabel1_LinkClicked.
    ''' </summary>
    Private Sub YoloWhoolo(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            Dim browser = Process.Start("https://updates.example/changelog")

        Catch Ex As Exception
            Utilities.LogError("The changelog page could not be opened", Ex)

            If AppInfo.overrideUpdating Then
                Dim result = MsgBox(Ex.Message, MsgBoxStyle.Critical)
            Else
                Dim answer = MessageBox.Show("An error has occurred. The changelog page could not be opened.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fancy way of formatting byte number
    ''' </summary>
    Public Shared Function BytesToString(ByVal byteCount As Long) As String
        ' x is the size in kilobytes, and each threshold picks the unit: under 100 shows "KB",
        ' under 1024 "kB", under 1,048,576 megabytes, then gigabytes and terabytes. For example,
        ' 51,200 bytes gives x = 50 and "50.00 KB", and 2,621,440 bytes gives x = 2560 and "2.50
        ' MB".
        Try
            Dim KB As Integer = 1024
            Dim MB As Integer = KB * KB
            ' MB * KB is 1,073,741,824, which still fits in an Integer.
            Dim GB As Integer = MB * KB

            If byteCount < KB Then Return byteCount.ToString("0") & " B"
            Dim x As Double = byteCount / KB
            If x < 100 Then Return (byteCount / KB).ToString("0.00") & " KB"
            If x < 1024 Then Return (byteCount / KB).ToString("0.00") & " kB"
            If x < 1048576 Then Return (byteCount / MB).ToString("0.00") & " MB"
            If x < 1073741824 Then Return (byteCount / MB / KB).ToString("0.00") & " GB"
            If x < 1099511627776 Then Return (byteCount / GB / KB).ToString("0.00") & " TB"
            Return byteCount.ToString() & " KB"
        Catch ex As Exception
            ' Any failure while formatting returns the plain byte count with no unit.
            Return byteCount.ToString()
        End Try
    End Function

    ''' <summary>
    ''' Method to calculate the downloadspeed by the amount of bytes received
    ''' </summary>
    Private Sub GetCurrentDownspeed(bytesReceived As Long)
        ' The first call, while bytesPerSecond is 0, only stores the current time and byte count
        ' as a baseline. Later calls compare against that baseline and move it forward.
        If bytesPerSecond = 0 Then
            BytesCurrent = Now
            bytesPerSecond = bytesReceived
        Else
            Dim curtime As Date = Now
            Dim elasped As TimeSpan = curtime - BytesCurrent
            ' Only intervals whose whole-seconds component is non-zero update the baseline. For
            ' example, 2.7 seconds elapsed with 600,000 new bytes gives 600,000 / 2 = 300,000.
            If elasped.Seconds <> 0 Then
                Dim bytechange = bytesReceived - bytesPerSecond
                Dim speed As Double = bytechange / elasped.Seconds
                bytesPerSecond = bytesReceived
                BytesCurrent = curtime
            End If
        End If
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
    End Sub

    Private Sub Resized(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Replaces the cancel button's image with the hover resource scaled to a square of Height
    ''' minus 10, so a 40-pixel button gets 30 by 30. The resized bitmap is an independent copy, so
    ''' hoverImage can be disposed at once. The previous image is disposed only after the new one is
    ''' assigned.
    ''' </summary>
    Private Sub downCancel_MouseEnter(sender As Object, e As EventArgs) Handles downCancel.MouseEnter
        Dim hoverImage As Bitmap = New Bitmap(My.Resources.CancelHover)
        Dim resized As Bitmap = New Bitmap(hoverImage, CInt(sender.Height - 10), CInt(sender.Height - 10))
        hoverImage.Dispose()
        Dim oldImage As Image = CType(sender.Image, Image)
        sender.Image = resized
        If oldImage IsNot Nothing Then oldImage.Dispose()
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Regular update path: attach handlers, show the progress controls, clear an old Setup.exe,
    ''' restart the stopwatch, then start the download chosen by AppInfo.UpdateType.
    ''' DownloadFileAsync returns immediately, and results come back through the two client
    ''' handlers.
    ''' </summary>
    Public Sub StartDownload()
        Try
            btnYes.Enabled = False

            ' Removing before adding keeps exactly one subscription of each handler even if this
            ' method runs more than once on the same client. RemoveHandler does nothing when the
            ' handler is not attached.
            RemoveHandler client.DownloadProgressChanged, AddressOf Client_DownloadProgressChanged
            RemoveHandler client.DownloadFileCompleted, AddressOf Client_DownloadFileCompleted
            AddHandler client.DownloadProgressChanged, AddressOf Client_DownloadProgressChanged
            AddHandler client.DownloadFileCompleted, AddressOf Client_DownloadFileCompleted

            txtDown.Visible = True
            percent.Visible = True
            downCancel.Visible = True

            Dim location = My.Application.Info.Version.Major & My.Application.Info.Version.Minor & My.Application.Info.Version.Build

            Try

                ' An existing Setup.exe is removed first. If removal fails, no download starts and
                ' the progress controls are hidden again.
                If My.Computer.FileSystem.FileExists(CStr(AppInfo.UpdateFolder & "Setup.exe")) Then

                    My.Computer.FileSystem.DeleteFile(CStr(AppInfo.UpdateFolder & "Setup.exe"))

                End If

            Catch ex As Exception
                MsgBox("The previous update file could not be removed.", MsgBoxStyle.Critical)
                txtDown.Visible = False
                percent.Visible = False
                downCancel.Visible = False
                Exit Sub
            End Try

            ' Client_DownloadProgressChanged divides by this fresh stopwatch, so the speed shown
            ' covers only this transfer.
            downloadStopwatch = New Stopwatch()
            downloadStopwatch.Start()

            ' UpdateType is matched exactly against "exe", "zip" and "manual". Both "exe" and
            ' "zip" save to Setup.exe in UpdateFolder, from InstallerUrl and PackageUrl
            ' respectively. Any other value throws, and the general handler below logs and reports
            ' it.
            Select Case AppInfo.UpdateType
                Case "exe"
                    client.Timeout = 30000
                    client.DownloadFileAsync(New Uri(AppInfo.InstallerUrl), String.Format("{0}Setup.exe", AppInfo.UpdateFolder))
                    client.Dispose()
                Case "zip"
                    client.Timeout = 30000
                    client.DownloadFileAsync(New Uri(AppInfo.PackageUrl), String.Format("{0}Setup.exe", AppInfo.UpdateFolder))
                    client.Dispose()
                ' The manual case downloads nothing. Yes opens PackageUrl in the default handler;
                ' if that fails, the address is shown in a message instead.
                Case "manual"
                    Dim answer = MessageBox.Show("The installer for this version is not available. Do you want to download it manually?", "Installer not available", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    Select Case answer
                        Case Windows.Forms.DialogResult.Yes
                            Try
                                Dim browser = Process.Start(AppInfo.PackageUrl)
                            Catch ex As Exception
                                Utilities.LogError("The download page could not be opened", ex)
                                MsgBox("The download page could not be opened. Please visit: " & AppInfo.PackageUrl, MsgBoxStyle.Exclamation)
                            End Try
                        Case Windows.Forms.DialogResult.No
                            Exit Sub
                    End Select
                Case Else
                    Throw New Exception("Unknown update type")
            End Select

        Catch ex As WebException
            ' These handlers cover exceptions thrown before DownloadFileAsync returns. A protocol
            ' error reports 404 separately from other HTTP statuses, and timeouts and failed name
            ' lookups get connection messages. Each handled case hides the progress controls.
            Select Case ex.Status
                Case WebExceptionStatus.ProtocolError
                    Dim response As HttpWebResponse = DirectCast(ex.Response, HttpWebResponse)
                    Select Case response.StatusCode
                        Case Net.HttpStatusCode.NotFound
                            MsgBox("The update could not be found on the server.", MsgBoxStyle.Exclamation)
                            Utilities.LogError("Update file not found", ex)
                            txtDown.Visible = False
                            percent.Visible = False
                            downCancel.Visible = False
                        Case Else
                            MsgBox("The server returned an error: " & ex.ToString & " " & response.StatusCode.ToString, MsgBoxStyle.Exclamation)
                            Utilities.LogError("Server error while downloading the update", ex)
                            txtDown.Visible = False
                            percent.Visible = False
                            downCancel.Visible = False
                    End Select

                Case WebExceptionStatus.Timeout
                    MsgBox("The connection to the update server timed out. Please try again later.", MsgBoxStyle.Exclamation)
                    Utilities.LogError("Connection error while downloading the update", ex)
                    txtDown.Visible = False
                    percent.Visible = False
                    downCancel.Visible = False
                    Exit Sub
                Case WebExceptionStatus.NameResolutionFailure
                    MsgBox("The update server could not be reached. Please check your connection.", MsgBoxStyle.Exclamation)
                    Utilities.LogError("Connection error while downloading the update", ex)
                    txtDown.Visible = False
                    percent.Visible = False
                    downCancel.Visible = False
            End Select
        Catch ex As Exception
            ' Any other exception is logged and shown with its full text; the Yes/No answer is not
            ' read.
            Utilities.LogError("Unexpected error while updating", ex)
            Dim result = MessageBox.Show("An error has occurred: " & ex.ToString, "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            txtDown.Visible = False
            percent.Visible = False
            downCancel.Visible = False
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as StartDownload without the UpdateType choice. It always downloads
    ''' AppInfo.InstallerUrl and saves it as SetupBeta.exe in the application's own folder rather
    ''' than in UpdateFolder.
    ''' </summary>
    Public Sub StartBetaDownload()
        Try
            btnYes.Enabled = False

            RemoveHandler client.DownloadProgressChanged, AddressOf Client_DownloadProgressChanged
            RemoveHandler client.DownloadFileCompleted, AddressOf Client_DownloadFileCompleted
            AddHandler client.DownloadProgressChanged, AddressOf Client_DownloadProgressChanged
            AddHandler client.DownloadFileCompleted, AddressOf Client_DownloadFileCompleted

            txtDown.Visible = True
            percent.Visible = True
            downCancel.Visible = True

            Dim location = My.Application.Info.Version.Major & My.Application.Info.Version.Minor & My.Application.Info.Version.Build

            Try

                ' The old beta file is looked for in My.Application.Info.DirectoryPath, the same
                ' folder the new download is written to.
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\SetupBeta.exe") Then

                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\SetupBeta.exe")

                End If

            Catch ex As Exception
                MsgBox("The previous beta file could not be removed.", MsgBoxStyle.Critical)
                txtDown.Visible = False
                percent.Visible = False
                downCancel.Visible = False
                Exit Sub
            End Try

            ' Restarted here for the same reason as in StartDownload: the progress handler
            ' measures speed from this point.
            downloadStopwatch = New Stopwatch()
            downloadStopwatch.Start()

            client.Timeout = 30000
            client.DownloadFileAsync(New Uri(AppInfo.InstallerUrl), String.Format("{0}\SetupBeta.exe", My.Application.Info.DirectoryPath))
            client.Dispose()

        Catch ex As WebException
            ' Mirrors StartDownload's handling: same statuses and messages, and the progress
            ' controls are hidden in each listed case.
            Select Case ex.Status
                Case WebExceptionStatus.ProtocolError
                    Dim response As HttpWebResponse = DirectCast(ex.Response, HttpWebResponse)
                    Select Case response.StatusCode
                        Case Net.HttpStatusCode.NotFound
                            MsgBox("The update could not be found on the server.", MsgBoxStyle.Exclamation)
                            Utilities.LogError("Update file not found", ex)
                            txtDown.Visible = False
                            percent.Visible = False
                            downCancel.Visible = False
                        Case Else
                            MsgBox("The server returned an error: " & ex.ToString & " " & response.StatusCode.ToString, MsgBoxStyle.Exclamation)
                            Utilities.LogError("Server error while downloading the update", ex)
                            txtDown.Visible = False
                            percent.Visible = False
                            downCancel.Visible = False
                    End Select

                Case WebExceptionStatus.Timeout
                    MsgBox("The connection to the update server timed out. Please try again later.", MsgBoxStyle.Exclamation)
                    Utilities.LogError("Connection error while downloading the update", ex)
                    txtDown.Visible = False
                    percent.Visible = False
                    downCancel.Visible = False
                    Exit Sub
                Case WebExceptionStatus.NameResolutionFailure
                    MsgBox("The update server could not be reached. Please check your connection.", MsgBoxStyle.Exclamation)
                    Utilities.LogError("Connection error while downloading the update", ex)
                    txtDown.Visible = False
                    percent.Visible = False
                    downCancel.Visible = False
            End Select
        Catch ex As Exception
            Utilities.LogError("Unexpected error while updating", ex)
            Dim result = MessageBox.Show("An error has occurred: " & ex.ToString, "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            txtDown.Visible = False
            percent.Visible = False
            downCancel.Visible = False
            Exit Sub
        End Try
    End Sub
End Class
