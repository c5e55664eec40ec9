''' <summary>
''' A mutable per-session record whose m_State holds one of the Utilities state codes.
''' </summary>
Public Class SessionState
    Public m_State As Integer
    Public m_AuthUser As String
    Public m_SAUserName As String
    Public m_LogonEncy As String
    Public m_LogonDateTime As Date
    Public m_LastDateTime As Date
End Class
