Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(220795,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(221071,277,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(221348,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(221624,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(221900,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(222176,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(222452,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control281() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(222728,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control256(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Generate control __control257.
        __ctrl1 = Me.__BuildControl__control257()

        ' Add __control257 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control258.
        __ctrl1 = Me.__BuildControl__control258()

        ' Add __control258 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control259.
        __ctrl1 = Me.__BuildControl__control259()

        ' Add __control259 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control260.
        __ctrl1 = Me.__BuildControl__control260()

        ' Add __control260 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control261.
        __ctrl1 = Me.__BuildControl__control261()

        ' Add __control261 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control262.
        __ctrl1 = Me.__BuildControl__control262()

        ' Add __control262 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control263.
        __ctrl1 = Me.__BuildControl__control263()

        ' Add __control263 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control264.
        __ctrl1 = Me.__BuildControl__control264()

        ' Add __control264 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control265.
        __ctrl1 = Me.__BuildControl__control265()

        ' Add __control265 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control266.
        __ctrl1 = Me.__BuildControl__control266()

        ' Add __control266 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control267.
        __ctrl1 = Me.__BuildControl__control267()

        ' Add __control267 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control268.
        __ctrl1 = Me.__BuildControl__control268()

        ' Add __control268 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control269.
        __ctrl1 = Me.__BuildControl__control269()

        ' Add __control269 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control270.
        __ctrl1 = Me.__BuildControl__control270()

        ' Add __control270 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control271.
        __ctrl1 = Me.__BuildControl__control271()

        ' Add __control271 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control272.
        __ctrl1 = Me.__BuildControl__control272()

        ' Add __control272 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control273.
        __ctrl1 = Me.__BuildControl__control273()

        ' Add __control273 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control274.
        __ctrl1 = Me.__BuildControl__control274()

        ' Add __control274 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control275.
        __ctrl1 = Me.__BuildControl__control275()

        ' Add __control275 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control276.
        __ctrl1 = Me.__BuildControl__control276()

        ' Add __control276 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control277.
        __ctrl1 = Me.__BuildControl__control277()

        ' Add __control277 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control278.
        __ctrl1 = Me.__BuildControl__control278()

        ' Add __control278 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control279.
        __ctrl1 = Me.__BuildControl__control279()

        ' Add __control279 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control280.
        __ctrl1 = Me.__BuildControl__control280()

        ' Add __control280 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control281.
        __ctrl1 = Me.__BuildControl__control281()

        ' Add __control281 to __ctrl
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control255() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        ' __BuildControl__control256.
        Me.__BuildControl__control256(ctrl.Cells)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(223004,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(223280,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(223556,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(223832,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(224108,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(224384,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(224660,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(224936,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control293 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control293() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(225212,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control294 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(225488,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control295 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(225764,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control296 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(226040,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control297 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(226316,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control298 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(226592,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control299 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(226868,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control300 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(227144,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control301 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control301() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(227420,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control302 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(227696,277,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(227973,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(228249,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control305() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(228525,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control306() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(228801,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control307 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control307() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(229077,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control308 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control308() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(229353,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control283(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Generate control __control284.
        __ctrl1 = Me.__BuildControl__control284()

        ' Add __control284 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control285.
        __ctrl1 = Me.__BuildControl__control285()

        ' Add __control285 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control286.
        __ctrl1 = Me.__BuildControl__control286()

        ' Add __control286 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control287.
        __ctrl1 = Me.__BuildControl__control287()

        ' Add __control287 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control288.
        __ctrl1 = Me.__BuildControl__control288()

        ' Add __control288 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control289.
        __ctrl1 = Me.__BuildControl__control289()

        ' Add __control289 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control290.
        __ctrl1 = Me.__BuildControl__control290()

        ' Add __control290 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control291.
        __ctrl1 = Me.__BuildControl__control291()

        ' Add __control291 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control292.
        __ctrl1 = Me.__BuildControl__control292()

        ' Add __control292 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control293.
        __ctrl1 = Me.__BuildControl__control293()

        ' Add __control293 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control294.
        __ctrl1 = Me.__BuildControl__control294()

        ' Add __control294 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control295.
        __ctrl1 = Me.__BuildControl__control295()

        ' Add __control295 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control296.
        __ctrl1 = Me.__BuildControl__control296()

        ' Add __control296 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control297.
        __ctrl1 = Me.__BuildControl__control297()

        ' Add __control297 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control298.
        __ctrl1 = Me.__BuildControl__control298()

        ' Add __control298 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control299.
        __ctrl1 = Me.__BuildControl__control299()

        ' Add __control299 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control300.
        __ctrl1 = Me.__BuildControl__control300()

        ' Add __control300 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control301.
        __ctrl1 = Me.__BuildControl__control301()

        ' Add __control301 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control302.
        __ctrl1 = Me.__BuildControl__control302()

        ' Add __control302 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control303.
        __ctrl1 = Me.__BuildControl__control303()

        ' Add __control303 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control304.
        __ctrl1 = Me.__BuildControl__control304()

        ' Add __control304 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control305.
        __ctrl1 = Me.__BuildControl__control305()

        ' Add __control305 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control306.
        __ctrl1 = Me.__BuildControl__control306()

        ' Add __control306 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control307.
        __ctrl1 = Me.__BuildControl__control307()

        ' Add __control307 to __ctrl
        __ctrl.Add(__ctrl1)


        ' Generate control __control308.
        __ctrl1 = Me.__BuildControl__control308()

        ' Add __control308 to __ctrl
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        ' __BuildControl__control283.
        Me.__BuildControl__control283(ctrl.Cells)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control311 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                45"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control312 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(229629,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control313 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(229905,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control314 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(230181,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control315() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(230457,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control316 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(230733,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control317 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control317() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(231009,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control318 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control318() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(231285,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control319 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control319() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(231561,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control320 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(231837,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control321 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(232113,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control322 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(232389,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control323 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control323() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(232665,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control324() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(232941,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(233217,276,true))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control326 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(233493,276,true))

        Return ctrl
    End Function

End Class
End Namespace
