Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    '''<summary>
    '''__BuildControl__control327 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control327() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds one table data cell whose only child is a literal read from the page's string
        ' resource. The "td" argument sets the tag the cell renders, so the same HtmlTableCell
        ' class would emit a header cell if given "th". The DebuggerNonUserCode attribute above
        ' makes the debugger step over this method rather than into it.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The cast goes through IParserAccessor because the cell's own AddParsedSubObject is
        ' protected and cannot be called on another control's instance from this page class. The
        ' interface member is public and forwards to that protected method, which adds the object
        ' to the cell's child controls.
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag, and
        ' wraps that slice of the page's compiled resource text in a literal control. Here it
        ' reads 276 characters starting at 233769, so the slice ends at 234045, which is exactly
        ' where the next cell's slice begins. Passing true declares that the slice holds only
        ' ASCII characters. If the resource text changed but these two numbers did not, the cell
        ' would render the wrong span of text. A neighbouring cell would then pick up the leftover
        ' or missing characters.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(233769,276,true))
        ' The cell is returned detached. It becomes part of the page only when the row filler adds
        ' it to a row's cell collection, so calling this method twice yields two independent cells
        ' with the same content.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' Offset 234045 plus length 276 gives 234321, the start used by the following cell. The
        ' slices for this row therefore lie back to back in the resource, with no gap and no
        ' overlap.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(234045,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control329() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' This slice is 277 characters, one longer than its neighbours. 234321 + 277 = 234598,
        ' which is the next cell's start, so each length must stay paired with its own offset
        ' rather than being assumed uniform across the row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(234321,277,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' Reads 276 characters from 234598 up to 234874. The next builder starts at 234874, which
        ' continues the contiguous run.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(234598,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 234874 + 276 = 235150. Editing the length here without shifting every later offset would
        ' make this cell and the next one share or skip characters.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(234874,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control332() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' Same pattern as the cells before it: 235150 + 276 = 235426, the offset of the following
        ' cell.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(235150,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control333() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 235426 + 276 = 235702. Each cell's content is fixed when the cell is built and carries
        ' no server-side state of its own.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(235426,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control334() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 235702 + 276 = 235978. The offsets keep rising by the length of each slice, so their
        ' order matches the left-to-right order of the cells.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(235702,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control335() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' This is the last cell of the 25-cell row. Its slice runs from 235978 to 236254, and
        ' 236254 is the offset where the temperature row's first resource-based cell begins. The
        ' slices therefore continue across row boundaries in the order the rows appear.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(235978,276,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control310 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control310(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the given row's cell collection with 25 cells by calling the builders control311
        ' through control335 one after another. The collection passed in is the row's own Cells,
        ' so each cell lands directly in the row with no intermediate list.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        ' Each builder returns a new cell, which is added before the next builder runs. The
        ' sequence of Add calls is the left-to-right column order in the rendered row.
        __ctrl1 = Me.__BuildControl__control311

        ' HtmlTableCellCollection.Add appends to the row's child controls. Moving or removing any
        ' Add here shifts every later column by one position.
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control312

        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control313

        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl4 = Me.__BuildControl__control314

        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl5 = Me.__BuildControl__control315

        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell
        ' The same build-then-add pair repeats for every column. The local variables only hold
        ' each cell between its creation and its Add, and none is read afterwards.
        __ctrl6 = Me.__BuildControl__control316

        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl7 = Me.__BuildControl__control317

        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl8 = Me.__BuildControl__control318

        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl9 = Me.__BuildControl__control319

        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl10 = Me.__BuildControl__control320

        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl11 = Me.__BuildControl__control321

        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl12 = Me.__BuildControl__control322

        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl13 = Me.__BuildControl__control323

        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl14 = Me.__BuildControl__control324

        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl15 = Me.__BuildControl__control325

        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl16 = Me.__BuildControl__control326

        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell
        ' From this point the cells come from the resource-based builders control327 onward. They
        ' take the 17th through 25th columns of the row.
        __ctrl17 = Me.__BuildControl__control327

        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl18 = Me.__BuildControl__control328

        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl19 = Me.__BuildControl__control329

        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl20 = Me.__BuildControl__control330

        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl21 = Me.__BuildControl__control331

        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl22 = Me.__BuildControl__control332

        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl23 = Me.__BuildControl__control333

        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl24 = Me.__BuildControl__control334

        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlTableCell
        ' The final builder, control335, supplies the 25th column. Its slice ends at the offset
        ' where the next row's content starts.
        __ctrl25 = Me.__BuildControl__control335

        ' After this Add the row holds exactly 25 cells. Nothing here compares that count with
        ' other rows, so adding or dropping a cell changes how this row's columns line up with the
        ' rows built below it.
        __ctrl.Add(__ctrl25)
    End Sub

    '''<summary>
    '''__BuildControl__control309 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Creates the row that hosts the 25 cells above. The row is built empty and then filled
        ' through its Cells collection.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' Attributes holds raw strings that are rendered onto the row tag. The value "4" is
        ' emitted exactly as written and is not interpreted or validated by the server control.
        ctrl.Attributes("rowspan") = "4"
        ' Passes the row's Cells collection so that the filler adds straight into this row. The
        ' attribute is set first, but both steps only alter the row before rendering, so their
        ' order does not change the output.
        Me.__BuildControl__control310(ctrl.Cells)

        ' The row is returned to its caller to be attached to the table. Until then it is not part
        ' of the page's control tree and does not render.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control338() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the first cell of the temperature row, which holds a fixed text label instead of
        ' a resource slice.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' ChrW(13) & ChrW(10) is a carriage return and line feed, so the literal keeps the line
        ' breaks and indentation around the word. A LiteralControl writes its text unencoded, and
        ' browsers collapse that surrounding whitespace when the cell is rendered.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control339() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Second cell of the temperature row. Like the label, it holds inline text rather than a
        ' resource slice.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' The cell's visible text is the two characters "00", framed by the same CRLF and
        ' indentation. It is stored as a string, so the page cannot compute with it as a number.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control340() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' First resource-based cell of the temperature row. It reads 270 characters from 236254,
        ' picking up exactly where the previous row's last slice ended, and ends at 236524.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(236254,270,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control341() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 236524 + 271 = 236795, the next cell's offset. From here, most slices in this row are
        ' 271 characters long.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(236524,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(236795,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control343() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 237066 + 271 = 237337, the offset of control344.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(237066,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control344() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(237337,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control345() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' This slice is 272 characters, so the next offset is 237608 + 272 = 237880 rather than
        ' 237879. An offset computed by assuming a uniform length would be off by one from this
        ' cell onward.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(237608,272,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control346() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' Back to 271 characters: 237880 + 271 = 238151.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(237880,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control347() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(238151,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control348() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 238422 + 271 = 238693. The arithmetic is the only link between neighbouring cells, since
        ' no cell reads another's content.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(238422,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control349() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(238693,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control350() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 238964 + 271 = 239235, the offset of control351.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(238964,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control351() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(239235,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control352() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 239506 + 271 = 239777, which continues the unbroken run.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(239506,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control353() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(239777,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control354() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 240048 + 271 = 240319.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(240048,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control355() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(240319,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control356() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 240590 + 271 = 240861, the start of control357.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(240590,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control357() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(240861,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control358() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 241132 + 271 = 241403.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(241132,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control359() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(241403,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control360() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' This is another 272-character slice: 241674 + 272 = 241946, the start of control361.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(241674,272,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control361() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 241946 + 271 = 242217.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(241946,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control362() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(242217,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control363() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' Last cell of the temperature row, reading from 242488 to 242759. The offset 242759 is
        ' where the SpO2 row's first resource-based cell starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(242488,271,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control337(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the temperature row with 26 cells. These are the label, the "00" cell, and then 24
        ' resource-based cells from control340 to control363, added in that order.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        ' The label goes first, so it renders as the leftmost column. The sequence of Add calls
        ' alone determines column order.
        __ctrl1 = Me.__BuildControl__control338

        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control339

        ' After these two Adds, the fixed-text cells occupy columns one and two, and every
        ' resource-based cell follows them.
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell
        ' From here every cell comes from a resource slice, in rising offset order from 236254 to
        ' 242759.
        __ctrl3 = Me.__BuildControl__control340

        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl4 = Me.__BuildControl__control341

        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl5 = Me.__BuildControl__control342

        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl6 = Me.__BuildControl__control343

        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl7 = Me.__BuildControl__control344

        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl8 = Me.__BuildControl__control345

        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl9 = Me.__BuildControl__control346

        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl10 = Me.__BuildControl__control347

        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl11 = Me.__BuildControl__control348

        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl12 = Me.__BuildControl__control349

        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl13 = Me.__BuildControl__control350

        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl14 = Me.__BuildControl__control351

        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl15 = Me.__BuildControl__control352

        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl16 = Me.__BuildControl__control353

        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl17 = Me.__BuildControl__control354

        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl18 = Me.__BuildControl__control355

        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl19 = Me.__BuildControl__control356

        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl20 = Me.__BuildControl__control357

        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl21 = Me.__BuildControl__control358

        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl22 = Me.__BuildControl__control359

        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl23 = Me.__BuildControl__control360

        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl24 = Me.__BuildControl__control361

        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl25 = Me.__BuildControl__control362

        __ctrl.Add(__ctrl25)
        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlTableCell
        ' The last builder, control363, supplies the 26th column.
        __ctrl26 = Me.__BuildControl__control363

        ' After this Add the row holds 26 cells, one more than the row filled by control310.
        __ctrl.Add(__ctrl26)
    End Sub

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control336() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Creates the temperature row and fills it through its Cells collection.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' The style string is written verbatim into the row's style attribute, which gives the row
        ' a height of 28 pixels in the browser. The server does not parse or check it.
        ctrl.Attributes("style") = "height: 28px"
        ' Cells are added after the attribute is set. Both steps only change the row object before
        ' rendering, so swapping these two lines would produce the same markup.
        Me.__BuildControl__control337(ctrl.Cells)

        ' The row is returned unattached, and the caller places it in the table.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control366() As System.Web.UI.HtmlControls.HtmlTableCell
        ' First cell of the SpO2 row. It carries inline markup rather than plain text.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' The text includes a sub element, so the 2 renders as a subscript. This works only
        ' because a LiteralControl writes its text without HTML encoding, which means any text
        ' placed here is emitted as markup.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            SpO<sub>2</sub>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control367() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Second cell of the SpO2 row. It sits in the same column position as the "00" cell of the
        ' temperature row.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' The literal is only a line break and indentation, so the cell renders visibly empty. It
        ' still exists, which keeps the later cells in their columns.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control368() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' First resource-based SpO2 cell. It reads 264 characters from 242759 and ends at 243023,
        ' the next cell's offset.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(242759,264,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control369() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 243023 + 265 = 243288. From here, this row's slices are 265 characters each.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(243023,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control370() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 243288 + 265 = 243553, the offset of control371.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(243288,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control371() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 243553 + 265 = 243818.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(243553,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control372 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control372() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 243818 + 265 = 244083, which continues the run with no gap.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(243818,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control373() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 244083 + 265 = 244348.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(244083,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control374() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 244348 + 265 = 244613.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(244348,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control375() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 244613 + 265 = 244878, the start of control376.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(244613,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control376() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 244878 + 265 = 245143.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(244878,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control377() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' 245143 + 265 = 245408, the offset of the next cell.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(245143,265,true))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control378() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' This is the last builder here. It reads 265 characters from 245408 and ends at 245673.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(245408,265,true))
        ' The returned cell must still be added to a row by its caller before it appears on the
        ' page.
        Return ctrl
    End Function

End Class
End Namespace
