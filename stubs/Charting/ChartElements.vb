' Stands in for System.Windows.Forms.DataVisualization.Charting.ChartArea (with its Area3DStyle), Legend,
' Series and the enums LightStyle and GradientStyle (the .NET chart control's elements; Mono's throws
' NotImplementedException on Series.Add): the members the report designers set. Chart.vb paints them.
Imports System.Collections.Generic
Imports System.Drawing

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum LightStyle
        None
        Realistic
    End Enum

    Public Enum GradientStyle
        None
        DiagonalLeft
    End Enum

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property Inclination As Integer
        Public Property IsClustered As Boolean
        Public Property LightStyle As LightStyle
        Public Property Rotation As Integer
        Public Property WallWidth As Integer
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BorderColor As Color
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property Color As Color
        Public Property BackSecondaryColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderWidth As Integer
        ' Names of the bound list's columns that give the X label and the Y value of each point.
        Public Property XValueMember As String
        Public Property YValueMembers As String
        ' Points filled by Chart.DataBind: X label and Y value.
        Friend ReadOnly BoundPoints As New List(Of KeyValuePair(Of String, Double))
    End Class

End Namespace
