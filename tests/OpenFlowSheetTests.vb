''' <summary>
''' Opens the flow sheet as a browser would. Signed in through the sign-in page with a ReturnUrl and
''' following redirects, it checks that the page shows admission IP2's age-band ranges, hospital and
''' patient. Without a session, it checks that the request is redirected to sign-in.
''' </summary>
Public Class OpenFlowSheetTests

    <Fact>
    Public Sub SignedInUserSeesTheAdmissionsRangesHospitalAndPatient()
        ' Following redirects makes the response the page that sign-in sends to, with RequestUri
        ' as its address.
        Using browser As HttpClient = NewBrowser(True)
            Dim response As HttpResponseMessage = GetPage(browser, "/Login.aspx?UserCode=U1&hoCode=H1&ReturnUrl=" &
                Uri.EscapeDataString("/NS/ICUChart.aspx?IpNo=IP2&Pt_No=PT2&DoCode=D1"))
            Dim html As String = response.Content.ReadAsStringAsync().Result

            Assert.Equal("/NS/ICUChart.aspx", response.RequestMessage.RequestUri.AbsolutePath)
            ' PT2 is six years old: the ranges of the 0-12 band, not the adults'.
            Assert.Contains("id=""hidSbp_Min"" type=""hidden"" value=""90""", html)
            Assert.Contains("id=""hidHrate_Max"" type=""hidden"" value=""120""", html)
            Assert.Contains("id=""hidTemper_Min"" type=""hidden"" value=""36.5""", html)
            Assert.Contains("St Test General Hospital", html)
            Assert.Contains("Phone : 0100 200 300", html)
            Assert.Contains("<strong>Carl Child</strong>", html)
            Assert.Contains("M/6Years", html)
            Assert.Contains("9 Second Street", html)
            ' Every medication slot carries the class by which the page's script collects the slots.
            Assert.Contains("id=""txtItemSlno_4_02AM"" type=""hidden"" class=""clsMedication""", html)
        End Using
    End Sub

    <Fact>
    Public Sub RequestWithoutSessionIsSentToSignIn()
        ' Redirects are not followed here, so the 302 itself and its Location can be checked.
        Using browser As HttpClient = NewBrowser(False)
            Dim response As HttpResponseMessage = GetPage(browser, "/NS/ICUChart.aspx?IpNo=IP1&Pt_No=PT1&DoCode=D1")

            Assert.Equal(HttpStatusCode.Found, response.StatusCode)
            ' Location is unescaped so that the ReturnUrl can be compared as plain text.
            Assert.Equal("/Login.aspx?ReturnUrl=/NS/ICUChart.aspx?IpNo=IP1&Pt_No=PT1&DoCode=D1", Uri.UnescapeDataString(response.Headers.Location.OriginalString))
        End Using
    End Sub

End Class
