' A Windows Forms window whose constructor builds its controls through InitializeComponent, and
' whose Dispose releases the component container before the base form cleans up. It declares
' labels, a panel, and C1NumericEdit inputs for flavour cost and size values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class KQ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, because until
    ''' then every WithEvents field below is still Nothing.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' container throws.
        Try
            ' Owned components are released only on explicit disposal, when disposing is True, and
            ' not when the call comes from finalization.
            If disposing Then
                ' The container can be Nothing if the form never created container-owned
                ' components, so the check avoids a null reference.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls and follow them if a
    ''' field is reassigned.
    ''' </summary>
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    ''' <summary>
    ''' Cost inputs exist only for flavours 11 through 17, while size inputs cover flavours 1
    ''' through 20.
    ''' </summary>
    Friend WithEvents Flav17Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Flav16Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Flav15Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Flav14Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Flav13Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Flav12Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Flav11Cost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Panel As Panel
    ''' <summary>
    ''' The size inputs are declared from 20 down to 1, and this order has no effect on layout or
    ''' tab order.
    ''' </summary>
    Friend WithEvents Flav20Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav19Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav18Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav17Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav16Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav15Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav14Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav13Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav12Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav11Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav10Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav9Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav8Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav7Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav6Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav5Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav4Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav3Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav2Size As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Flav1Size As C1.Win.C1Input.C1NumericEdit
End Class
