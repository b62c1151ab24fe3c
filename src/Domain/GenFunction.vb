Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>The general functions the pages share: session check, dates and the error log.</summary>
    Public Class GenFunction

        ''' <summary>The hospital system's sign-in page, which returns to ReturnUrl once a user has signed in.</summary>
        Private Const SignInPage As String = "~/Login.aspx"

        ''' <summary>Sends a request whose session holds no user to the sign-in page.</summary>
        Public Sub CheckSession()
            Dim context As HttpContext = HttpContext.Current
            If String.IsNullOrEmpty(CStr(context.Session("UserCode"))) Then
                context.Response.Redirect(SignInPage & "?ReturnUrl=" & HttpUtility.UrlEncode(context.Request.RawUrl))
            End If
        End Sub

        ''' <summary>The user signed in to the request's session, whom a page method saves under; throws where none is.</summary>
        Public Function SignedInUserCode() As String
            Dim userCode As String = CStr(HttpContext.Current.Session("UserCode"))
            If String.IsNullOrEmpty(userCode) Then Throw New UnauthorizedAccessException("No user is signed in.")
            Return userCode
        End Function

        ''' <summary>
        ''' Reads text written exactly in the given format into value; where the text does not fit,
        ''' value is left as it was.
        ''' </summary>
        Public Sub ConvertToDate(ByVal text As String, ByRef value As Date, Optional ByVal format As String = "dd/MM/yyyy HH:mm:ss")
            Dim parsed As Date
            If Date.TryParseExact(text, format, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                value = parsed
            End If
        End Sub

        Public Function GetDateString(ByVal value As Date, ByVal format As String) As String
            Return value.ToString(format, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Appends a message and its exception to the application's log file, App_Data/ErrorLog.txt.</summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, Optional ByVal userCode As String = "", Optional ByVal pageName As String = "")
            Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data")
            Directory.CreateDirectory(folder)
            File.AppendAllText(Path.Combine(folder, "ErrorLog.txt"),
                String.Join(" | ", Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), userCode, pageName, message) & Environment.NewLine & ex.ToString() & Environment.NewLine)
        End Sub

    End Class

End Namespace
