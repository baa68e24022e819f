Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form disposal runs even if disposing the container throws.
        Try
            ' Components are released only on an explicit Dispose call; when the finaliser runs,
            ' disposing is False and they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()

        ' Me is passed on only after InitializeComponent has created the controls; the field
        ' initialisers below have already run by this point.
        JNZ.A(Me, XV.W(153488), XV.W(153492) <> 0)
        JNZ.A(Me, XV.W(153496), XV.W(153500) <> 0)
        JNZ.A(Me, XV.W(153504), XV.W(153508) <> 0)
        JNZ.A(Me, XV.W(153512), XV.W(153516) <> 0)
        FXZ.A(Me)

        Dim result As Object = KW.W()
        MO.A(SO.A(), XV.W(153520))
    End Sub


#Region "Variables"

    ''' <summary>
    ''' Shared, so every AM window sees one value, set once when the class is first used. Declared
    ''' As Object, so it holds a boxed Boolean and each read needs a conversion back.
    ''' </summary>
    Public Shared PQA As Object = XV.W(152820) <> 0
    Public Shared AMA As Object = XV.W(152824) <> 0
    ''' <summary>
    ''' The "&lt;&gt; 0" turns the integer into a Boolean: any non-zero value gives True, zero gives
    ''' False.
    ''' </summary>
    Public WMA As Boolean = XV.W(152864) <> 0
    Public Shared SMA As String = PV.A(268907)
    Public Shared KMA As Boolean = XV.W(152828) <> 0

#Region "Non-Fonts"
    Public MMA As Boolean = XV.W(152868) <> 0
    Public VMA As Object = XV.W(152872) <> 0
    Public ZMA As Object = String.Empty
#End Region


#Region "Using Stripped Functions"

    Public LMA As Object = PV.A(268918)
    Private NMA As Boolean = XV.W(152876) <> 0
#End Region

    Public JMA As Boolean = XV.W(152880) <> 0
    Public BMA As Boolean = XV.W(152884) <> 0
    Public RMA As Boolean = XV.W(152888) <> 0
    Public UMA As Boolean = XV.W(152892) <> 0
    Public GMA As Boolean = XV.W(152896) <> 0
    Public TMA As Boolean = XV.W(152900) <> 0
    Public EMA As Integer = XV.W(152904)

#Region "Labs and Stuff"
    Public PMA As Integer = XV.W(152908)
    Public XMA As Integer = XV.W(152912)
    Public CVA As Integer = XV.W(152916)
    Public AVA As Integer = XV.W(152920)
    Public WVA As Integer = XV.W(152924)
    Public SVA As Integer = XV.W(152928)
    Public QVA As Integer = XV.W(152932)
    Public MVA As Integer = XV.W(152936)
    Public VVA As Integer = XV.W(152940)
    Public ZVA As Integer = XV.W(152944)
    Public OVA As Integer = XV.W(152948)
    Public LVA As Integer = XV.W(152952)
    Public NVA As Integer = XV.W(152956)
    Public IVA As Integer = XV.W(152960)
    Public FVA As Integer = XV.W(152964)
    Public JVA As Integer = XV.W(152968)
    Public YVA As Integer = XV.W(152972)
    Public KVA As Integer = XV.W(152976)
    Public DVA As Integer = XV.W(152980)
    Public BVA As Integer = XV.W(152984)
    Public RVA As Integer = XV.W(152988)
    Public UVA As Integer = XV.W(152992)
    Public GVA As Integer = XV.W(152996)

#End Region

    Public HVA As Boolean = XV.W(153000) <> 0
    Public EVA As Object = Nothing
    Public PVA As Object = XV.W(153004) <> 0
    ''' <summary>
    ''' Each window owns its own folder dialog, created with the form rather than on first use.
    ''' </summary>
    Private XVA As DialogExtender.VistaFolderBrowserDialog = New DialogExtender.VistaFolderBrowserDialog()
#End Region


#Region "Font Styles"

    ''' <summary>
    ''' Shared font, created once and used by every window; disposing it from one form would leave
    ''' the others holding a disposed font.
    ''' </summary>
    Public Shared CZA As Font = IDS.A(PV.A(21271), XV.M(152832), XV.W(152836))

#End Region

#Region "Text Color"

    Public Shared AZA As Font = IDS.A(PV.A(21271), XV.M(152840), XV.W(152844))
#End Region

    Private WZA As String = PV.A(269120)

#Region "Booleans that need to be stored"

    Public SZA As Boolean = XV.W(153008) <> 0
#End Region

#Region "Waiting spinner"

    Public QZA As Integer = XV.W(153012)
    Public MZA As Integer = XV.W(153016)

#End Region

    Public VZA As Double = XV.V(153020)
    Public ZZA As Double = XV.V(153028)
    Public OZA As Double = XV.V(153036)
    Public LZA As Double = XV.V(153044)
    Public NZA As Double = XV.V(153052)
    Public IZA As Double = XV.V(153060)
    Public FZA As Double = XV.V(153068)
    Public JZA As Double = XV.V(153076)
    Public YZA As Double = XV.V(153084)
    Public KZA As Double = XV.V(153092)
    Public DZA As Double = XV.V(153100)
    Public BZA As Double = XV.V(153108)
    Public RZA As Double = XV.V(153116)
    Public UZA As Double = XV.V(153124)
    Public GZA As Double = XV.V(153132)
    Public TZA As Double = XV.V(153140)
    Public HZA As Double = XV.V(153148)
    Public EZA As Double = XV.V(153156)
    Public PZA As Double = XV.V(153164)
    Public XZA As Double = XV.V(153172)
    Public COA As Double = XV.V(153180)
    Public AOA As Double = XV.V(153188)
    Public WOA As Double = XV.V(153196)
    Public SOA As Double = XV.V(153204)

    Public QOA As Boolean = XV.W(153212) <> 0
    Public VOA As Boolean = XV.W(153216) <> 0
    Public ZOA As Boolean = XV.W(153220) <> 0
    Public OOA As Integer = XV.W(153224)

    Public LOA As Boolean = XV.W(153228) <> 0
    Public NOA As Integer = XV.W(153232)
    Public FOA As Boolean = XV.W(153236) <> 0

    Public JOA As Boolean = XV.W(153240) <> 0
    Public DOA As Boolean = XV.W(153244) <> 0
    Public BOA As Boolean = XV.W(153248) <> 0
    Public ROA As Boolean = XV.W(153252) <> 0

    ''' <summary>
    ''' Shared, so this is evaluated once per process, before any window is constructed.
    ''' </summary>
    Public Shared UOA As Object = String.Concat(XXM.A(XV.W(152848)), PV.A(237286))
    Public Shared TOA As String = String.Empty
    Public EOA As Boolean = XV.W(153256) <> 0
    Public POA As Boolean = XV.W(153260) <> 0
    Public Shared CLA As Boolean = XV.W(152852) <> 0

    Public WLA As Boolean = XV.W(153264) <> 0
    Public QLA As Boolean = XV.W(153268) <> 0
    Public MLA As Boolean = XV.W(153272) <> 0
    Public VLA As Boolean = XV.W(153276) <> 0
    ''' <summary>
    ''' The BitArray has the fixed length given by the first argument, with every bit starting at
    ''' the second; a negative length throws ArgumentOutOfRangeException while the form is being
    ''' constructed.
    ''' </summary>
    Public YLA As BitArray = New BitArray(XV.W(153280), XV.W(153284) <> 0)

    ''' <summary>
    ''' Without an As clause this field is typed Object, not String.
    ''' </summary>
    Public DLA = String.Empty


    Public Shared BLA As Object = XV.W(152856) <> 0
