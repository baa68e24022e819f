Imports System.Reflection
Imports LogicNP.ShellObjects
Imports Shaper_Rater
Imports DYMO.Label.Framework
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Management
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports System.Globalization
Imports Microsoft.VisualBasic.ApplicationServices
Imports Gurock.SmartInspect

Namespace My
    Partial Friend Class MyApplication
        Private Sub App_NetworkAvailabilityChanged(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged
        End Sub

        Public j As String

        Private Sub Me_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup


            ' Requests a single-threaded apartment on the startup thread before any form is
            ' created. Main already runs in one (STAThread), and Mono refuses any change of apartment
            ' on a running thread, so the request is made only when the thread is in another.
            If Thread.CurrentThread.GetApartmentState() <> ApartmentState.STA Then Thread.CurrentThread.ApartmentState = ApartmentState.STA


            ' An invalid language name makes the CultureInfo constructor throw; the error is
            ' logged and the system culture stays in effect.
            Try
                Thread.CurrentThread.CurrentCulture = New CultureInfo(StringTable.GetString(1))
                Thread.CurrentThread.CurrentUICulture = New CultureInfo(StringTable.GetString(1))
            Catch
                ' The log text comes from the string table too; when that can't be read, start-up
                ' goes on without the entry.
                Try
                    My.Application.Log.WriteEntry(StringTable.GetString(12), TraceEventType.Error)
                Catch
                End Try
            End Try

            ' Any failure querying the scan service is ignored so startup never stops here.
            Try

                Dim RetVal As Integer = ServiceControl.GetServiceStatus(sScanService)
            Catch
            End Try

        End Sub


        Private Sub App_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException

            'Missing Object Model - Scanning Interface
            If e.Exception.ToString.Replace("Vintasoft.Twain.TwainException: ", "").Contains(StringTable.GetString(105)) Then
                ' Matched against the exception text with the library type prefix removed; this
                ' case shows a message and skips all logging.
                MsgBox(StringTable.GetString(176), vbCritical)
                Exit Sub
            End If
            'TWAIN Low Memory
            If e.Exception.ToString.Replace("VintaSoft.TWAIN.TwainException: ", "") = StringTable.GetString(112) Then
                ' End terminates the process at once, so nothing below runs for this case.
                MsgBox(StringTable.GetString(176), vbExclamation)
                End

            End If

            If CBool(Configuration.ConfigurationManager.AppSettings(StringTable.GetString(116))) Then
                SmartInspect.AddSession("App").Reset()
            End If

            SmartInspect.AddSession("App").LogError(StringTable.GetString(400) & Date.Now.ToString & StringTable.GetString(451) & Date.Now.ToString)

            SmartInspect.AddSession("App").LogException(e.Exception)

            ' Flushed before any dialog opens so the entry survives even if the process ends while
            ' it shows.
            SmartInspect.AddSession("App").Flush()

            ' Both branches hand the exception over through T.ExceptionObject before T opens modally.
            Try
                If My.Settings.ErrorNotification Then
                    T.ExceptionObject = e.Exception
                    Dim dR As DialogResult = My.Forms.T.ShowDialog()
                    My.Forms.T.Visible = False
                Else

                    T.ExceptionObject = e.Exception
                    Dim dR As DialogResult = My.Forms.T.ShowDialog()


                End If
            Catch ex As Exception
                ' Guarded separately so a logging failure still lets the message below reach the
                ' user.
                Try


                    SmartInspect.AddSession("App").LogError(StringTable.GetString(454))
                    SmartInspect.AddSession("App").LogException(ex)
                Catch
                End Try
                Functions.MsgBox(StringTable.GetString(517), e.Exception)
            End Try

        End Sub

    End Class
End Namespace
