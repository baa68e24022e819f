Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports A

''' <summary>
''' The settings window WA ("Application Settings and User Functions"): the jobs that run without
''' the main window AM. WA's Load reads AM's settings and AM can't be created here (under Mono the
''' failed Load disposes the window), so the window is built but not shown, and its buttons are
''' clicked as the user would (OnClick). Options can't be built at all: see the README.
''' </summary>
Public Class SettingsWindowTests

    Private Const ProgramKey As String = "SOFTWARE\DalleTec\Shaper Rater"
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Private Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Runs an action while a timer answers each window it opens; any window still open after
    ''' ten seconds is closed, so a dialog nobody answers fails the test instead of hanging it.
    ''' </summary>
    Private Shared Sub Answering(answer As Action(Of Form), action As Action)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim until = Date.Now.AddSeconds(10)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                           If Date.Now > until Then dialog.Close() Else answer(dialog)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub RemoveRewritesTheUserListInTheRegistry()
        Using key = Registry.CurrentUser.CreateSubKey(ProgramKey & "\UserSetup")
            key.SetValue("DeductType", 2)
        End Using
        Using f As New WA()
            For Each row In {"/opt/mix|Mixer", "/opt/label|Labels", "/opt/calc|Calculator"}
                f.ListView1.Items.Add(row.Split("|"c)(0)).SubItems.Add(row.Split("|"c)(1))
            Next
            f.ListView1.Items(1).Selected = True
            Click(f.Button2)
            Assert.Equal({"/opt/mix", "/opt/calc"}, f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
        End Using
        Using key = Registry.CurrentUser.OpenSubKey(ProgramKey & "\UserSetup")
            Assert.Equal({"Left0", "Left1", "Right0", "Right1"}, key.GetValueNames().OrderBy(Function(n) n).ToArray())
            Assert.Equal("/opt/calc", key.GetValue("Left1"))
            Assert.Equal("Calculator", key.GetValue("Right1"))
        End Using
    End Sub

    <Fact>
    Public Sub AddAsksForTheProgramAndItsMenuName()
        Dim program = Path.Combine(folder, "mixer.sh")
        File.WriteAllText(program, "")
        Using f As New WA()
            f.OpenFileDialog1.InitialDirectory = folder
            ' The file dialog takes the program's file, the input dialog its menu name.
            Answering(Sub(dialog)
                          Dim boxes = AllControls(dialog).ToList()
                          Dim input = boxes.OfType(Of TextBox)().FirstOrDefault(Function(t) t.Name = "Input")
                          Dim fileName = boxes.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
                          If input IsNot Nothing Then
                              input.Text = "Mixer"
                              boxes.OfType(Of Button)().First(Function(b) b.Name = "OK").PerformClick()
                          ElseIf fileName IsNot Nothing AndAlso dialog.AcceptButton IsNot Nothing Then
                              fileName.Text = program
                              CType(dialog.AcceptButton, Button).PerformClick()
                          End If
                      End Sub, Sub() Click(f.Button1))
            Assert.Equal(1, f.ListView1.Items.Count)
            Assert.Equal(program, f.ListView1.Items(0).Text)
            Assert.Equal("Mixer", f.ListView1.Items(0).SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub PrivacyHelpOpensThePrivacySettingsPage()
        ' A help viewer that writes down what it was asked to show.
        Dim viewer = Path.Combine(folder, "viewer.sh")
        Dim shown = Path.Combine(folder, "shown.txt")
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" > '" & shown & "'" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        A.My.MySettings.Default.PrivacyHelpUrl = Path.Combine(folder, "privacy.html")
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Try
            Using f As New WA()
                GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
                    Invoke(f.LinkLabel2, {New LinkLabelLinkClickedEventArgs(f.LinkLabel2.Links(0))})
            End Using
            Dim until = Date.Now.AddSeconds(10)
            Do Until File.Exists(shown) AndAlso File.ReadAllText(shown) <> "" OrElse Date.Now > until
                Threading.Thread.Sleep(50)
            Loop
        Finally
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
        End Try
        Assert.Equal(Path.Combine(folder, "privacy.html") & "::/Privacy Settings", File.ReadAllText(shown).Trim())
    End Sub

End Class
