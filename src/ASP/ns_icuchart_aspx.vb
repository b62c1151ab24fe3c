Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the page's children in render order: opening markup, head, body start with the title
    ''' div, form, then closing markup, so reordering these AddParsedSubObject calls would move that
    ''' markup in the output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As ns_icuchart_aspx)
        ' Culture is set before any child control is built.
        Me.InitializeCulture()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body style=""zoom: 1;"">" & vbCrLf & "   <div id=""lblTitle"" class=""TitleDisplay"">" & vbCrLf & "                ICU Flow Sheet</div>" & vbCrLf & vbCrLf & "   "))
        form = Me.__BuildControlForm1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Takes the shared string resource before the tree is built.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation, so later reads of the request's form and query values are
        ' checked.
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed constant returned for this page type.
        Return 112525664
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
Namespace __ASP
Friend Class FastObjectFactory_app_web_icuchart_aspx_73409126
    
    ''' <summary>
    ''' The private constructor stops instances, so only the shared Create method is called.
    ''' </summary>
    Private Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Returns a new page instance typed as Object.
    ''' </summary>
    Public Shared Function Create_ASP_ns_icuchart_aspx() As Object
        Return New ASP.ns_icuchart_aspx
    End Function
End Class
End Namespace
