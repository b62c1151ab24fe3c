Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds a td whose only child is a literal read from the page's resource text. control201
        ' appends it as the 21st of its 25 cells, so its column follows from that call order and
        ' not from the number in the method name.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' AddParsedSubObject is reached through IParserAccessor because Control exposes it only
        ' through that interface. The call puts the literal into the cell's Controls, so it
        ' renders between the td tags. CreateResourceBasedLiteralControl takes an offset and a
        ' length into the page's string resource block, here 208471 and 271. True marks that block
        ' as ASCII-only text.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(208471, 271, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control222 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Becomes the 22nd cell of control201's row. Its resource block starts at 208742, which is
        ' 208471 + 271, exactly where control222's block ends.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Offset 208742 with length 271 ends at 209013, the start of the next cell's block.
        ' Changing the length here would leave a gap or an overlap unless every later offset moved
        ' by the same amount.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(208742, 271, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control223 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Becomes the 23rd cell of control201's row. Its text block starts at 209013 = 208742 +
        ' 271, so the blocks of control222 to control224 sit back to back in the resource block.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Reads 271 characters of resource text from 209013, ending at 209284. The cell itself has
        ' no attributes, so its look comes only from that literal and from the surrounding markup.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(209013, 271, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control224 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Becomes the 24th cell of control201's row and follows the same create, fill, return
        ' steps as its neighbours. The VB function result is set by assigning to the function name
        ' and is returned at End Function.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 209284 + 271 = 209555, which is the offset control226 reads next. Each of the five
        ' resource cells in this group uses the same length, 271.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(209284, 271, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control225 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Becomes the 25th and last cell of control201's row. It is built the same way as
        ' control222 to control225, with one resource-based literal and no attributes.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 209555 + 271 = 209826, and control231 starts reading at 209826. The inline literals of
        ' control229 and control230 therefore take no room in the resource block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(209555, 271, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control226 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
