''' <summary>
''' Calls the running flow sheet (ICU_URL) as a browser and the page's script do. The tests chart
''' admission IP1 of patient PT1 (tests/data.sql), each test on days of its own.
''' </summary>
Public Module FlowSheet

    Private ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("ICU_URL"), "http://127.0.0.1:8080")
    Private ReadOnly Json As New JavaScriptSerializer()

    ''' <summary>Gets a path with a client that keeps its cookies, and answers the last response.</summary>
    Public Function GetPage(ByVal client As HttpClient, ByVal path As String) As HttpResponseMessage
        Return client.GetAsync(BaseUrl & path).Result
    End Function

    Public Function NewBrowser(ByVal followRedirects As Boolean) As HttpClient
        Return New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = followRedirects})
    End Function

    ''' <summary>The browser of nurse U1, signed in through the sign-in page.</summary>
    Private ReadOnly Nurse As HttpClient = SignIn()

    Private Function SignIn() As HttpClient
        Dim browser As HttpClient = NewBrowser(False)
        GetPage(browser, "/Login.aspx?UserCode=U1&hoCode=H1")
        Return browser
    End Function

    ''' <summary>Posts {"paramData": …} to a page method, from the nurse's browser or else from one with no session, and answers its "d".</summary>
    Public Function CallMethod(ByVal method As String, ByVal paramData As Dictionary(Of String, String), Optional ByVal signedIn As Boolean = True) As Object
        Dim body As New StringContent(Json.Serialize(New Dictionary(Of String, Object) From {{"paramData", paramData}}), Encoding.UTF8, "application/json")
        Dim answer As String = If(signedIn, Nurse, NewBrowser(False)).PostAsync(BaseUrl & "/NS/ICUChart.aspx/" & method, body).Result.Content.ReadAsStringAsync().Result
        Return Json.Deserialize(Of Dictionary(Of String, Object))(answer)("d")
    End Function

    ''' <summary>The rows that a page method answers.</summary>
    Public Function Rows(ByVal method As String, ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, Object))
        Return CType(CallMethod(method, paramData), ArrayList).Cast(Of Dictionary(Of String, Object)).ToList()
    End Function

    ''' <summary>paramData of the names and values given in turn.</summary>
    Public Function Params(ByVal ParamArray namesAndValues As String()) As Dictionary(Of String, String)
        Dim data As New Dictionary(Of String, String)
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            data(namesAndValues(i)) = namesAndValues(i + 1)
        Next
        Return data
    End Function

    ''' <summary>paramData of an entry of IP1 in the chart day given (dd/MM/yyyy) for a time ("dd/MM/yyyy HH"), with the names and values given.</summary>
    Public Function Entry(ByVal day As String, ByVal time As String, ByVal ParamArray namesAndValues As String()) As Dictionary(Of String, String)
        Return Params({"IpNo", "IP1", "PTNo", "PT1", "DoCode", "D1", "UserCode", "U1", "IcdDate", day, "IcdTime", time}.Concat(namesAndValues).ToArray())
    End Function

    ''' <summary>paramData that reads the entries of IP1 in the chart day that starts on day at 06:00.</summary>
    Public Function ChartDay(ByVal day As String) As Dictionary(Of String, String)
        Dim nextDay As String = Date.ParseExact(day, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture).AddDays(1).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        Return Params("IPNo", "IP1", "PTNo", "PT1", "PTNO", "PT1", "FromDate", day, "ToDate", nextDay)
    End Function

    ''' <summary>The values of a row under the names given, joined by "|".</summary>
    Public Function Fields(ByVal row As IDictionary, ByVal ParamArray names As String()) As String
        Return String.Join("|", names.Select(Function(name) row(name)))
    End Function

End Module
