''' <summary>
''' Requests the page from the started site, at PAGE_URL or else where start.sh serves it, and posts
''' the form back from UpdatePanel1 as the browser's partial-page update does.
''' </summary>
Public Module Site
    Private ReadOnly Client As New HttpClient()

    Private ReadOnly Property PageUrl As String
        Get
            Return If(Environment.GetEnvironmentVariable("PAGE_URL"), "http://127.0.0.1:8080/EMR/Investigation.aspx")
        End Get
    End Property

    Public Function GetPage(Optional ByVal query As String = "") As String
        Return Client.GetStringAsync(PageUrl & query).Result
    End Function

    ''' <summary>Picks the type list's item at the given index, as a click on its radio does.</summary>
    Public Function PickType(ByVal index As Integer, ByVal value As String, ByVal searchText As String, Optional ByVal after As String = Nothing) As String
        Dim target As String = "rbtnlType_" & index
        Return PostBack(target, New Dictionary(Of String, String) From {{"__EVENTTARGET", target}, {"rbtnlType", value}, {"txtSearch", searchText}}, after)
    End Function

    ''' <summary>Clicks Search with the given text and the type list left at All.</summary>
    Public Function Search(ByVal searchText As String) As String
        Return PostBack("btnSearch", New Dictionary(Of String, String) From {{"rbtnlType", "0"}, {"txtSearch", searchText}, {"btnSearch", "Search"}}, Nothing)
    End Function

    ''' <summary>
    ''' Posts with the hidden fields of a freshly loaded page or, as the browser does for the next
    ''' postback, with those that an earlier postback's partial-page response (after) returned.
    ''' </summary>
    Private Function PostBack(ByVal trigger As String, ByVal fields As Dictionary(Of String, String), ByVal after As String) As String
        Dim form As New Dictionary(Of String, String)
        Dim hiddenFields As MatchCollection = If(after Is Nothing,
            Regex.Matches(GetPage(), "<input type=""hidden"" name=""(__\w+)"" id=""\w+"" value=""([^""]*)"""),
            Regex.Matches(after, "\|hiddenField\|(__\w+)\|([^|]*)\|"))
        For Each hidden As Match In hiddenFields
            form(hidden.Groups(1).Value) = WebUtility.HtmlDecode(hidden.Groups(2).Value)
        Next
        form("ScriptManager1") = "UpdatePanel1|" & trigger
        form("__ASYNCPOST") = "true"
        For Each field In fields
            form(field.Key) = field.Value
        Next
        Using request As New HttpRequestMessage(HttpMethod.Post, PageUrl)
            request.Headers.Add("X-MicrosoftAjax", "Delta=true")
            request.Content = New FormUrlEncodedContent(form)
            Using response As HttpResponseMessage = Client.SendAsync(request).Result
                response.EnsureSuccessStatusCode()
                Return response.Content.ReadAsStringAsync().Result
            End Using
        End Using
    End Function

    ''' <summary>The PdCode of each row that the selection grid lists, in order.</summary>
    Public Function ListedCodes(ByVal response As String) As String()
        Return Regex.Matches(response, RowField("hdnPdCode")).Cast(Of Match)().Select(Function(code) code.Groups(1).Value).ToArray()
    End Function

    ''' <summary>The markup of the selection grid's row for one PdCode.</summary>
    Public Function RowOf(ByVal response As String, ByVal code As String) As String
        Return response.Split({"<tr class=""TableData FS11"">"}, StringSplitOptions.None).Single(Function(row) ListedCodes(row).SequenceEqual({code}))
    End Function

    ''' <summary>The value of the row's hidden field with the given ID.</summary>
    Public Function HiddenValue(ByVal row As String, ByVal id As String) As String
        Return Regex.Match(row, RowField(id)).Groups(1).Value
    End Function

    ''' <summary>A pattern that captures the value of a selection grid row's hidden field.</summary>
    Private Function RowField(ByVal id As String) As String
        Return "name=""grdItemSelection\$ctl\d+\$" & id & """[^>]*value=""([^""]*)"""
    End Function
End Module