Private Sub __BuildControl__control201(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        'BeginControl(td)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control202()

        ' Cells render left to right in the order they are added to the collection. Moving or
        ' removing any Add in this method shifts every later column of the row by one place.
        __ctrl.Add(__ctrl1)
        'EndControl(td)

        'BeginControl(td)
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control203()

        ' Second cell. Each call builds a new HtmlTableCell, so no cell object is shared with
        ' another row or added twice.
        __ctrl.Add(__ctrl18)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl32 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control204()

        ' Third cell. The local variable names are not in sequence, but only the order of the Add
        ' calls decides where each cell appears.
        __ctrl.Add(__ctrl32)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl39 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control205()

        __ctrl.Add(__ctrl39)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl46 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control206()

        __ctrl.Add(__ctrl46)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl53 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control207()

        __ctrl.Add(__ctrl53)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl60 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control208()

        __ctrl.Add(__ctrl60)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl67 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control209()

        __ctrl.Add(__ctrl67)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl74 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control210()

        ' Ninth cell. Adding a td through the Cells collection puts it among the row's child
        ' controls, so it renders inside this row's tr element.
        __ctrl.Add(__ctrl74)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control211()

        __ctrl.Add(__ctrl2)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control212()

        __ctrl.Add(__ctrl3)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control213()

        __ctrl.Add(__ctrl4)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control214()

        __ctrl.Add(__ctrl5)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control215()

        __ctrl.Add(__ctrl6)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control216()

        __ctrl.Add(__ctrl7)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control217()

        __ctrl.Add(__ctrl8)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control218()

        __ctrl.Add(__ctrl9)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control219()

        __ctrl.Add(__ctrl10)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control220()

        __ctrl.Add(__ctrl11)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl81 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control221()

        ' 20th cell. The five cells that follow come from control222 to control226 in this file,
        ' and their resource blocks run from offset 208471 to 209826.
        __ctrl.Add(__ctrl81)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control222()

        ' 21st cell. Its content is the resource block at 208471 with length 271.
        __ctrl.Add(__ctrl12)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control223()

        __ctrl.Add(__ctrl13)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control224()

        __ctrl.Add(__ctrl14)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control225()

        __ctrl.Add(__ctrl15)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control226()

        ' 25th and final cell, so this row holds 25 td elements. The row from control228 holds 26,
        ' including its RowSpan label cell.
        __ctrl.Add(__ctrl16)
        'EndControl(td)

    End Sub

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Builds a table row, sets a raw rowspan attribute on it, and has control201 fill its 25
        ' cells. It returns the finished row to its caller.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        'BeginControl(tr)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        ' The cast is needed because SetAttribute is public only through IAttributeAccessor. The
        ' pair is kept in Attributes and written out verbatim as rowspan="4" on the tr element
        ' itself. control229 instead sets a cell's RowSpan property.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rowspan", "4")

        ' Passes the row's own Cells collection so that control201 appends to it in place.
        ' control201 returns nothing, so the row has no cells until this call finishes.
        __BuildControl__control201(__ctrl.Cells)

        'EndControl(tr)

        __BuildControl__control200 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control229 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the leading label cell of the row that control228 fills, and control228 adds it
        ' as that row's first cell.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Setting RowSpan to 4 writes rowspan="4" on this td, so the cell covers its own row and
        ' the three rows below it. Each of those three rows then needs one fewer cell at this
        ' leading position to keep the columns lined up.
        __ctrl.RowSpan = 4
        ' This literal is built inline rather than read from the resource block. Its CR LF and
        ' indentation spaces go into the HTML unchanged, and browsers collapse that whitespace, so
        ' "Respiration" is the visible text.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                Respiration" & vbCrLf & "                            "))
        'EndTemplate()

        'EndControl

        __BuildControl__control229 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control230 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the second cell of control228's row, holding the inline text "00". It sits right
        ' after the four-row label cell.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The text is a string in code, not a resource block, so editing "00" does not affect any
        ' resource offset used by the other cells.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                00" & vbCrLf & "                            "))
        'EndTemplate()

        'EndControl

        __BuildControl__control230 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control231 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the first resource-backed cell of control228's row, at position three. Cells
        ' control231 to control254 make 24 such cells after the label and "00" cells.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Reads from 209826, where control226's block ended. Every resource block in this row is
        ' 273 long except control248's, which is 274. 209826 + 273 = 210099.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(209826, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control231 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Fourth cell of control228's row. Its block starts at 210099 = 209826 + 273 and keeps the
        ' back-to-back layout of the resource text.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 210099 + 273 = 210372, which is control233's offset. The cell gets no attributes, so
        ' only this text sets its content.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(210099, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control232 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control233 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Fifth cell of the row. Its offset 210372 continues the chain by adding 273 to the
        ' previous start.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Ends at 210645, where control234 begins. Changing this length would misalign every later
        ' cell of this row and of the "15" cells unless all their offsets moved too.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(210372, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control233 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Sixth cell. It follows the same pattern: a new td, one resource literal, and the td
        ' returned for control228 to append.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 210645 + 273 = 210918, the start used by control235.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(210645, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control234 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Seventh cell of control228's row, with its block at 210918.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 210918 + 273 = 211191, the offset of control236's block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(210918, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control235 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Eighth cell. As with its neighbours, nothing here depends on request data, so it yields
        ' the same markup on every build.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 211191 + 273 = 211464, where control237 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(211191, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control236 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control237() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Ninth cell of control228's row, with offset 211464.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 211464 + 273 = 211737, which starts control238's block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(211464, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control237 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control238 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Tenth cell, starting at 211737.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 211737 + 273 = 212010, the next offset in the chain.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(211737, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control238 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 11th cell of the row. Its block follows directly on control238's.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 212010 + 273 = 212283, used by control240.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(212010, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control239 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 12th cell, with its block at 212283.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 212283 + 273 = 212556, control241's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(212283, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control240 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control241 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 13th cell, at 212556.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 212556 + 273 = 212829, where control242 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(212556, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control241 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 14th cell, with its block at 212829.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 212829 + 273 = 213102, control243's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(212829, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control242 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 15th cell, at 213102.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 213102 + 273 = 213375, the next block in the chain.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(213102, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control243 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control244 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 16th cell, at 213375.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 213375 + 273 = 213648, where control245 begins.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(213375, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control244 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 17th cell, at 213648.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 213648 + 273 = 213921, control246's offset.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(213648, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control245 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 18th cell, at 213921.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 213921 + 273 = 214194, where control247 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(213921, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control246 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 19th cell, at 214194.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 214194 + 273 = 214467, where control248 starts.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(214194, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control247 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 20th cell of control228's row. This is the only block in the row with length 274 instead
        ' of 273.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 214467 + 274 = 214741. Because of the extra unit here, each later offset in this row
        ' ends in a different digit than it would with 273 throughout.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(214467, 274, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control248 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 21st cell. Its offset 214741 already includes the one-unit shift from control248's
        ' longer block.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 214741 + 273 = 215014, control250's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(214741, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control249 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control250 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 22nd cell, at 215014.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 215014 + 273 = 215287, where control251 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(215014, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control250 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control251 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 23rd cell, at 215287.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 215287 + 273 = 215560, control252's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(215287, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control251 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 24th cell, at 215560.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 215560 + 273 = 215833, where control253 begins.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(215560, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control252 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control253() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 25th cell, at 215833.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 215833 + 273 = 216106, the start of control254's block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(215833, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control253 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 26th and last cell of control228's row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 216106 + 273 = 216379, which is where control258 starts. The inline "15" cell of
        ' control257 uses none of the resource block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(216106, 273, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control254 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
Private Sub __BuildControl__control228(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        'BeginControl(td)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control229()

        ' The RowSpan label goes first, so it is the leftmost cell of this row and of the three
        ' rows it spans.
        __ctrl.Add(__ctrl1)
        'EndControl(td)

        'BeginControl(td)
        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control230()

        ' The "00" cell is second, right after the label. A cell placed before the label would
        ' push the label to the second column in all four rows it covers.
        __ctrl.Add(__ctrl19)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl27 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control231()

        ' Third position: the first of 24 resource-backed cells, taken in the order control231 to
        ' control254.
        __ctrl.Add(__ctrl27)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl34 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control232()

        __ctrl.Add(__ctrl34)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl41 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control233()

        __ctrl.Add(__ctrl41)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl48 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control234()

        __ctrl.Add(__ctrl48)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl55 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control235()

        __ctrl.Add(__ctrl55)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl62 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control236()

        __ctrl.Add(__ctrl62)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl76 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control237()

        ' Ninth position, filled by control237, whose block starts at 211464.
        __ctrl.Add(__ctrl76)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control238()

        __ctrl.Add(__ctrl2)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control239()

        __ctrl.Add(__ctrl3)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control240()

        __ctrl.Add(__ctrl4)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control241()

        __ctrl.Add(__ctrl5)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control242()

        __ctrl.Add(__ctrl6)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control243()

        __ctrl.Add(__ctrl7)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control244()

        __ctrl.Add(__ctrl8)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control245()

        __ctrl.Add(__ctrl9)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control246()

        __ctrl.Add(__ctrl10)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control247()

        __ctrl.Add(__ctrl11)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl80 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control248()

        ' 20th position, filled by control248 with its length-274 block.
        __ctrl.Add(__ctrl80)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control249()

        __ctrl.Add(__ctrl12)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control250()

        __ctrl.Add(__ctrl13)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control251()

        __ctrl.Add(__ctrl14)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control252()

        __ctrl.Add(__ctrl15)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control253()

        __ctrl.Add(__ctrl16)
        'EndControl(td)
        'BeginControl(td)
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control254()

        ' 26th and final cell: the label, "00", and 24 resource cells. A caller that counts or
        ' indexes these cells must allow for that leading pair.
        __ctrl.Add(__ctrl17)
        'EndControl(td)

    End Sub

    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Builds a row with a fixed inline height and has control228 fill its 26 cells, starting
        ' with the four-row label.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        'BeginControl(tr)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow


        ' The style goes through IAttributeAccessor, like rowspan in control200, and is written
        ' verbatim as style="height: 28px". Editing the string changes the rendered CSS directly,
        ' with no checks.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 28px")


        ' Fills the row's Cells in place. The style was set first, but the two steps touch
        ' different state, so their order does not change the output.
        __BuildControl__control228(__ctrl.Cells)

        'EndControl(tr)

        __BuildControl__control227 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds a cell like control230 but with the inline text "15". It has no RowSpan and no
        ' resource text.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The inline text keeps its CR LF and indentation in the output, and browsers collapse
        ' them so that "15" is shown.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                15" & vbCrLf & "                            "))
        'EndTemplate()

        'EndControl

        __BuildControl__control257 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control258 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control258() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Starts the last group of resource cells, control258 to control273: 16 cells, all of
        ' length 276.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Reads from 216379, where control254's block ended. 216379 + 276 = 216655, control259's
        ' offset.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(216379, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control258 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control259 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control259() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Second cell of this group, at 216655.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 216655 + 276 = 216931, where control260 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(216655, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control259 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control260 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Third cell of the group, at 216931.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 216931 + 276 = 217207, control261's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(216931, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control260 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control261() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Fourth cell, at 217207.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 217207 + 276 = 217483, the next block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(217207, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control261 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Fifth cell, at 217483.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 217483 + 276 = 217759, where control263 begins.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(217483, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control262 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control263() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Sixth cell, at 217759.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 217759 + 276 = 218035, control264's offset.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(217759, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control263 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control264() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Seventh cell, at 218035.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 218035 + 276 = 218311, where control265 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(218035, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control264 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control265() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Eighth cell, at 218311.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 218311 + 276 = 218587, control266's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(218311, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control265 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control266() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Ninth cell, at 218587.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 218587 + 276 = 218863, the next block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(218587, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control266 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control267() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Tenth cell, at 218863.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 218863 + 276 = 219139, where control268 begins.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(218863, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control267 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 11th cell, at 219139.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 219139 + 276 = 219415, control269's offset.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(219139, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control268 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control269() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 12th cell, at 219415.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 219415 + 276 = 219691, where control270 reads.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(219415, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control269 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 13th cell, at 219691.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 219691 + 276 = 219967, control271's start.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(219691, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control270 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 14th cell, at 219967.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 219967 + 276 = 220243, the next block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(219967, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control271 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 15th cell, at 220243.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 220243 + 276 = 220519, where control273 begins.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(220243, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control272 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As System.Web.UI.HtmlControls.HtmlTableCell
        ' 16th and last cell of this group. Its block is the final one read in this file.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        'BeginControl(td)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' 220519 + 276 = 220795. Across all the resource calls here, each offset equals the
        ' previous offset plus its length, so the text runs as one unbroken span from 208471 to
        ' 220795.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        'Template()
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(220519, 276, True))
        'EndTemplate()

        'EndControl

        __BuildControl__control273 = __ctrl
    End Function


End Class
End Namespace
