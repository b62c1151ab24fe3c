''' <summary>
''' Stand-in for the hospital system's sign-in page (~/Login.aspx), which is not part of this
''' program: it signs in no one and checks nothing. Given UserCode (and hoCode, the hospital), it
''' puts them into the session and returns to ReturnUrl; without them it shows a form that asks
''' for them.
''' </summary>
Public Class SignInStub
    Implements IHttpHandler, System.Web.SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim returnUrl As String = If(context.Request("ReturnUrl"), "")
        If String.IsNullOrEmpty(context.Request("UserCode")) Then
            context.Response.Write("<form method='get'>User code <input name='UserCode'> Hospital code <input name='hoCode'>" &
                "<input type='hidden' name='ReturnUrl' value='" & HttpUtility.HtmlAttributeEncode(returnUrl) & "'><input type='submit' value='Sign in'></form>")
            Return
        End If
        context.Session("UserCode") = context.Request("UserCode")
        context.Session("hoCode") = context.Request("hoCode")
        context.Response.Redirect(If(returnUrl = "", "~/NS/ICUChart.aspx", returnUrl))
    End Sub

End Class
