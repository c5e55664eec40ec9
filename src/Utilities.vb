''' <summary>
''' Defines the numeric session state codes and turns each into display text.
''' </summary>
Public Class Utilities
    Public Const STATE_ACTIVE As Integer = 0
    Public Const STATE_ENDED As Integer = 1

    Public Shared Function sGetStateString(ByVal iState As Integer) As String
        Select Case iState
            Case STATE_ACTIVE : Return "Active"
            Case STATE_ENDED : Return "Ended"
        End Select
        ' Any code other than the two constants gives an empty string.
        Return ""
    End Function
End Class
