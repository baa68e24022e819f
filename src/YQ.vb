' Shows the current record's five values as the first series of a chart, and hides the dialog when
' OK is pressed.
Option Strict Off
Option Explicit On

Public NotInheritable Class YQ
	Inherits System.Windows.Forms.Form
	
	Private Sub YQ_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Val reads only the leading number, so "12abc" gives 12 and text with no digits gives 0;
		' points Y(0) to Y(4) take Value1 to Value5 in order.
		OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y(0) = Val(Trim(Global.A.Common.Globals.CurrentRecord.Value1))
		OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y(1) = Val(Trim(Global.A.Common.Globals.CurrentRecord.Value2))
		OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y(2) = Val(Trim(Global.A.Common.Globals.CurrentRecord.Value3))
		OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y(3) = Val(Trim(Global.A.Common.Globals.CurrentRecord.Value4))
		OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y(4) = Val(Trim(Global.A.Common.Globals.CurrentRecord.Value5))
		Call CenterForm(Me, OKBut)
		Call StyleFormButtons(Me, OKBut)
	End Sub
	
	Private Sub OKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBut.Click
		' Hides rather than closes, so the form instance is not disposed.
		Me.Hide()
	End Sub
	
	Private Sub OtherChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherChart.Click
	End Sub
End Class
