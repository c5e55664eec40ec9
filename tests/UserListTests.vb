''' <summary>
''' Tests a locally hosted userlist.aspx, sending network credentials and a separate cookie
''' container for each user, and pulls table rows out of the HTML with a regex. The test checks that
''' a new session adds exactly one row and that user names are HTML-encoded. It also checks that a
''' later request from an existing session keeps its logon time and moves only its last-activity
''' time forward.
''' </summary>
Public Class UserListTests
    Private Function sRows(ByVal oCookies As CookieContainer, ByVal sUser As String, ByVal sPassword As String) As String()
        Dim req As HttpWebRequest = CType(WebRequest.Create("http://127.0.0.1:8080/userlist.aspx"), HttpWebRequest)
        req.CookieContainer = oCookies
        req.Credentials = New NetworkCredential(sUser, sPassword)
        Using rd As New IO.StreamReader(req.GetResponse().GetResponseStream())
            ' Matching is case-sensitive, so the pattern's mixed-case tags must match the page
            ' output exactly.
            Return (From m As Match In Regex.Matches(rd.ReadToEnd(), "<TR><TD>(.*?)</td></tr>") Select m.Groups(1).Value).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub ListsEachSessionOnce()
        Dim oAlice As New CookieContainer, oBob As New CookieContainer
        Dim sFirst() As String = sRows(oAlice, "alice", "alice")
        Dim sBoth() As String = sRows(oBob, "<b>bob</b>", "bob")
        Dim sBob() As String = Split(sBoth.Except(sFirst).Single(), "</td><td>")
        Assert.Equal(sFirst.Length + 1, sBoth.Length)
        Assert.Equal({"Active", "&lt;b&gt;bob&lt;/b&gt;", "", ""}, sBob.Take(4))
        Assert.True(CDate(sBob(4)) <= CDate(sBob(5)))
        ' Waiting over a second lets the later last-activity time compare strictly greater.
        Threading.Thread.Sleep(1100)
        Dim sLater() As String = sRows(oAlice, "alice", "alice")
        Assert.Equal(sBoth.Length, sLater.Length)
        Dim sOld() As String = Split(sBoth.Except(sLater).Single(), "</td><td>")
        Dim sNew() As String = Split(sLater.Except(sBoth).Single(), "</td><td>")
        Assert.Equal({"Active", "alice", "", "", sOld(4)}, sNew.Take(5))
        Assert.True(CDate(sNew(5)) > CDate(sOld(5)))
    End Sub
End Class
