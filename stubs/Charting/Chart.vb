' Stands in for System.Windows.Forms.DataVisualization.Charting.Chart (the .NET chart control; Mono's
' throws NotImplementedException on Series.Add): DataBind reads the rows of DataSource (DataTable, DataView
' or BindingSource) into each series, and the control paints them as plain grouped bars in the series'
' colours, with the X labels under each group, a value scale and a legend of the series names.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Linq

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New Collection(Of Series)
        Public Property DataSource As Object

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Sub DataBind()
            Dim list As IEnumerable = TryCast(ListBindingHelper.GetList(DataSource), IEnumerable)
            Dim columns As PropertyDescriptorCollection = If(list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(list))
            For Each s As Series In Series
                s.BoundPoints.Clear()
                If list Is Nothing Then Continue For
                Dim x As PropertyDescriptor = If(String.IsNullOrEmpty(s.XValueMember), Nothing, Column(columns, s.XValueMember))
                ' Only the first of the comma-separated YValueMembers is bound, whereas the .NET
                ' chart binds each listed member as one of the point's Y values.
                Dim y As PropertyDescriptor = Column(columns, s.YValueMembers.Split(","c)(0).Trim())
                For Each item As Object In list
                    Dim value As Object = y.GetValue(item)
                    s.BoundPoints.Add(New KeyValuePair(Of String, Double)(
                        If(x Is Nothing, CStr(s.BoundPoints.Count + 1), Convert.ToString(x.GetValue(item))),
                        If(value Is Nothing OrElse IsDBNull(value), 0, Convert.ToDouble(value))))
                Next
            Next
            Invalidate()
        End Sub

        Private Shared Function Column(columns As PropertyDescriptorCollection, name As String) As PropertyDescriptor
            Dim found As PropertyDescriptor = columns.Find(name, True)
            If found Is Nothing Then Throw New ArgumentException("Column with name '" & name & "' was not found.")
            Return found
        End Function

        ''' <summary>
        ''' Every series is painted as flat grouped bars, and Area3DStyle and BorderWidth are never
        ''' read, whereas the .NET chart draws in 3D when Area3DStyle.Enable3D is set.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            g.SmoothingMode = SmoothingMode.AntiAlias

            ' Legend on the right: a colour box and the name of each series.
            Dim legendWidth As Integer = 0
            If Legends.Count > 0 Then
                For Each s As Series In Series
                    legendWidth = Math.Max(legendWidth, CInt(g.MeasureString(s.Name, Font).Width) + 30)
                Next
                Dim ly As Integer = 10
                For Each s As Series In Series
                    Using brush As New SolidBrush(SeriesColor(s))
                        g.FillRectangle(brush, Width - legendWidth, ly + 2, 12, 12)
                    End Using
                    g.DrawString(s.Name, Font, Brushes.Black, Width - legendWidth + 16, ly)
                    ly += Font.Height + 6
                Next
            End If

            Dim plot As New Rectangle(70, 10, Width - legendWidth - 90, Height - 20 - Font.Height - 10)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return

            ' Value scale from the lowest (or 0) to the highest value (or 0), in four steps.
            Dim values As IEnumerable(Of Double) = Series.SelectMany(Function(s) s.BoundPoints.Select(Function(p) p.Value))
            Dim low As Double = Math.Min(0, values.DefaultIfEmpty(0).Min())
            Dim high As Double = Math.Max(0, values.DefaultIfEmpty(0).Max())
            If high = low Then high = low + 1
            Dim yOf = Function(v As Double) CSng(plot.Bottom - (v - low) / (high - low) * plot.Height)
            Using grid As New Pen(Color.LightGray)
                For i As Integer = 0 To 4
                    Dim v As Double = low + (high - low) * i / 4
                    g.DrawLine(grid, plot.Left, yOf(v), plot.Right, yOf(v))
                    Dim label As String = v.ToString("N0")
                    g.DrawString(label, Font, Brushes.Black, plot.Left - 4 - g.MeasureString(label, Font).Width, yOf(v) - Font.Height / 2.0F)
                Next
            End Using
            Using border As New Pen(If(ChartAreas.Count > 0 AndAlso Not ChartAreas(0).BorderColor.IsEmpty, ChartAreas(0).BorderColor, Color.Black))
                g.DrawRectangle(border, plot)
            End Using

            ' One group of bars per X label (taken from the first series), one bar per series.
            Dim groups As Integer = Series.Select(Function(s) s.BoundPoints.Count).DefaultIfEmpty(0).Max()
            If groups = 0 OrElse Series.Count = 0 Then Return
            Dim groupWidth As Single = CSng(plot.Width / groups)
            Dim barWidth As Single = groupWidth * 0.8F / Series.Count
            Dim labelRight As Single = Single.MinValue
            For i As Integer = 0 To groups - 1
                Dim left As Single = plot.Left + i * groupWidth + groupWidth * 0.1F
                For n As Integer = 0 To Series.Count - 1
                    Dim s As Series = Series(n)
                    If i >= s.BoundPoints.Count Then Continue For
                    Dim top As Single = Math.Min(yOf(s.BoundPoints(i).Value), yOf(0))
                    Dim bar As New RectangleF(left + n * barWidth, top, Math.Max(1, barWidth - 1), Math.Max(1, Math.Abs(yOf(s.BoundPoints(i).Value) - yOf(0))))
                    Using brush As Brush = If(s.BackGradientStyle = GradientStyle.DiagonalLeft AndAlso Not s.BackSecondaryColor.IsEmpty,
                                              New LinearGradientBrush(bar, SeriesColor(s), s.BackSecondaryColor, LinearGradientMode.ForwardDiagonal),
                                              CType(New SolidBrush(SeriesColor(s)), Brush))
                        g.FillRectangle(brush, bar)
                    End Using
                Next
                ' X labels that would run into the previous one are left out.
                Dim text As String = If(Series(0).BoundPoints.Count > i, Series(0).BoundPoints(i).Key, "")
                Dim textWidth As Single = g.MeasureString(text, Font).Width
                Dim textLeft As Single = plot.Left + i * groupWidth + (groupWidth - textWidth) / 2
                ' Overlapping X labels are simply dropped, whereas the .NET chart offsets, rotates
                ' or wraps labels so that they fit.
                If textLeft > labelRight Then
                    g.DrawString(text, Font, Brushes.Black, textLeft, plot.Bottom + 4)
                    labelRight = textLeft + textWidth + 4
                End If
            Next
        End Sub

        Private Shared Function SeriesColor(s As Series) As Color
            Return If(s.Color.IsEmpty, Color.SteelBlue, s.Color)
        End Function
    End Class

End Namespace
