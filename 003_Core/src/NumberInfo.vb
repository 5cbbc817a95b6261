''' <summary>
''' One bet row of MoNi: play name, number text, bet count and multiplier.
''' </summary>
Public Class NumberInfo
    Public Property Name As String
    Public Property Number As String
    Public Property Total As Integer
    Public Property Bei As Integer
    ''' <summary>
    ''' Two coins a bet, times the multiplier.
    ''' </summary>
    Public ReadOnly Property Price As Integer
        Get
            Return Total * Bei * 2
        End Get
    End Property
End Class
