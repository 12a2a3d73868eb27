' Stand-in for the Ameba web site (www.ameba.jp, ameblo.jp, peta.ameba.jp, ranking.ameba.jp, …)
' and for the maker's version notice: an HttpListener on http://+:PORT/ that the program reaches
' as its HTTP proxy, so it answers for every host. Every page is built from the data file
' (site-data.txt) held in memory; log-in keeps a session cookie, deletePeta.do removes the peta.

''' <summary>A received peta: who left it, when, its kind and its own token.</summary>
Public Class Peta
    Public Owner, From, Time, Kind, Token As String
    Public Today As Boolean
End Class

Public Class Server
    Implements IDisposable
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly sessions As New Dictionary(Of String, String)
    Public ReadOnly Passwords As New Dictionary(Of String, String)
    Public ReadOnly Petas As New List(Of Peta)
    Public ReadOnly Given As New List(Of String())
    Public ReadOnly Readers As New List(Of String())
    Public ReadOnly Amembers As New List(Of String())
    Public ReadOnly Follows As New List(Of String())
    Public ReadOnly Groups As New Dictionary(Of String, String())
    Public ReadOnly Rankings As New Dictionary(Of String, String())
    Public Version As String = ""

    Public Sub New(ByVal dataFile As String, ByVal port As Integer)
        For Each line As String In IO.File.ReadAllLines(dataFile, Encoding.UTF8)
            Dim f As String() = line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length < 2 OrElse f(0).StartsWith("#") Then Continue For
            Dim rest As String() = f.Skip(2).ToArray()
            Select Case f(0)
                Case "version" : Version = f(1)
                Case "user" : Passwords(f(1)) = f(2)
                Case "peta" : Petas.Add(New Peta With {.Owner = f(1), .From = f(2), .Time = f(3), .Kind = f(4), .Today = f(5) = "today", .Token = "enc" & (Petas.Count + 1).ToString("D4")})
                Case "gave" : Given.AddRange(rest.Select(Function(x) {f(1), x}))
                Case "readers" : Readers.AddRange(rest.Select(Function(x) {f(1), x}))
                Case "reads" : Readers.AddRange(rest.Select(Function(x) {x, f(1)}))
                Case "amembers" : Amembers.AddRange(rest.Select(Function(x) {f(1), x}))
                Case "applied" : Amembers.AddRange(rest.Select(Function(x) {x, f(1)}))
                Case "follows" : Follows.AddRange(rest.Select(Function(x) {f(1), x}))
                Case "followers" : Follows.AddRange(rest.Select(Function(x) {x, f(1)}))
                Case "group", "genre" : If f(0) = "group" Then Groups(f(1)) = rest Else Rankings(f(1)) = rest
                Case Else : Rankings(f(0)) = f.Skip(1).ToArray()
            End Select
        Next
        listener.Prefixes.Add("http://+:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loop_ As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        loop_.Start()
    End Sub

    Public Sub [Stop]() Implements IDisposable.Dispose
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As HttpListenerRequest = context.Request
        Dim response As HttpListenerResponse = context.Response
        Dim cookie As Cookie = request.Cookies("session")
        Dim user As String = Nothing
        SyncLock sessions
            If cookie IsNot Nothing Then sessions.TryGetValue(cookie.Value, user)
        End SyncLock
        Dim host As String = request.Url.Host
        Dim path As String = request.Url.AbsolutePath
        Dim q As Specialized.NameValueCollection = request.QueryString
        Dim page As Integer = If(Integer.TryParse(If(q("pageNo"), If(q("pageID"), q("page"))), page), page, 1)
        Dim html As New StringBuilder()
        Dim send As Action(Of String) = Sub(s) html.Append(s).Append(vbLf)
        If host = "www.ameba.jp" AndAlso path = "/login.do" AndAlso request.HttpMethod = "POST" Then
            Dim form As Specialized.NameValueCollection = Web.HttpUtility.ParseQueryString(New IO.StreamReader(request.InputStream).ReadToEnd())
            Dim id As String = form("amebaId")
            If id IsNot Nothing AndAlso Passwords.ContainsKey(id) AndAlso Passwords(id) = form("password") Then
                Dim token As String = Guid.NewGuid().ToString("N")
                SyncLock sessions
                    sessions(token) = id
                End SyncLock
                response.AppendHeader("Set-Cookie", "session=" & token & "; domain=.ameba.jp; path=/")
                response.Redirect("http://www.ameba.jp/")
                Return
            End If
        End If
        Select Case True
            Case host = "www.ameba.jp" AndAlso path = "/login.do"
                send("<html><head><title>ログイン</title></head><body>")
                send("<form method=""post"" action=""/login.do"">")
                send("<input id=""amebaId"" name=""amebaId"" type=""text"" value="""">")
                send("<input id=""password"" name=""password"" type=""password"" value="""">")
                send("<input id=""login_button"" type=""submit"" value=""ログイン"">")
                send("</form></body></html>")
            Case host = "www.ameba.jp"
                send("<html><head><title>Ameba</title>")
                If user IsNot Nothing Then send("<script>var amebaId = """ & user & """;</script>")
                send("</head><body>")
                For Each id As String In Passwords.Keys
                    send("<a href=""http://ameblo.jp/" & id & "/"">" & id & "</a>")
                Next
                send("<a href=""http://www.ameba.jp/login.do"">ログイン</a>")
                send("</body></html>")
            Case host = "ranking.ameba.jp"
                Dim key As String = If(path.EndsWith("/detail"), q("genreCode"), path.Substring(path.LastIndexOf("/"c) + 1))
                Dim list As String() = Nothing
                If key Is Nothing OrElse Not Rankings.TryGetValue(key, list) Then Rankings.TryGetValue("*", list)
                For Each id As String In Slice(list, page, 20)
                    send("<dd class=""title""><a href=""http://ameblo.jp/" & id & "/"">" & id & "のブログ</a></dd>")
                Next
            Case host = "peta.ameba.jp" AndAlso path = "/p/deletePeta.do"
                If user IsNot Nothing AndAlso q("key") = user Then
                    SyncLock Petas
                        Petas.RemoveAll(Function(p) p.Owner = user AndAlso p.Token = q("encPetaTargetId"))
                    End SyncLock
                End If
                send("<html><body>OK</body></html>")
            Case host = "peta.ameba.jp" AndAlso path = "/p/showPeta.do"
                Dim mine As Peta()
                SyncLock Petas
                    mine = Petas.Where(Function(p) p.Owner = user).ToArray()
                End SyncLock
                If user IsNot Nothing Then send("<p>今日ついたペタ：<span><strong>" & mine.Count(Function(p) p.Today) & "</strong>ペタ</span></p>")
                For Each p As Peta In Slice(mine, page, 20)
                    send("<a href=""http://ameblo.jp/" & p.From & "/"" title=""" & p.From & """>" & p.From & "</a>")
                    send("<ul>")
                    send("<li class=""last""><a href=""http://pigg.ameba.jp/?targetAmebaId=" & p.From & """ target=""_blank"">ピグの部屋</a></li>")
                    send("</ul>")
                    send("<p class=""dateTxt"">" & p.Time.Replace(":", "時") & "分")
                    send("</p>")
                    send("<p class=""deleteIcon"">")
                    send("<a href=""#"" onclick=""removeBox(this, '" & p.Token & "', " & page & ", '" & p.Kind & "', '" & user & "');return false;"">削除</a></p>")
                Next
                Next_(send, mine.Length, page, 20, "<li><a href=""?pageNo=" & (page + 1) & """ class=""next"">次へ</a></li>")
            Case host = "peta.ameba.jp" AndAlso path = "/p/showSelfPeta.do"
                For Each id As String In Slice(Related(Given, user, 0), page, 20)
                    send("<a href=""http://ameblo.jp/" & id & "/"" title=""" & id & """>" & id & "</a>")
                Next
            Case host = "blog.ameba.jp" AndAlso path.EndsWith("/readerlist.do")
                Dim list As String() = Related(Readers, user, 0)
                send(String.Concat(Slice(list, page, 20).Select(Function(id) "<a target=""_blank"" href=""http://profile.ameba.jp/" & id & """ class=""profThmb"">")))
                Next_(send, list.Length, page, 20, "<a href=""?pageID=" & (page + 1) & """ class=""right"">次へ</a>")
            Case host = "blog.ameba.jp" AndAlso path.EndsWith("/favoritelist.do")
                Dim list As String() = Related(Readers, user, 1)
                For Each id As String In Slice(list, page, 20)
                    send("<a target=""_blank"" href=""http://ameblo.jp/" & id & "/"">")
                Next
                Next_(send, list.Length, page, 20, "<a href=""?pageID=" & (page + 1) & """ class=""right"">次へ</a>")
            Case host = "ameblo.jp" AndAlso path.Contains("/reader-")
                Dim blog As String = path.Split("/"c)(1)
                page = Integer.Parse(path.Substring(path.LastIndexOf("-"c) + 1).Replace(".html", ""))
                For Each id As String In Slice(Related(Readers, blog, 0), page, 30)
                    send("<li><a href=""http://ameblo.jp/" & id & "/"" target=""_blank""><span class=""reader_id"">" & id & "</span></a></li>")
                Next
            Case host = "ameblo.jp" AndAlso path.Split("/"c).Length > 2
                Dim blog As String = path.Split("/"c)(1)
                send("<html><head><title>" & blog & "のブログ</title></head><body>")
                send("<p class=""contents"">読者数" & Related(Readers, blog, 0).Length & "人</p>")
                send("<a href=""http://amember.ameba.jp/amemberListGive.do?oAid=" & blog & "&amp;pageNo=1"">アメンバー</a>")
                send("</body></html>")
            Case host = "ucsamember.ameba.jp"
                Dim approved As Boolean = path.EndsWith("/amemberList.do")
                Dim list As String() = Related(Amembers, user, If(approved, 0, 1))
                If q("pageNo") Is Nothing Then
                    send(If(approved, "<h2>承認した人</h2><span>(", "<h2>申請した人</h2><span>(") & list.Length & ")</span>")
                Else
                    For Each id As String In Slice(list, page, 10)
                        send("<li><a href=""http://profile.ameba.jp/" & id & "/"" target=""_blank"">プロフィール</a></li>")
                    Next
                End If
            Case host = "amember.ameba.jp"
                Dim list As String() = Related(Amembers, q("oAid"), If(path.EndsWith("/amemberListGive.do"), 0, 1))
                For Each id As String In Slice(list, page, 20)
                    send("<div class=""name""><a href=""http://profile.ameba.jp/" & id & "/"" target=""_blank"">" & id & "</a></div>")
                Next
                If page * 20 < list.Length Then send("<a href=""?oAid=" & q("oAid") & "&amp;pageNo=" & (page + 1) & """ class=""right"">次へ</a>") Else send("<span class=""right"">次へ</span>")
            Case host = "group.ameba.jp" AndAlso path.StartsWith("/group/")
                Dim members As String() = Nothing
                Groups.TryGetValue(path.Split("/"c)(2), members)
                send("<html><head><title>グルっぽ</title></head><body>")
                If members Is Nothing Then
                ElseIf members.Length >= 100 Then
                    send("<p><em class=""full"">満員</em>（現在" & members.Length & "人）</p>")
                Else
                    send("<p><em>" & members.Length & "</em>人</p>")
                End If
                send("</body></html>")
            Case host = "group.ameba.jp" AndAlso path.StartsWith("/members/")
                Dim members As String() = Nothing
                Groups.TryGetValue(If(q("groupId"), ""), members)
                For Each id As String In Slice(members, page, 35)
                    send("<div class=""nickName""><a href=""/user/groups/" & id & """>")
                    send(id & "</a></div>")
                Next
            Case host = "group.ameba.jp"
                For Each id As String In Groups.Keys
                    send("<a href=""http://group.ameba.jp/group/" & id & "/"">" & id & "</a>")
                Next
            Case host = "now.ameba.jp" AndAlso (path.EndsWith("/followers/") OrElse path.EndsWith("/following/"))
                Dim followers As Boolean = path.EndsWith("/followers/")
                Dim list As String() = Related(Follows, path.Split("/"c)(1), If(followers, 1, 0))
                If q("pageNo") Is Nothing Then
                    send(If(followers, "フォローされている", "フォローしている") & " <span class=""followCount"">" & list.Length & "</span>人")
                Else
                    For Each id As String In Slice(list, page, 20)
                        send("<a href=""http://profile.ameba.jp/" & id & "/"">プロフィール</a> |")
                    Next
                End If
            Case host = "now.ameba.jp"
                For Each id As String In Passwords.Keys
                    send("<a href=""http://now.ameba.jp/" & id & "/"">" & id & "</a>")
                Next
            ' A path ending in .txt on any host gets the version notice, whatever the file; a real
            ' host would serve that file's own content or an error.
            Case path.EndsWith(".txt")
                send("最新版 (Ver" & Version & ")")
            Case Else
                ' Any other host or path gets a page holding only the host name, where a real
                ' proxy would pass the request on to that server.
                send("<html><body>" & host & "</body></html>")
        End Select
        Dim body As Byte() = Encoding.UTF8.GetBytes(html.ToString())
        response.ContentType = If(path.EndsWith(".txt"), "text/plain; charset=UTF-8", "text/html; charset=UTF-8")
        response.ContentLength64 = body.Length
        response.OutputStream.Write(body, 0, body.Length)
    End Sub

    ''' <summary>The other ends of the pairs whose side (0 or 1) is id.</summary>
    Private Shared Function Related(ByVal pairs As List(Of String()), ByVal id As String, ByVal side As Integer) As String()
        Return pairs.Where(Function(p) p(side) = id).Select(Function(p) p(1 - side)).ToArray()
    End Function

    Private Shared Function Slice(Of T)(ByVal list As IEnumerable(Of T), ByVal page As Integer, ByVal size As Integer) As IEnumerable(Of T)
        If list Is Nothing Then Return New T() {}
        Return list.Skip((page - 1) * size).Take(size)
    End Function

    Private Shared Sub Next_(ByVal send As Action(Of String), ByVal count As Integer, ByVal page As Integer, ByVal size As Integer, ByVal link As String)
        If page * size < count Then send(link)
    End Sub
End Class

Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8931)
        Dim site As New Server(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site-data.txt"), port)
        site.Start()
        Console.WriteLine("site stand-in on port " & port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
