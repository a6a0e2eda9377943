Namespace Demo
    ''' <summary>
    ''' The ticked axes in X..C order (numbers 1..6) with their pulse counts, and how many there are.
    ''' </summary>
    Public Class SelectInfo
        Public AxisNum As Integer
        Public Axis(5) As Integer
        Public Pulse(5) As Integer
    End Class
End Namespace