#Region "Thread Locks"
    ''' <summary>
    ''' Also typed Object; it is built from a fresh Object for each window, so forms do not share
    ''' it.
    ''' </summary>
    Private ULA = New Object
    Public TLA As Boolean = XV.W(153288) <> 0
    Public HLA As Boolean = XV.W(153292) <> 0
    Public ELA As Boolean = XV.W(153296) <> 0
#End Region
    Public PLA As Integer = XV.W(153300)

    Public MNA As Boolean = XV.W(153304) <> 0

    Public Shared VNA As String = String.Empty
    Public LNA As String = String.Empty

    Public NNA As Object = XV.W(153308) <> 0

    Public INA As Boolean = XV.W(153312) <> 0

    Public FNA As Boolean = XV.W(153316) <> 0
    Public YNA As Object = XV.W(153320)
    Public KNA As Object = XV.W(153324)
    Public DNA As Boolean = XV.W(153328) <> 0
    Public BNA As Boolean = XV.W(153332) <> 0
    Public RNA As Integer = XV.W(153336)
    Public UNA As String = PV.A(20695)
    Public TNA As Boolean = XV.W(153340) <> 0

    Public HNA As Boolean = XV.W(153344) <> 0

    Public CIA As Integer = XV.W(153360)

    Public ENA As Boolean = XV.W(153348) <> 0

    Public PNA As Boolean = XV.W(153352) <> 0
    Public XNA As Boolean = XV.W(153356) <> 0

    Public BIA As Boolean = XV.W(153408) <> 0

    Public AIA As Boolean = XV.W(153364) <> 0
    Public WIA As Boolean = XV.W(153368) <> 0
    Public SIA As Boolean = XV.W(153372) <> 0
    Public QIA As Boolean = XV.W(153376) <> 0
    Public MIA As Boolean = XV.W(153380) <> 0
    Public VIA As Boolean = XV.W(153384) <> 0
    Public ZIA As Boolean = XV.W(153388) <> 0
    Public IIA As Boolean = XV.W(153392) <> 0
    Public FIA As Boolean = XV.W(153396) <> 0
    Public JIA As String = String.Empty
    Public KIA As Boolean = XV.W(153400) <> 0
    Public DIA As Boolean = XV.W(153404) <> 0
    Public RIA As Integer = XV.W(153412)
    Public UIA As Integer = XV.W(153416)
    Public GIA As Integer = XV.W(153420)
    Public TIA As Integer = XV.W(153424)
    Public HIA As Integer = XV.W(153428)
    Public EIA As Integer = XV.W(153432)
    Public PIA As Boolean = XV.W(153436) <> 0
    Public XIA As String = ""
    Public CFA As Boolean = XV.W(153440) <> 0
    Public AFA As Integer = XV.W(153444)
    Public WFA As Integer = XV.W(153448)
    Public Shared SFA As Integer = XV.W(152860)
    Public QFA As Boolean = XV.W(153452) <> 0
    Public VFA As Boolean = XV.W(153456) <> 0
    Public ZFA As Boolean = XV.W(153460) <> 0
    Public LFA As Integer = XV.W(153464)
    ''' <summary>
    ''' Computed once when the window is created; the stored value is not refreshed afterwards.
    ''' </summary>
    Public IFA As Integer = OV.LW(Global.A.GGA.A())
    Public JFA As Integer = XV.W(153468)
    Public DFA As Integer = XV.W(153472)
    Public BFA As Boolean = XV.W(153476) <> 0
    Public UFA As String = ""
    Public TFA As Boolean = XV.W(153480) <> 0


    Public HFA As Boolean = XV.W(153484) <> 0

End Class
