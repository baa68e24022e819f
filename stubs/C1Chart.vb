' Stand-in for ComponentOne C1Chart (C1.Win.C1Chart), which can't be had here: a chart control
' that holds its groups, series, labels and axis flag as the program sets them, draws the series
' plainly (bars, lines or pie slices), saves itself as an image file and prints through a
' PrintDocument. Its PropBag (the layout the designer reads from the form's .resx) is read as
' plain "Name=value" lines:
'   ChartType=Bar|XYPlot|Pie   the type of group 0
'   Series=name1;name2;...     one series per name, the name being its Label
'   Points=n                   the number of points (Y values) of each series
' Only the members the program uses are here.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Namespace C1.Win.C1Chart

    Public Enum Chart2DTypeEnum
        XYPlot
        Bar
        Pie
    End Enum

    Public Enum BorderStyleEnum
        None
        Solid
    End Enum

    Public Enum LabelCompassEnum
        North
        South
        East
        West
        Radial
    End Enum

    Public Enum AttachMethodEnum
        Coordinate
        DataIndex
    End Enum

    Public Enum PrintScaleEnum
        ScaleToFit
        NoScale
    End Enum

    Public Class C1Chart
        Inherits Control
        Implements ISupportInitialize

        Private _propBag As String = ""

        Public ReadOnly Property ChartGroups As New ChartGroups()
        Public ReadOnly Property ChartLabels As New ChartLabels()
        Public ReadOnly Property ChartArea As New Area()

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        ''' <summary>The layout: chart type, series names and point count (see the top of this file).</summary>
        <Browsable(False)>
        Public Property PropBag As String
            Get
                Return _propBag
            End Get
            Set(value As String)
                _propBag = If(value, "")
                Dim names As String() = {}
                Dim points As Integer = 1
                For Each line As String In _propBag.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim eq As Integer = line.IndexOf("="c)
                    If eq < 0 Then Continue For
                    Dim value1 As String = line.Substring(eq + 1).Trim()
                    Select Case line.Substring(0, eq).Trim()
                        Case "ChartType" : ChartGroups.Group0.ChartType = CType([Enum].Parse(GetType(Chart2DTypeEnum), value1), Chart2DTypeEnum)
                        Case "Series" : names = value1.Split(";"c)
                        Case "Points" : points = CInt(value1)
                    End Select
                Next
                ChartGroups.Group0.ChartData.SeriesList.Load(names, points)
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Writes the chart, at its own size, to an image file of the given format.</summary>
        Public Sub SaveImage(fileName As String, format As ImageFormat)
            SaveImage(fileName, format, Size)
        End Sub

        ''' <summary>Writes the chart, drawn at the given size, to an image file of the given format.</summary>
        Public Sub SaveImage(fileName As String, format As ImageFormat, imageSize As Size)
            Using bmp As New Bitmap(imageSize.Width, imageSize.Height)
                Using g As Graphics = Graphics.FromImage(bmp)
                    Render(g, New Rectangle(Point.Empty, imageSize))
                End Using
                ' Through a FileStream, so that the file name is read as every other path of the program is.
                Using fs As IO.FileStream = IO.File.Create(fileName)
                    bmp.Save(fs, format)
                End Using
            End Using
        End Sub

        ''' <summary>Prints the chart on the default printer, fitted to the page's margins; with no printer, nothing.</summary>
        Public Sub PrintChart(scale As PrintScaleEnum)
            Using doc As New PrintDocument()
                If Not doc.PrinterSettings.IsValid Then Return
                doc.PrintController = New StandardPrintController()
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim r As Rectangle = If(scale = PrintScaleEnum.ScaleToFit, e.MarginBounds, New Rectangle(e.MarginBounds.Location, Size))
                        Render(e.Graphics, r)
                    End Sub
                doc.Print()
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Render(e.Graphics, ClientRectangle)
        End Sub

        ' Draws every series of group 0 in the given rectangle, and the labels attached to points.
        Private Sub Render(g As Graphics, bounds As Rectangle)
            g.Clear(BackColor)
            Dim list As ChartDataSeriesCollection = ChartGroups.Group0.ChartData.SeriesList
            If list.Count = 0 Then Return
            Dim plot As Rectangle = Rectangle.Inflate(bounds, -20, -20)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            Dim points As Integer = list(0).Y.Length
            Dim maxY As Double = 0
            For i As Integer = 0 To list.Count - 1
                For j As Integer = 0 To list(i).Y.Length - 1
                    maxY = Math.Max(maxY, Math.Abs(list(i).Y(j)))
                Next
            Next
            If maxY = 0 Then maxY = 1
            Dim spots As New Dictionary(Of String, PointF)
            Select Case ChartGroups.Group0.ChartType
                Case Chart2DTypeEnum.Pie
                    Dim total As Double = 0
                    For i As Integer = 0 To list.Count - 1
                        total += Math.Abs(list(i).Y(0))
                    Next
                    Dim side As Integer = Math.Min(plot.Width, plot.Height)
                    Dim pie As New Rectangle(plot.X + (plot.Width - side) \ 2, plot.Y + (plot.Height - side) \ 2, side, side)
                    Dim start As Single = -90
                    For i As Integer = 0 To list.Count - 1
                        Dim sweep As Single = If(total = 0, 0, CSng(360 * Math.Abs(list(i).Y(0)) / total))
                        Using b As New SolidBrush(SeriesColor(i))
                            g.FillPie(b, pie, start, sweep)
                        End Using
                        Dim mid As Double = (start + sweep / 2) * Math.PI / 180
                        spots(i & ",0") = New PointF(CSng(pie.X + side / 2 + Math.Cos(mid) * side / 3), CSng(pie.Y + side / 2 + Math.Sin(mid) * side / 3))
                        start += sweep
                    Next
                Case Else
                    Dim slot As Single = CSng(plot.Width / Math.Max(points, 1))
                    Dim barW As Single = slot / (list.Count + 1)
                    For i As Integer = 0 To list.Count - 1
                        Dim prev As PointF? = Nothing
                        For j As Integer = 0 To list(i).Y.Length - 1
                            Dim h As Single = CSng(plot.Height * Math.Abs(list(i).Y(j)) / maxY)
                            Dim top As New PointF(plot.X + j * slot + (i + 0.5F) * barW, plot.Bottom - h)
                            Using b As New SolidBrush(SeriesColor(i)), p As New Pen(SeriesColor(i), 2)
                                If ChartGroups.Group0.ChartType = Chart2DTypeEnum.Bar Then
                                    g.FillRectangle(b, top.X, top.Y, barW, h)
                                    If ChartGroups.Group0.ShowOutline Then g.DrawRectangle(Pens.Black, top.X, top.Y, barW, h)
                                    top.X += barW / 2
                                Else
                                    top.X += barW / 2
                                    g.FillEllipse(b, top.X - 3, top.Y - 3, 6, 6)
                                    If prev.HasValue Then g.DrawLine(p, prev.Value, top)
                                    prev = top
                                End If
                            End Using
                            spots(i & "," & j) = top
                        Next
                    Next
                    If ChartArea.AxisX.Visible Then g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                    g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            End Select
            Dim style As Style = ChartLabels.DefaultLabelStyle
            For Each lbl As Label In ChartLabels.LabelsCollection
                Dim key As String = lbl.AttachMethodData.SeriesIndex & "," & lbl.AttachMethodData.PointIndex
                If Not lbl.Visible OrElse lbl.AttachMethod <> AttachMethodEnum.DataIndex OrElse Not spots.ContainsKey(key) Then Continue For
                Dim f As Font = If(style.Font, Font)
                Dim sz As SizeF = g.MeasureString(lbl.Text, f)
                Dim at As New PointF(spots(key).X - sz.Width / 2, spots(key).Y - sz.Height - lbl.Offset)
                If style.Opaque Then
                    Using b As New SolidBrush(style.BackColor)
                        g.FillRectangle(b, at.X, at.Y, sz.Width, sz.Height)
                    End Using
                End If
                If style.Border.BorderStyle = BorderStyleEnum.Solid Then g.DrawRectangle(Pens.Black, at.X, at.Y, sz.Width, sz.Height)
                g.DrawString(lbl.Text, f, Brushes.Black, at)
            Next
        End Sub

        Private Shared Function SeriesColor(i As Integer) As Color
            Dim palette As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.DarkOrange, Color.Teal, Color.SlateGray}
            Return palette(i Mod palette.Length)
        End Function
    End Class

    ''' <summary>The chart's groups: two, as in the library; the program uses group 0.</summary>
    Public Class ChartGroups
        Public ReadOnly Property Group0 As New ChartGroup()
        Public ReadOnly Property Group1 As New ChartGroup()

        Default Public ReadOnly Property Item(index As Integer) As ChartGroup
            Get
                Return If(index = 0, Group0, If(index = 1, Group1, Nothing))
            End Get
        End Property
    End Class

    Public Class ChartGroup
        Public Property ChartType As Chart2DTypeEnum = Chart2DTypeEnum.Bar
        Public Property ShowOutline As Boolean = True
        Public ReadOnly Property ChartData As New ChartData()
    End Class

    Public Class ChartData
        Public ReadOnly Property SeriesList As New ChartDataSeriesCollection()
    End Class

    ''' <summary>The series of a group, as many as the PropBag names.</summary>
    Public Class ChartDataSeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of ChartDataSeries)

        Friend Sub Load(names As String(), points As Integer)
            Clear()
            For Each name As String In names
                Add(New ChartDataSeries(name, points))
            Next
        End Sub
    End Class

    Public Class ChartDataSeries
        Public Property Label As String
        Public ReadOnly Property Y As ChartDataArray

        Friend Sub New(label As String, points As Integer)
            Me.Label = label
            Y = New ChartDataArray(points)
        End Sub
    End Class

    ''' <summary>The values of a series, a fixed number of points.</summary>
    Public Class ChartDataArray
        Private ReadOnly values As Double()

        Friend Sub New(points As Integer)
            values = New Double(points - 1) {}
        End Sub

        Public ReadOnly Property Length As Integer
            Get
                Return values.Length
            End Get
        End Property

        Default Public Property Item(index As Integer) As Double
            Get
                Return values(index)
            End Get
            Set(value As Double)
                values(index) = value
            End Set
        End Property
    End Class

    Public Class ChartLabels
        Public ReadOnly Property DefaultLabelStyle As New Style()
        Public ReadOnly Property LabelsCollection As New LabelsCollection()
    End Class

    Public Class LabelsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Label)

        Public Function AddNewLabel() As Label
            Dim lbl As New Label()
            Add(lbl)
            Return lbl
        End Function
    End Class

    Public Class Label
        Public Property Text As String = ""
        Public Property Compass As LabelCompassEnum
        Public Property Offset As Integer
        Public Property Visible As Boolean
        Public Property Connected As Boolean
        Public Property AttachMethod As AttachMethodEnum
        Public ReadOnly Property AttachMethodData As New AttachMethodData()
    End Class

    Public Class AttachMethodData
        Public Property GroupIndex As Integer
        Public Property SeriesIndex As Integer
        Public Property PointIndex As Integer
    End Class

    Public Class Style
        Public Property Font As Font
        Public Property BackColor As Color = Color.Transparent
        Public Property Opaque As Boolean
        Public ReadOnly Property Border As New Border()
    End Class

    Public Class Border
        Public Property BorderStyle As BorderStyleEnum
    End Class

    Public Class Area
        Public ReadOnly Property AxisX As New Axis()
    End Class

    Public Class Axis
        Public Property Visible As Boolean = True
    End Class

End Namespace
