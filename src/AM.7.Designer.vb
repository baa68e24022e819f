Partial Class AM
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblFlav11 As Label
    Friend WithEvents Separator3 As LineSeparator
    Friend WithEvents Label37 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents flav20Name As TextBox
    Friend WithEvents flav19Name As TextBox
    Friend WithEvents flav18Name As TextBox
    Friend WithEvents flav17Name As TextBox
    Friend WithEvents flav16Name As TextBox
    Friend WithEvents flav15Name As TextBox
    Friend WithEvents flav14Name As TextBox
    Friend WithEvents flav13Name As TextBox
    Friend WithEvents flav12Name As TextBox
    Friend WithEvents flav11Name As TextBox
    Friend WithEvents Label94 As Label
    Friend WithEvents flav20Check As CheckBox
    Friend WithEvents Label96 As Label
    Friend WithEvents flav20PGPct As TextBox
    Friend WithEvents Label98 As Label
    Friend WithEvents flav20Pct As TextBox
    Friend WithEvents flav20VGPct As TextBox
    Friend WithEvents Label89 As Label
    Friend WithEvents flav19Check As CheckBox
    Friend WithEvents Label91 As Label
    Friend WithEvents flav19PGPct As TextBox
    Friend WithEvents Label93 As Label
    Friend WithEvents flav19Pct As TextBox
    Friend WithEvents flav19VGPct As TextBox
    Friend WithEvents Label83 As Label
    Friend WithEvents flav18Check As CheckBox
    Friend WithEvents Label85 As Label
    Friend WithEvents flav18PGPct As TextBox
    Friend WithEvents Label88 As Label
    Friend WithEvents flav18Pct As TextBox
    Friend WithEvents flav18VGPct As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents flav17Check As CheckBox
    Friend WithEvents Label73 As Label
    Friend WithEvents flav17PGPct As TextBox
    Friend WithEvents Label82 As Label
End Class
