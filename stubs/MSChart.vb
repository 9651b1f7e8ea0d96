' Stand-in for the MSChart ActiveX control, which is not to be had here. It draws no real chart:
' it paints the title, the chart type's name and one line per column with its label, its count and
' a bar in proportion. Only the members frmProbs and its designer use.
Namespace Global.MSChart20Lib
    Public Enum VtChChartType
        VtChChartType3dBar
        VtChChartType2dBar
        VtChChartType2dPie
    End Enum
End Namespace

Namespace Global.AxMSChart20Lib

    Public Class AxMSChart
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private Data(,) As Object
        Private Title As String = ""
        Private ChartStyle As MSChart20Lib.VtChChartType

        Public Property OcxState As AxHost.State
        Public Property ContainingControl As Control
        Public Property DataSource As Object
        Public Property RowLabel As String

        Public Sub New()
            ResizeRedraw = True
        End Sub

        ''' <summary>
        ''' Row 0 holds the labels and row 1 the counts.
        ''' </summary>
        Public Property ChartData() As Object
            Get
                Return Data
            End Get
            Set(ByVal Value As Object)
                Data = Value
                Invalidate()
            End Set
        End Property

        Public Property TitleText() As String
            Get
                Return Title
            End Get
            Set(ByVal Value As String)
                Title = Value
                Invalidate()
            End Set
        End Property

        Public Property chartType() As MSChart20Lib.VtChChartType
            Get
                Return ChartStyle
            End Get
            Set(ByVal Value As MSChart20Lib.VtChChartType)
                ChartStyle = Value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim lineHeight As Integer = Font.Height + 4
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Title, Font, brush, 4, 4)
                e.Graphics.DrawString(ChartStyle.ToString(), Font, brush, 4, 4 + lineHeight)
                If Data Is Nothing Then Return
                Dim total As Double = 0
                For col As Integer = 0 To Data.GetUpperBound(1)
                    total += Val(Data(1, col))
                Next
                For col As Integer = 0 To Data.GetUpperBound(1)
                    Dim y As Integer = 4 + (col + 3) * lineHeight
                    e.Graphics.DrawString(Data(0, col) & ": " & Data(1, col), Font, brush, 4, y)
                    If total > 0 Then
                        e.Graphics.FillRectangle(Brushes.SteelBlue, 150, y, CInt((Width - 160) * Val(Data(1, col)) / total), lineHeight - 4)
                    End If
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
