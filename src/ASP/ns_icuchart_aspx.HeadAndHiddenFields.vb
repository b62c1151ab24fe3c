' Builds the head section and the hidden input fields of the ICU chart page, and streams the
' page's inline script with per-request values spliced in. The constructor loads the shared string
' resource and file dependencies once, guarded by a shared flag, before any rendering reads from
' that resource. __BuildControlHead1 adds a title and five stylesheet links as child controls and
' installs __RenderHead1 as the head's render delegate, so the head's output is whatever that
' delegate writes. __RenderHead1 alternates consecutive slices of the string resource with
' query-string and session values passed through JsText, which escapes them for JavaScript string
' literals. The hidden-field and div builders each store the new control in a page field and give
' it an ID, so server code and client script can both reach it.
Imports System.Data.Common
Imports CylazaFx40.Sysatro.CAS.Data.Connection
Imports CylazaFx40.Sysatro.CAS.Data
Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.Script.Serialization
Imports CylazaFx40.Sysatro.CAS.Domain
Imports commonFx40.Sysatro.CAS.Core
Imports System.Data.SqlClient
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    ''' <summary>
    ''' Shared across every instance of this page class in the AppDomain; once True, later
    ''' constructors skip reloading the string resource and the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' Set on every instance, before the one-time setup below, which lists this same path as
        ' its first dependency.
        Me.AppRelativeVirtualPath = "~/NS/ICUChart.aspx"
        If Not ns_icuchart_aspx.__initialized Then
            ' This resource is the buffer that every WriteUTF8ResourceString call in __RenderHead1
            ' slices by offset and length, so it has to be loaded before the first render.
            ns_icuchart_aspx.__stringResource = Me.ReadStringResource()
            ' New String(1) declares the upper bound, not the length, so the array has two slots:
            ' one for the markup file and one for its code-behind file.
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/NS/ICUChart.aspx"
            dependencies(1) = "~/NS/ICUChart.aspx.vb"
            ' Wrapped once and kept in a shared field, so later instances reuse it instead of
            ' rebuilding it.
            ns_icuchart_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' Set only after both shared fields are assigned, so a True flag means the resource
            ' and dependencies are both in place.
            ns_icuchart_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every construction, outside the one-time
        ' block, so each request for this page gets the same long execution limit.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by method name such as Page_Load, so
    ''' any page event handlers must be hooked up explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlTitle
        Dim titleControl As New System.Web.UI.HtmlControls.HtmlTitle()
        Dim parser As System.Web.UI.IParserAccessor = CType(titleControl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("ICU Chart"))
        Return titleControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../css/EMRStyle.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../css/EMRPatientRecord.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../CSS/ICUChartStyle.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../CSS/jquery.datetimepicker.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        ' The head is stored in the page field Head1 before its children are added, so code using
        ' that field sees the same instance that renders.
        Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim titleControl As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control2()
        Dim link1, link2, link3, link4, link5 As System.Web.UI.HtmlControls.HtmlLink
        ' Children go in through IParserAccessor in a fixed order: title at 0, then the links at 1
        ' through 5. __RenderHead1 addresses them by these indexes, so inserting, removing or
        ' reordering a child here shifts what each index renders.
        Dim parser As System.Web.UI.IParserAccessor = CType(head, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(titleControl)
        link1 = Me.__BuildControl__control3()
        parser.AddParsedSubObject(link1)
        link2 = Me.__BuildControl__control4()
        parser.AddParsedSubObject(link2)
        link3 = Me.__BuildControl__control5()
        parser.AddParsedSubObject(link3)
        link4 = Me.__BuildControl__control6()
        parser.AddParsedSubObject(link4)
        link5 = Me.__BuildControl__control7()
        parser.AddParsedSubObject(link5)
        ' With a render delegate set, the head's children render only where __RenderHead1 calls
        ' RenderControl on them, not through the default child loop.
        head.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderHead1))
        Return head
    End Function

    ''' <summary>
    ''' Writes the whole content of the head: the title, the jQuery script tags, the stylesheet
    ''' links and a long inline script assembled from resource slices with request and session
    ''' values inserted between them. parameterContainer is the head itself, so Controls(n) are the
    ''' children added in __BuildControlHead1.
    ''' </summary>
    Private Sub __RenderHead1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        parameterContainer.Controls(0).RenderControl(__w)
        ' jQuery core is written before jQuery UI because the UI script extends the jQuery object
        ' and needs it already loaded; both precede every stylesheet link in the output.
        __w.Write(vbCrLf & "    " & vbCrLf & "    <script type=""text/javascript"" src=""../jqueryui/js/jquery-1.9.0.js""></script>" & vbCrLf & "    <script type=""text/javascript"" src=""../jqueryui/js/jquery-ui-1.10.0.custom.js""></script>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        parameterContainer.Controls(2).RenderControl(__w)
        parameterContainer.Controls(3).RenderControl(__w)
        parameterContainer.Controls(4).RenderControl(__w)
        ' Each call writes size bytes starting at offset in the shared resource, and every call
        ' starts exactly where the previous one ended: 0 + 356 gives the next offset 356, then 356
        ' + 17591 gives 17947. Changing one length without shifting every later offset would
        ' duplicate or drop script text.
        Me.WriteUTF8ResourceString(__w, 0, 356, True)
        parameterContainer.Controls(5).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 356, 17591, True)
        ' Each inserted value lands inside a single-quoted JavaScript string that the preceding
        ' text opens and the following literal closes with a quote and semicolon, so it must go
        ' through JsText; a raw apostrophe would end the string early.
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        ' Session values are read at render time; a missing key yields Nothing, which JsText turns
        ' into an empty string, so the script gets '' rather than the render failing.
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        ' paramData.MhCode is filled from the session key hoCode, not from a key of the same name;
        ' every later block repeats this mapping.
        __w.Write(JsText(Session("hoCode")))
        ' From this block on, each repeated block also writes paramData.PTNo from the Pt_No
        ' request value between IpNo and DoCode, which the first block does not.
        Me.WriteUTF8ResourceString(__w, 17947, 5302, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 23249, 10751, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 34000, 3951, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 37951, 3355, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 41306, 2432, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 43738, 1948, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 45686, 3181, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 48867, 2953, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 51820, 2707, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 54527, 3908, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 58435, 4809, True)
        ' Here the values build a JavaScript string concatenation instead of assignments: each
        ' value sits in its own single-quoted literal and each parameter name is a double-quoted
        ' piece, so Pt_No P1 and IpNo I1 come out as 'P1' + "&IpNo=" + 'I1', continuing the same
        ' way through MenuId.
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("' + ""&IpNo="" + '")
        __w.Write(JsText(Request("IpNo")))
        __w.Write("' + ""&DoCode="" + '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("' + ""&AdmitDate="" + '")
        ' AdmitDate, Cmodule and MenuId are read only in this fragment; no other part of the head
        ' writes them.
        __w.Write(JsText(Request("AdmitDate")))
        __w.Write("' + ""&Cmodule="" + '")
        __w.Write(JsText(Request("Cmodule")))
        __w.Write("' + ""&MenuId="" + '")
        __w.Write(JsText(Request("MenuId")))
        Me.WriteUTF8ResourceString(__w, 63244, 2576, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 65820, 3631, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "                paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 69451, 3051, True)
        __w.Write(JsText(Request("IpNo")))
        ' Same five assignments as the blocks above; only the indentation of the emitted script
        ' lines is deeper.
        __w.Write("';" & vbCrLf & "                    paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "                    paramData.DoCode = '")
        __w.Write(JsText(Request("DoCode")))
        __w.Write("';" & vbCrLf & "                    paramData.UserCode = '")
        __w.Write(JsText(Session("UserCode")))
        __w.Write("';" & vbCrLf & "                    paramData.MhCode = '")
        __w.Write(JsText(Session("hoCode")))
        Me.WriteUTF8ResourceString(__w, 72502, 4788, True)
        ' Uses the server's local clock, not the browser's. The slash in the format is replaced by
        ' the current culture's date separator, and the output is two-digit day, two-digit month,
        ' then four-digit year.
        __w.Write(DateTime.Now.ToString("dd/MM/yyyy"))
        Me.WriteUTF8ResourceString(__w, 77290, 757, True)
        __w.Write(JsText(Request("IpNo")))
        Me.WriteUTF8ResourceString(__w, 78047, 3302, True)
        __w.Write(JsText(Request("IpNo")))
        Me.WriteUTF8ResourceString(__w, 81349, 2833, True)
        __w.Write(JsText(Request("IpNo")))
        Me.WriteUTF8ResourceString(__w, 84182, 1795, True)
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 85977, 1318, True)
        ' After the date no session value is written again; these remaining blocks insert only
        ' IpNo and PTNo.
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 87295, 2971, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 90266, 2614, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 92880, 2024, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 94904, 2006, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 96910, 1086, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 97996, 2077, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 100073, 3962, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 104035, 3709, True)
        __w.Write(JsText(Request("IpNo")))
        __w.Write("';" & vbCrLf & "            paramData.PTNo = '")
        __w.Write(JsText(Request("Pt_No")))
        Me.WriteUTF8ResourceString(__w, 107744, 3883, True)
        ' The order flips here: Pt_No is written first, then the literal opens paramData.IPNo,
        ' spelled with a capital P, for the IpNo value.
        __w.Write(JsText(Request("Pt_No")))
        __w.Write("';" & vbCrLf & "            paramData.IPNo = '")
        __w.Write(JsText(Request("IpNo")))
        ' Final slice, from 111627 for 8648 bytes, so the resource text read by this method ends
        ' at offset 120275.
        Me.WriteUTF8ResourceString(__w, 111627, 8648, True)
    End Sub

    ''' <summary>
    ''' Converts any object to text and escapes it for use inside a JavaScript string literal.
    ''' Convert.ToString turns Nothing into an empty string, so absent query or session values come
    ''' out as ''. JavaScriptStringEncode escapes quotes, backslashes, control characters and angle
    ''' brackets but adds no surrounding quotes, which is why callers' literals supply them; for
    ''' example it's is written as it\'s.
    ''' </summary>
    Private Shared Function JsText(ByVal value As Object) As String
        Return System.Web.HttpUtility.JavaScriptStringEncode(Convert.ToString(value))
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidSbp_Min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSbp_Min = hidden
        ' HtmlInputHidden already renders as a hidden input; this puts the type into the attribute
        ' collection explicitly as well.
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Client script that looks this element up by ID must match this exact casing, since
        ' element IDs are case-sensitive.
        hidden.ID = "hidSbp_Min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidSbp_Max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSbp_Max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidSbp_Max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidDbp_Min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidDbp_Min = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidDbp_Min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidDbp_Max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidDbp_Max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidDbp_Max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidBpunit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidBpunit = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidBpunit"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidHrate_Min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidHrate_Min = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidHrate_Min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidHrate_Max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidHrate_Max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidHrate_Max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidHrateunit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidHrateunit = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidHrateunit"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidResp_Min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidResp_Min = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidResp_Min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidResp_Max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidResp_Max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidResp_Max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidRespunit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidRespunit = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidRespunit"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidTemper_Min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidTemper_Min = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidTemper_Min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidTemper_Max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidTemper_Max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidTemper_Max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidTemperunit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidTemperunit = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidTemperunit"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidSPO_min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSPO_min = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidSPO_min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidSPO_max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSPO_max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidSPO_max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidSPO_unit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSPO_unit = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidSPO_unit"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidcvp_min() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidcvp_min = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidcvp_min"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidcvp_max() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidcvp_max = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidcvp_max"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidcvp_unit() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidcvp_unit = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidcvp_unit"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnDescId() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnDescId = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnDescId"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivHospitalname() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divHospitalname = div
        div.ID = "divHospitalname"
        ' Set as a raw style attribute, so showing the div means changing this inline style,
        ' either here or from script.
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:100%;display:none")
        Dim parser As System.Web.UI.IParserAccessor = CType(div, System.Web.UI.IParserAccessor)
        ' A whitespace-only literal is the div's only child, so it renders with no visible content
        ' unless something adds to it.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "       " & vbCrLf & "         "))
        Return div
    End Function
End Class
End Namespace
