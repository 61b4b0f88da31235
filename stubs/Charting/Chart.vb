' Stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono build throws
' NotImplementedException in Chart.BeginInit. It holds only the members the program calls and draws
' each series' points plainly: columns, or a line for SeriesChartType.Line.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column = 10
        Line = 3
    End Enum

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Owner As Chart

        Public Sub AddXY(x As Object, y As Object)
            ' Unlike the library's AddXY, which returns the new point's index, this returns
            ' nothing and keeps X only as label text, converting it with CStr.
            Add(New DataPoint With {.AxisLabel = CStr(x), .YValues = {CDbl(y)}})
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        ''' <summary>
        ''' The library's Series.Color starts empty and the chart fills it from its palette; here
        ''' every series starts SteelBlue.
        ''' </summary>
        Public Property Color As Color = Color.SteelBlue
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Friend Owner As Chart

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each s As Series In Me
                    If s.Name = name Then Return s
                Next
                Throw New ArgumentException("series not found: " & name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Points.Owner = Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class PrintingManager
        Private ReadOnly chart As Chart
        Friend Sub New(owner As Chart)
            chart = owner
        End Sub

        Public Sub PrintPaint(g As Graphics, area As Rectangle)
            chart.Draw(g, area)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Printing As PrintingManager

        Public Sub New()
            Series.Owner = Me
            Printing = New PrintingManager(Me)
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ' Draws every series into the area: a frame, an axis scaled to the largest value, and the
        ' points in the series' colour, each labelled with its X text.
        Friend Sub Draw(g As Graphics, area As Rectangle)
            Dim plot As New Rectangle(area.X + 30, area.Y + 10, area.Width - 40, area.Height - 30)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            g.DrawRectangle(Pens.Gray, plot)
            Dim top As Double = 1
            For Each s As Series In Series
                For Each p As DataPoint In s.Points
                    If p.YValues(0) > top Then top = p.YValues(0)
                Next
            Next
            Using f As New Font("Arial", 7)
                g.DrawString(top.ToString("0.##"), f, Brushes.Black, area.X, plot.Y)
                g.DrawString("0", f, Brushes.Black, area.X, plot.Bottom - 10)
                For Each s As Series In Series
                    Dim n As Integer = s.Points.Count
                    If n = 0 Then Continue For
                    Dim w As Single = CSng(plot.Width / n)
                    Dim last As PointF = PointF.Empty
                    Using b As New SolidBrush(s.Color), pen As New Pen(s.Color, 2)
                        For i As Integer = 0 To n - 1
                            Dim p As DataPoint = s.Points(i)
                            ' The library's axes scale to the data, negatives included; here the
                            ' scale top is never below 1 and a negative value gets zero height, so
                            ' a 0.5 value fills half the plot.
                            Dim h As Single = CSng(Math.Max(0, p.YValues(0)) / top * plot.Height)
                            Dim x As Single = plot.X + i * w
                            If s.ChartType = SeriesChartType.Line Then
                                Dim pt As New PointF(x + w / 2, plot.Bottom - h)
                                If i > 0 Then g.DrawLine(pen, last, pt)
                                last = pt
                            Else
                                g.FillRectangle(b, x + w * 0.15F, plot.Bottom - h, w * 0.7F, h)
                            End If
                            g.DrawString(p.AxisLabel, f, Brushes.Black, x, plot.Bottom + 2)
                        Next
                    End Using
                Next
            End Using
        End Sub
    End Class

End Namespace
