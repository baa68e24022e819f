Imports System.IO
Imports System.Reflection
Imports System.Reflection.Emit
Imports A

''' <summary>
''' The exception window T: the report it writes, sending it (to the MailBee stand-in's pickup
''' folder on this machine), and the check of the e-mail address.
''' </summary>
Public Class ExceptionWindowTests

    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "exc-" & Guid.NewGuid().ToString("N"))).FullName

    ''' <summary>The window for an exception thrown and caught here, in the given data folder.</summary>
    Private Shared Function Window(folder As String) As T
        Common.Globals.DataFolder = folder & Path.DirectorySeparatorChar
        Try
            Throw New InvalidOperationException("The mixer ran dry.")
        Catch ex As Exception
            T.ExceptionObject = ex
        End Try
        Dim f As New T()
        f.chkRestart.Checked = False
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Shows the window in an AppDomain that has an entry assembly, as the running program has
    ''' (the report starts with it): an empty program is made and run there first.
    ''' </summary>
    Private Shared Sub ShowWithEntryAssembly()
        Dim folder = CStr(AppDomain.CurrentDomain.GetData("folder"))
        Dim program = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("Entry"), AssemblyBuilderAccess.Save, folder)
        Dim type = program.DefineDynamicModule("Entry", "Entry.exe").DefineType("Entry")
        Dim main = type.DefineMethod("Main", MethodAttributes.Static Or MethodAttributes.Public)
        main.GetILGenerator().Emit(OpCodes.Ret)
        type.CreateType()
        program.SetEntryPoint(main)
        program.Save("Entry.exe")
        AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(folder, "Entry.exe"))
        Window(folder).Dispose()
    End Sub

    Private Shared Function Box(f As T, name As String) As TextBox
        Return CType(f.Controls(name), TextBox)
    End Function

    <Fact>
    Public Sub WritesTheReportOfTheException()
        Dim domain = AppDomain.CreateDomain("report", Nothing, AppDomain.CurrentDomain.SetupInformation)
        domain.SetData("folder", folder)
        domain.DoCallBack(AddressOf ShowWithEntryAssembly)
        AppDomain.Unload(domain)
        Dim report = File.ReadAllText(Directory.GetFiles(Path.Combine(folder, "Errors")).Single())
        Assert.Contains("Message: The mixer ran dry.", report)
        Assert.Contains("Stack Trace: at Tests.ExceptionWindowTests.Window", report)
    End Sub

    <Fact>
    Public Sub SendsTheReportByMailToThePickupFolder()
        Dim pickup = Path.Combine(folder, "pickup")
        MailBee.SmtpMail.Smtp.PickupFolder = pickup
        File.WriteAllText(Path.Combine(folder, "online.txt"), "")
        A.My.MySettings.Default.UpdateUrl = New Uri(Path.Combine(folder, "online.txt")).AbsoluteUri
        Dim f = Window(folder)
        Box(f, "EmailAddressTextBox").Text = "mixer@example.org"
        Box(f, "DescriptionTextBox").Text = "Pressed Mix."
        ' With Non Critical checked the trace log goes along, zipped.
        File.WriteAllText(Path.Combine(folder, "Trace.log"), "Mixed 10 ml.")
        f.chkNonCrit.Checked = True
        Dim shown = MessageBoxWatcher.TextShownBy(
            Sub()
                CType(f.Controls("SendReportButton"), Button).PerformClick()
                Dim until = Date.Now.AddSeconds(20)
                Do Until f.IsDisposed OrElse Date.Now > until
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
            End Sub)
        ' Application.ExitThread and Exit, which the window calls then, post quit messages that
        ' would end later message loops of the test run: message boxes take them until one stays.
        For tries = 1 To 3
            If MessageBoxWatcher.TextShownBy(Sub() MessageBox.Show("-")) IsNot Nothing Then Exit For
        Next
        Assert.Equal("The error report has been sent. Thank you for your help.", shown)
        Dim mail = File.ReadAllText(Directory.GetFiles(pickup, "*.eml").Single())
        Assert.Contains("User Email: mixer@example.org Description: Pressed Mix.", mail)
        Assert.Matches("filename=""?\d+_\d+_\d+_\d+_\d+_\d+\.txt", mail)
        Assert.Contains("filename=Trace.zip", mail)
        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(folder, "Trace.zip"))
            Assert.Equal({"Trace.log"}, zip.EntryFileNames.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub RefusesAnAddressThatIsNoEmailAddress()
        Using f = Window(folder)
            Box(f, "EmailAddressTextBox").Text = "mixer at home"
            Dim shown = MessageBoxWatcher.TextShownBy(Sub() f.ValidateChildren(ValidationConstraints.None))
            Assert.Equal("The email address entered is not valid. Choose Retry to correct it or Cancel to clear it.", shown)
        End Using
    End Sub

End Class
