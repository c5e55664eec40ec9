Partial Class userlist
    Inherits System.Web.UI.Page

#Region " Web Form Designer Generated Code "

    'This call is required by the Web Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    End Sub

    Private Sub Page_Init(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Init
        'CODEGEN: This method call is required by the Web Form Designer
        'Do not modify it using the code editor.
        InitializeComponent()
    End Sub

#End Region

    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim coll As Collection
        Dim state As SessionState
        Dim str As String = ""
        coll = CType(Application("Sessions"), Collection)
        ' Application("Sessions") must hold a Collection whose items are all SessionState, or the
        ' loop throws.
        For Each state In coll
            ' Rows are built as raw HTML, so the name and encyclopedia fields are HTML-encoded
            ' before insertion.
            str = str & "<TR><TD>" _
            & Utilities.sGetStateString(state.m_State) _
            & "</td><td>" & Server.HtmlEncode(state.m_AuthUser) _
            & "</td><td>" & Server.HtmlEncode(state.m_SAUserName) _
            & "</td><td>" & Server.HtmlEncode(state.m_LogonEncy) _
            & "</td><td>" & state.m_LogonDateTime.ToString() _
            & "</td><td>" & state.m_LastDateTime.ToString() & "</td></tr>"
        Next
        ' An empty collection leaves the label blank.
        lblOutput.Text = str
    End Sub

End Class
