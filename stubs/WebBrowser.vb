' Stand-in for Internet Explorer's engine (the WebBrowser control), compiled into the program only
' where the build is not on Windows: Mono's WebBrowser has no engine. It fetches pages with
' HttpWebRequest through the default proxy (http_proxy), shares one cookie jar between browsers,
' keeps the raw page for DocumentStream, posts forms for GetElementById(...).InvokeMember("click"),
' raises DocumentCompleted through the message loop, and shows the address and the page's links.

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Private Shared ReadOnly Cookies As New CookieContainer()
        Private ReadOnly history As New List(Of Uri)
        Private position As Integer = -1
        Private navigations As Integer
        Private current As Page
        Private ReadOnly address As New TextBox()
        Private ReadOnly links As New ListBox()

        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Public Sub New()
            address.ReadOnly = True
            address.Dock = DockStyle.Top
            links.Dock = DockStyle.Fill
            AddHandler links.Click, AddressOf LinkClicked
            Controls.Add(links)
            Controls.Add(address)
        End Sub

        Public ReadOnly Property Url As Uri
            Get
                If current Is Nothing Then Return Nothing
                Return current.Address
            End Get
        End Property

        ''' <summary>
        ''' Gives this stub's Page, with only GetElementById and Encoding, where the real control
        ''' gives an HtmlDocument with Body, All, Forms and more.
        ''' </summary>
        Public ReadOnly Property Document As Page
            Get
                Return current
            End Get
        End Property

        Public ReadOnly Property DocumentStream As IO.Stream
            Get
                If current Is Nothing Then Return Nothing
                Return New IO.MemoryStream(current.Body, False)
            End Get
        End Property

        Public Sub Navigate(ByVal urlString As String)
            Navigate(New Uri(urlString))
        End Sub

        Public Sub Navigate(ByVal target As Uri)
            Load(target, True)
        End Sub

        Public Function GoBack() As Boolean
            If position <= 0 Then Return False
            position -= 1
            Load(history(position), False)
            Return True
        End Function

        Public Function GoForward() As Boolean
            If position >= history.Count - 1 Then Return False
            position += 1
            Load(history(position), False)
            Return True
        End Function

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            If position >= 0 Then Load(history(position), False)
        End Sub

        ''' <summary>The current is already fetched when Navigate returns, so there is nothing left to stop.</summary>
        Public Sub [Stop]()
        End Sub

        Private Sub Load(ByVal target As Uri, ByVal remember As Boolean, Optional ByVal form As String = Nothing)
            ' The site stand-in has no TLS: an https address is asked of it as plain http, through the same proxy.
            If target.Scheme = Uri.UriSchemeHttps Then target = New UriBuilder(target) With {.Scheme = Uri.UriSchemeHttp, .Port = -1}.Uri
            Dim request As HttpWebRequest = CType(WebRequest.Create(target), HttpWebRequest)
            request.CookieContainer = Cookies
            request.AllowAutoRedirect = True
            If form IsNot Nothing Then
                Dim data As Byte() = Global.System.Text.Encoding.UTF8.GetBytes(form)
                request.Method = "POST"
                request.ContentType = "application/x-www-form-urlencoded"
                request.ContentLength = data.Length
                Try
                    Using s As IO.Stream = request.GetRequestStream()
                        s.Write(data, 0, data.Length)
                    End Using
                Catch ex As WebException
                End Try
            End If
            Dim response As HttpWebResponse = Nothing
            Try
                response = CType(request.GetResponse(), HttpWebResponse)
            Catch ex As WebException
                response = TryCast(ex.Response, HttpWebResponse)
            End Try
            Dim body As New IO.MemoryStream()
            Dim charset As String = Nothing
            Dim landed As Uri = request.RequestUri
            If response IsNot Nothing Then
                response.GetResponseStream().CopyTo(body)
                charset = response.CharacterSet
                landed = response.ResponseUri
                response.Close()
            End If
            current = New Page(Me, landed, body.ToArray(), charset)
            If remember Then
                history.RemoveRange(position + 1, history.Count - position - 1)
                history.Add(landed)
                position = history.Count - 1
            End If
            address.Text = landed.ToString()
            links.Items.Clear()
            For Each m As Match In Regex.Matches(current.Text, "href=""([^""#]+)""", RegexOptions.IgnoreCase)
                Dim link As Uri = Nothing
                If Uri.TryCreate(landed, WebUtility.HtmlDecode(m.Groups(1).Value), link) Then links.Items.Add(link.ToString())
            Next
            navigations += 1
            Dim mine As Integer = navigations
            If Not IsHandleCreated Then CreateHandle()
            BeginInvoke(New MethodInvoker(Sub()
                                              If mine = navigations Then RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(landed))
                                          End Sub))
        End Sub

        Private Sub LinkClicked(ByVal sender As Object, ByVal e As EventArgs)
            If links.SelectedItem IsNot Nothing Then Navigate(CStr(links.SelectedItem))
        End Sub

        ''' <summary>The loaded current: its address, raw bytes and charset, and its elements by id.</summary>
        Public Class Page
            Private ReadOnly owner As WebBrowser
            Friend ReadOnly Address As Uri
            Friend ReadOnly Body As Byte()
            Friend ReadOnly Text As String
            Friend ReadOnly Values As New Dictionary(Of String, String)
            Public ReadOnly Property Encoding As String

            Friend Sub New(ByVal owner As WebBrowser, ByVal address As Uri, ByVal body As Byte(), ByVal charset As String)
                Me.owner = owner
                Me.Address = address
                Me.Body = body
                Encoding = If(String.IsNullOrEmpty(charset), "utf-8", charset)
                Text = System.Text.Encoding.GetEncoding(Encoding).GetString(body)
            End Sub

            Public Function GetElementById(ByVal id As String) As Element
                ' Finds only an id in double quotes inside an opening tag of the raw text; the
                ' real document finds an element however its id is written or set.
                Dim m As Match = Regex.Match(Text, "<(\w+)[^>]*\sid=""" & Regex.Escape(id) & """[^>]*>", RegexOptions.IgnoreCase)
                If Not m.Success Then Return Nothing
                Return New Element(Me, id, m)
            End Function

            ''' <summary>Posts (or gets) the form that holds the tag at the given place, with the values set.</summary>
            Friend Sub Submit(ByVal at As Integer)
                Dim start As Integer = Text.LastIndexOf("<form", at, StringComparison.OrdinalIgnoreCase)
                If start < 0 Then Return
                Dim finish As Integer = Text.IndexOf("</form>", at, StringComparison.OrdinalIgnoreCase)
                If finish < 0 Then finish = Text.Length
                Dim formTag As String = Regex.Match(Text.Substring(start), "<form[^>]*>", RegexOptions.IgnoreCase).Value
                Dim fields As New List(Of String)
                ' Only input tags are sent, checked or not; a browser also sends select and
                ' textarea fields and leaves out unchecked checkboxes and radio buttons.
                For Each input As Match In Regex.Matches(Text.Substring(start, finish - start), "<input[^>]*>", RegexOptions.IgnoreCase)
                    Dim name As String = Attribute(input.Value, "name")
                    ' Inputs whose type is exactly submit are left out, while a browser sends the
                    ' clicked button's name and value when it has a name.
                    If name Is Nothing OrElse Attribute(input.Value, "type") = "submit" Then Continue For
                    Dim value As String = Attribute(input.Value, "value")
                    Dim id As String = Attribute(input.Value, "id")
                    If id IsNot Nothing AndAlso Values.ContainsKey(id) Then value = Values(id)
                    fields.Add(Uri.EscapeDataString(name) & "=" & Uri.EscapeDataString(If(value, "")))
                Next
                Dim action As New Uri(Address, If(Attribute(formTag, "action"), Address.ToString()))
                Dim query As String = String.Join("&", fields)
                If String.Equals(Attribute(formTag, "method"), "post", StringComparison.OrdinalIgnoreCase) Then
                    owner.Load(action, True, query)
                Else
                    owner.Load(New UriBuilder(action) With {.Query = query}.Uri, True)
                End If
            End Sub

            Friend Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
                Dim m As Match = Regex.Match(tag, "\s" & name & "=""([^""]*)""", RegexOptions.IgnoreCase)
                If m.Success Then Return WebUtility.HtmlDecode(m.Groups(1).Value)
                Return Nothing
            End Function
        End Class

        ''' <summary>An element of the loaded current, found by its id.</summary>
        Public Class Element
            Private ReadOnly owner As Page
            Private ReadOnly id As String
            Private ReadOnly tag As Match

            Friend Sub New(ByVal owner As Page, ByVal id As String, ByVal tag As Match)
                Me.owner = owner
                Me.id = id
                Me.tag = tag
            End Sub

            Public Sub SetAttribute(ByVal attributeName As String, ByVal value As String)
                ' Only value is kept, per id, for Submit; any other attribute is dropped, unlike
                ' HtmlElement.SetAttribute.
                If attributeName = "value" Then owner.Values(id) = value
            End Sub

            Public Function InvokeMember(ByVal methodName As String) As Object
                ' Only click on a submit input acts, and Nothing is returned; the real
                ' InvokeMember calls any member and clicks any element.
                If methodName = "click" AndAlso Page.Attribute(tag.Value, "type") = "submit" Then owner.Submit(tag.Index)
                Return Nothing
            End Function
        End Class

    End Class

End Namespace
