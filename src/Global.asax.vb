''' <summary>
''' Keeps an application-wide Collection of SessionState records keyed by session ID. Each new
''' session adds a record, each request with a session refreshes its last-activity time, and a
''' session's end marks its record ended without removing it. Application_Start must create the
''' collection before any other handler runs.
''' </summary>
Public Class Global_asax
    Inherits System.Web.HttpApplication

    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        Application("Sessions") = New Collection
    End Sub

    Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        Dim state As New SessionState
        state.m_AuthUser = Request.ServerVariables("REMOTE_USER")
        state.m_LogonDateTime = Now
        state.m_LastDateTime = Now
        state.m_State = Utilities.STATE_ACTIVE
        ' Collection.Add throws if this session ID is already a key.
        CType(Application("Sessions"), Collection).Add(state, Session.SessionID)
    End Sub

    Sub Application_PostAcquireRequestState(ByVal sender As Object, ByVal e As EventArgs)
        If Context.Session IsNot Nothing Then
            Dim coll As Collection = CType(Application("Sessions"), Collection)
            CType(coll(Session.SessionID), SessionState).m_LastDateTime = Now
        End If
    End Sub

    Sub Session_End(ByVal sender As Object, ByVal e As EventArgs)
        Dim coll As Collection = CType(Application("Sessions"), Collection)
        CType(coll(Session.SessionID), SessionState).m_State = Utilities.STATE_ENDED
    End Sub
End Class
