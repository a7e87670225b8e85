' Stand-in for the Dundas chart control (Dundas.Charting.WinControl), a third-party library no
' registry here serves. It holds only what Kombinationen uses: it keeps the points of its series
' and draws the first series as plain columns with their labels.
Imports System.ComponentModel

Namespace Global.Dundas.Charting.WinControl

    Public Enum GradientType
        None
        DiagonalLeft
        VerticalCenter
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        Solid
    End Enum

    Public Enum LegendDocking
        Bottom
    End Enum

    Public Enum LegendStyle
        Row
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property BackGradientEndColor As Color
        Public Property BackGradientType As GradientType
        Public Property BorderLineColor As Color
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public Property ChartData As String
        Public ReadOnly Property Legend As New Legend
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property Series As New SeriesCollection
        Public Property Title As String
        Public Property TitleFont As Font
        Public Property TitleFontColor As Color

        Public Sub New()
            DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' The stub only repaints. The Dundas chart's ResetAutoValues also resets the automatically
        ''' calculated values, such as axis scales, so they are computed again.
        ''' </summary>
        Public Sub ResetAutoValues()
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' The stub draws only the first series, as plain columns scaled to its largest value. It
        ''' ignores ChartType, the other series, the legend, chart areas, axis settings, palette,
        ''' gradients and 3D style, unlike the Dundas chart, which renders every series by its chart
        ''' type in its chart area along with the legend and axes.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim Schrift = If(TitleFont, Font)
            g.DrawString(Title, Schrift, New SolidBrush(TitleFontColor), 8, 4)
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Return
            Dim Punkte = Series(0).Points
            Dim Flaeche As New Rectangle(40, 30, Width - 60, Height - 80)
            Dim Hoechst = Math.Max(1.0, Punkte.Max(Function(p) p.YValues(0)))
            Dim Breite = Flaeche.Width / Punkte.Count
            g.DrawRectangle(Pens.Gray, Flaeche)
            g.DrawString(Hoechst.ToString(), Font, Brushes.Black, 2, Flaeche.Top)
            For i = 0 To Punkte.Count - 1
                Dim Hoehe = CSng(Punkte(i).YValues(0) / Hoechst * Flaeche.Height)
                Dim Links = CSng(Flaeche.Left + i * Breite + Breite * 0.15)
                g.FillRectangle(Brushes.SteelBlue, Links, Flaeche.Bottom - Hoehe, CSng(Breite * 0.7), Hoehe)
                g.DrawString(Punkte(i).AxisLabel, Font, Brushes.Black, Links, Flaeche.Bottom + 2 + (i Mod 2) * 14)
            Next
        End Sub
    End Class

    Public Class BorderSkin
        Public Property FrameBackColor As Color
        Public Property FrameBackGradientEndColor As Color
        Public Property PageColor As Color
    End Class

    Public Class Legend
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Docking As LegendDocking
        Public Property LegendStyle As LegendStyle
    End Class

    Public Class ChartArea
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderStyle As ChartDashStyle
        Public Property Name As String
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property WallWidth As Integer
    End Class

    Public Class Axis
        Public Property Interlaced As Boolean
        Public Property Interval As Double
        Public Property LineColor As Color
        Public ReadOnly Property MajorGrid As New Grid
        Public Property Maximum As Double
        Public Property Minimum As Double
        Public Property TitleFont As Font
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property LineColor As Color
        Public Property LineStyle As ChartDashStyle
    End Class

    Public Class ChartAreaCollection
        Inherits List(Of ChartArea)

        Default Public Overloads ReadOnly Property Item(Name As String) As ChartArea
            Get
                Return Find(Function(a) a.Name = Name)
            End Get
        End Property
    End Class

    Public Class Series
        Public Property BackGradientEndColor As Color
        Public Property BackGradientType As GradientType
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property ChartArea As String
        Public Property ChartType As String
        Public Property MarkerSize As Integer
        Public Property Name As String
        Public ReadOnly Property Points As New DataPointCollection
        Public Property ShadowOffset As Integer
        Public Property XValueIndexed As Boolean
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)

        Public Overloads Function Add(Name As String) As Series
            Dim Neu As New Series With {.Name = Name}
            Add(Neu)
            Return Neu
        End Function
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property ToolTip As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValues = {CDbl(yValue)}})
            Return Count - 1
        End Function
    End Class

End Namespace
