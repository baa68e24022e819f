Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports A

''' <summary>
''' The update window UpdateForm: the update information comes from a temp folder (file://) or a
''' server on 127.0.0.1 that My.Settings.UpdateUrl points at. The installer is never run: the
''' download test stops where the code would start it.
''' </summary>
Public Class UpdateTests

    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>Writes the update information, the changelog and an installer, and points the setting at them.</summary>
    Private Function Offer(installerUrl As String, Optional changelog As Boolean = True) As String
        File.WriteAllBytes(Path.Combine(folder, "Setup.exe"), Enumerable.Repeat(CByte(7), 300000).ToArray())
        If changelog Then File.WriteAllText(Path.Combine(folder, "changelog.rtf"), "{\rtf1\ansi Fixed the mixer.\par}")
        File.WriteAllLines(Path.Combine(folder, "update.ini"),
                           {"[Update]", "LatestVersion=9.8.7", "UpdateType=exe",
                            "InstallerUrl=" & If(installerUrl, New Uri(Path.Combine(folder, "Setup.exe")).AbsoluteUri)})
        A.My.MySettings.Default.UpdateUrl = New Uri(Path.Combine(folder, "update.ini")).AbsoluteUri
        Return AppInfo.LatestVersion
    End Function

    ''' <summary>Runs an action and presses the named button of the message box it shows.</summary>
    Private Shared Sub Answer(button As String, action As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms
                        If f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance) Is Nothing Then Continue For
                        For Each b As Button In f.Controls.OfType(Of Button)()
                            If b.Text.Replace("&", "") = button Then timer.Stop() : b.PerformClick() : Return
                        Next
                    Next
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    Private Shared Sub WaitFor(done As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        While Not done() AndAlso watch.ElapsedMilliseconds < 15000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(done())
    End Sub

    ''' <summary>Keeps the finished download from the window, whose next step runs the installer.</summary>
    Private Class HeldClient
        Inherits TimeoutWebClient
        Public Finished As AsyncCompletedEventArgs
        Protected Overrides Sub OnDownloadFileCompleted(e As AsyncCompletedEventArgs)
            Finished = e
        End Sub
    End Class

    <Fact>
    Public Sub ShowsRunningAndLatestVersionWithChangelog()
        Dim latest = Offer(Nothing)
        Using f As New UpdateForm()
            f.Show()
            Assert.Matches("^v\d+\.\d+\.\d+$", f.CurrentVersion.Text)
            Assert.Equal(latest, f.AvailVersion.Text)
            Assert.Contains("Fixed the mixer.", f.Changelog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadsTheInstallerWithProgress()
        Offer(Nothing)
        Dim client As New HeldClient()
        Using f As New UpdateForm With {.client = client}
            f.Show()
            Answer("Yes", Sub() f.btnYes.PerformClick())
            Assert.True(f.percent.Visible)
            WaitFor(Function() client.Finished IsNot Nothing)
            Assert.Null(client.Finished.Error)
            Assert.Equal(100, f.percent.Value)
            Assert.StartsWith("Downloading 0.29 MB at ", f.txtDown.Text)
            Assert.Equal(File.ReadAllBytes(Path.Combine(folder, "Setup.exe")), File.ReadAllBytes(AppInfo.UpdateFolder & "Setup.exe"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelStopsTheDownloadAndRemovesTheFile()
        Dim port = New Sockets.TcpListener(IPAddress.Loopback, 0)
        port.Start() : Dim address = "http://127.0.0.1:" & CType(port.LocalEndpoint, IPEndPoint).Port & "/" : port.Stop()
        Using server As New HttpListener()
            server.Prefixes.Add(address)
            server.Start()
            server.BeginGetContext(Sub(r)
                                       Try
                                           Dim response = server.EndGetContext(r).Response
                                           response.ContentLength64 = 1000000
                                           response.OutputStream.Write(New Byte(65535) {}, 0, 65536)
                                           response.OutputStream.Flush()
                                       Catch ex As Exception
                                       End Try
                                   End Sub, Nothing)
            Offer(address & "Setup.exe")
            Using f As New UpdateForm()
                f.Show()
                Answer("Yes", Sub() f.btnYes.PerformClick())
                WaitFor(Function() f.percent.Value > 0)
                f.downCancel.PerformClick()
                WaitFor(Function() Not f.downCancel.Visible)
                Assert.True(f.downloadCancelled)
                Assert.False(File.Exists(AppInfo.UpdateFolder & "Setup.exe"))
                Assert.True(f.btnYes.Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SkipWritesTheVersionToTheRegistry()
        Dim latest = Offer(Nothing)
        Dim f As New UpdateForm()
        f.Show()
        Answer("Yes", Sub() f.Button2.PerformClick())
        Assert.True(f.IsDisposed)
        Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Juice Grinder\SkippedVersions", True)
            Assert.Equal("True", CStr(key.GetValue(latest)))
            key.DeleteValue(latest)
        End Using
    End Sub

    <Fact>
    Public Sub DeclineClosesTheWindowAndSkipsNothing()
        Dim latest = Offer(Nothing)
        Dim f As New UpdateForm()
        f.Show()
        Answer("No", Sub() f.Button2.PerformClick())
        Assert.True(f.IsDisposed)
        Assert.Null(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Juice Grinder\SkippedVersions", latest, Nothing))
    End Sub

    <Fact>
    Public Sub MissingChangelogIsReported()
        Offer(Nothing, changelog:=False)
        Using f As New UpdateForm()
            Assert.Equal("The changelog could not be loaded.", MessageBoxWatcher.TextShownBy(Sub() f.Show()))
        End Using
    End Sub

End Class
