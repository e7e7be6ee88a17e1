' Stand-in for the Chart control of System.Windows.Forms.DataVisualization, whose Mono build throws
' in Chart.BeginInit. It holds only what QSO_Report1's designer calls, and draws nothing.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
    Public ReadOnly Property Legends As New Collection(Of Legend)
    Public ReadOnly Property Series As New Collection(Of Series)

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class ChartArea
    Public Property Name As String
End Class

Public Class Legend
    Public Property Name As String
End Class

Public Class Series
    Public Property Name As String
    Public Property ChartArea As String
    Public Property Legend As String
End Class
