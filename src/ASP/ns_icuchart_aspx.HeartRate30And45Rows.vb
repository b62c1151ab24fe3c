Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Each call builds a new cell and touches no shared state, so calling this twice gives two
        ' separate cells. The only outside input is the page's resource text, reached through Me.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The "td" tag name makes the cell render as an ordinary data cell. Every cell builder in
        ' this file passes the same tag, so all rows use one cell type.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' AddParsedSubObject is reached through the IParserAccessor interface, not as a public
        ' member of the cell, so the cell has to be cast first. The cast cannot fail, because
        ' every Control implements that interface.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' CreateResourceBasedLiteralControl returns a literal whose text is a slice of the page's
        ' resource text. This slice is 319 characters starting at offset 195540, so it ends just
        ' before 195540 + 319 = 195859, which is exactly where the next cell's slice begins. The
        ' True third argument marks the slice as ASCII-only, and every resource-backed cell here
        ' passes True. Changing one offset or length without shifting its neighbours would cut
        ' into, or skip, text that belongs to another cell.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(195540, 319, True))
        ' The cell is returned without being attached to anything. The caller that adds it to a
        ' cell collection decides its column.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The construction is the same as the previous builder; only the resource slice differs.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Reads 319 characters from offset 195859, the point where the previous cell's slice
        ' ended. It stops before 196178, where the following cell's slice starts.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(195859, 319, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' A new "td" cell is made on every call, so the returned cell is never shared between
        ' rows.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Offset 196178 plus length 319 gives 196497, the start of the next slice. The slices
        ' therefore tile the resource text with no gap and no overlap.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(196178, 319, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This slice is one character shorter, 318, so it ends at 196497 + 318 = 196815. The next
        ' resource-backed cell, control176, starts at exactly 196815. Over the four cells
        ' control169 to control172 the lengths add up to 319 × 3 + 318 = 1275, covering 195540 up
        ' to 196815.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(196497, 318, True))
        ' This is the last cell handed to control147, so it becomes the rightmost column of its
        ' row.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control147(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the cell collection it is given with 25 cells, one from each builder from
        ' control148 through control172, called in ascending order. The collection is the Cells of
        ' the row made in control146.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl11 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl13 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl15 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl16 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl17 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl19 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl21 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl22 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl23 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl24 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl25 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Each builder runs and its cell is added before the next builder is called. The
        ' collection's order is therefore the call order, and that is the left-to-right column
        ' order of the rendered row. Swapping two call-and-add pairs swaps those two columns.
        __ctrl1 = Me.__BuildControl__control148
        ' Add appends at the end of the collection. If cells were already present they would stay
        ' to the left, so this method expects the fresh, empty Cells of a new row.
        __ctrl.Add(__ctrl1)
        __ctrl2 = Me.__BuildControl__control149
        __ctrl.Add(__ctrl2)
        __ctrl3 = Me.__BuildControl__control150
        __ctrl.Add(__ctrl3)
        __ctrl4 = Me.__BuildControl__control151
        __ctrl.Add(__ctrl4)
        __ctrl5 = Me.__BuildControl__control152
        __ctrl.Add(__ctrl5)
        __ctrl6 = Me.__BuildControl__control153
        __ctrl.Add(__ctrl6)
        __ctrl7 = Me.__BuildControl__control154
        __ctrl.Add(__ctrl7)
        __ctrl8 = Me.__BuildControl__control155
        __ctrl.Add(__ctrl8)
        __ctrl9 = Me.__BuildControl__control156
        __ctrl.Add(__ctrl9)
        __ctrl10 = Me.__BuildControl__control157
        __ctrl.Add(__ctrl10)
        __ctrl11 = Me.__BuildControl__control158
        __ctrl.Add(__ctrl11)
        __ctrl12 = Me.__BuildControl__control159
        __ctrl.Add(__ctrl12)
        __ctrl13 = Me.__BuildControl__control160
        __ctrl.Add(__ctrl13)
        __ctrl14 = Me.__BuildControl__control161
        __ctrl.Add(__ctrl14)
        __ctrl15 = Me.__BuildControl__control162
        __ctrl.Add(__ctrl15)
        __ctrl16 = Me.__BuildControl__control163
        __ctrl.Add(__ctrl16)
        __ctrl17 = Me.__BuildControl__control164
        __ctrl.Add(__ctrl17)
        __ctrl18 = Me.__BuildControl__control165
        __ctrl.Add(__ctrl18)
        __ctrl19 = Me.__BuildControl__control166
        __ctrl.Add(__ctrl19)
        __ctrl20 = Me.__BuildControl__control167
        __ctrl.Add(__ctrl20)
        __ctrl21 = Me.__BuildControl__control168
        __ctrl.Add(__ctrl21)
        ' Columns 22 to 25 come from control169 through control172. Their resource slices run back
        ' to back from offset 195540 to 196815.
        __ctrl22 = Me.__BuildControl__control169
        __ctrl.Add(__ctrl22)
        __ctrl23 = Me.__BuildControl__control170
        __ctrl.Add(__ctrl23)
        __ctrl24 = Me.__BuildControl__control171
        __ctrl.Add(__ctrl24)
        ' The 25th and last cell closes the row. The row from control173 also holds 25 cells, so
        ' adding or removing a cell here without the same change there would misalign the table's
        ' columns.
        __ctrl25 = Me.__BuildControl__control172
        __ctrl.Add(__ctrl25)
    End Sub

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds one table row. The cells are not created here; control147 adds them to the row's
        ' own Cells collection.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' The row has to exist before its cells, because control147 adds straight into
        ' __ctrl.Cells, the collection the row renders from.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        ' On return the row holds 25 cells in column order. No other property of the row is set
        ' here, so its attributes keep their default values.
        Me.__BuildControl__control147(__ctrl.Cells)

        ' The caller gets a fully populated row and decides where it goes in the table.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The cell's text is built inline rather than read from the resource text. It is the first
        ' cell that control174 adds to its row.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The literal is a carriage return and line feed (ChrW(13), ChrW(10)), a run of spaces,
        ' the digits 30, another CRLF and more spaces. The whitespace is written out unchanged,
        ' and default HTML whitespace handling collapses it, so only 30 is visible. Because the
        ' text is inline, it uses no resource offset: control172 ends at 196815 and control176
        ' starts at that same offset.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        ' Returned unattached; control174 makes it column 1 of its row.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The first resource-backed cell of this row: 271 characters from 196815, ending before
        ' 197086. All 24 resource-backed cells in this row use 271 characters except control183,
        ' which uses 273.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(196815, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 3: 271 characters from 197086, ending at 197086 + 271 = 197357.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(197086, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 4: starts at 197357, where column 3 stopped, and runs to 197628.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(197357, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 5: 197628 + 271 = 197899, the next cell's starting offset.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(197628, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 6: 271 characters from 197899, up to 198170.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(197899, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 7: 198170 + 271 = 198441.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(198170, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 8: 271 characters from 198441, ending at 198712, where the longer control183
        ' slice begins.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(198441, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This slice is 273 characters, two more than its neighbours, so it ends at 198712 + 273 =
        ' 198985. Every later offset in this row is therefore 2 past a uniform 271 stride.
        ' Changing this length means moving every following offset by the same amount.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(198712, 273, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 10 resumes the 271 stride from the shifted position: 198985 + 271 = 199256.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(198985, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 11: 271 characters from 199256, up to 199527.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(199256, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 12: 199527 + 271 = 199798.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(199527, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 13: starts at 199798 and ends before 200069.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(199798, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 14: 200069 + 271 = 200340.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(200069, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 15: 271 characters from 200340, up to 200611.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(200340, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 16: 200611 + 271 = 200882.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(200611, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 17: starts at 200882 and ends before 201153.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(200882, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 18: 201153 + 271 = 201424.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(201153, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 19: 271 characters from 201424, up to 201695.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(201424, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 20: 201695 + 271 = 201966.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(201695, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 21: starts at 201966 and ends before 202237.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(201966, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 22: 202237 + 271 = 202508.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(202237, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 23: 271 characters from 202508, up to 202779.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(202508, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 24: 202779 + 271 = 203050.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(202779, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Column 25, the last of the row: 203050 + 271 = 203321. control203 starts at exactly that
        ' offset, which again shows that the inline cell from control202 between them takes no
        ' resource text.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(203050, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control174(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the given cell collection with 25 cells. The first is the inline cell from
        ' control175; the next 24 are resource-backed cells from control176 through control199.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl11 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl13 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl15 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl16 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl17 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl19 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl21 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl22 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl23 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl24 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl25 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' The inline cell is added first, so it sits in the leftmost column, before any
        ' resource-backed cell.
        __ctrl1 = Me.__BuildControl__control175
        ' Add appends, so the collection is expected to start empty; it does when control173
        ' passes the Cells of a row it has just created.
        __ctrl.Add(__ctrl1)
        __ctrl2 = Me.__BuildControl__control176
        __ctrl.Add(__ctrl2)
        __ctrl3 = Me.__BuildControl__control177
        __ctrl.Add(__ctrl3)
        __ctrl4 = Me.__BuildControl__control178
        __ctrl.Add(__ctrl4)
        __ctrl5 = Me.__BuildControl__control179
        __ctrl.Add(__ctrl5)
        __ctrl6 = Me.__BuildControl__control180
        __ctrl.Add(__ctrl6)
        __ctrl7 = Me.__BuildControl__control181
        __ctrl.Add(__ctrl7)
        __ctrl8 = Me.__BuildControl__control182
        __ctrl.Add(__ctrl8)
        ' Column 9 is control183, whose 273-character slice shifts every later offset in this row
        ' by 2.
        __ctrl9 = Me.__BuildControl__control183
        __ctrl.Add(__ctrl9)
        __ctrl10 = Me.__BuildControl__control184
        __ctrl.Add(__ctrl10)
        __ctrl11 = Me.__BuildControl__control185
        __ctrl.Add(__ctrl11)
        __ctrl12 = Me.__BuildControl__control186
        __ctrl.Add(__ctrl12)
        __ctrl13 = Me.__BuildControl__control187
        __ctrl.Add(__ctrl13)
        __ctrl14 = Me.__BuildControl__control188
        __ctrl.Add(__ctrl14)
        __ctrl15 = Me.__BuildControl__control189
        __ctrl.Add(__ctrl15)
        __ctrl16 = Me.__BuildControl__control190
        __ctrl.Add(__ctrl16)
        __ctrl17 = Me.__BuildControl__control191
        __ctrl.Add(__ctrl17)
        __ctrl18 = Me.__BuildControl__control192
        __ctrl.Add(__ctrl18)
        __ctrl19 = Me.__BuildControl__control193
        __ctrl.Add(__ctrl19)
        __ctrl20 = Me.__BuildControl__control194
        __ctrl.Add(__ctrl20)
        __ctrl21 = Me.__BuildControl__control195
        __ctrl.Add(__ctrl21)
        __ctrl22 = Me.__BuildControl__control196
        __ctrl.Add(__ctrl22)
        __ctrl23 = Me.__BuildControl__control197
        __ctrl.Add(__ctrl23)
        __ctrl24 = Me.__BuildControl__control198
        __ctrl.Add(__ctrl24)
        ' The 24 slices in this row add up to 23 × 271 + 273 = 6506 characters, moving the offset
        ' from 196815 to 203321. That is where control203 begins.
        __ctrl25 = Me.__BuildControl__control199
        ' After this add the row has 25 cells, the same count control147 gives the row from
        ' control146.
        __ctrl.Add(__ctrl25)
    End Sub

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds a second table row the same way as control146, but its cells come from
        ' control174.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' The row is created empty so that its Cells collection can receive cells directly.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        ' control174 fills the row's own Cells, so the cells are already part of the row when this
        ' returns.
        Me.__BuildControl__control174(__ctrl.Cells)

        ' The row is returned fully populated. It keeps the 25-column layout of the row from
        ' control146.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Another inline-text cell. Like control175, it reads nothing from the resource text.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Same inline pattern as control175, but with the digits 45 between the CRLF and space
        ' runs. No resource offset is consumed: control199 ends at 203321 and control203 begins at
        ' 203321.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                45" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        ' The cell is returned unattached; its column is set by whichever builder adds it to a
        ' row.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 271 characters from 203321, ending at 203592. This is the first resource slice after the
        ' inline 45 cell.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(203321, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 203592 + 271 = 203863, the start of the following slice.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(203592, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Starts at 203863, where the previous slice stopped, and runs to 204134.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(203863, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 271 characters from 204134, up to 204405.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(204134, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 204405 + 271 = 204676.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(204405, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Starts at 204676 and ends before 204947.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(204676, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 204947 + 271 = 205218.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(204947, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 271 characters from 205218, up to 205489.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(205218, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 205489 + 271 = 205760.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(205489, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Starts at 205760 and ends before 206031.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(205760, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 206031 + 271 = 206302.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(206031, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 271 characters from 206302, up to 206573.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(206302, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 206573 + 271 = 206844.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(206573, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Starts at 206844 and ends before 207115.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(206844, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 207115 + 271 = 207386.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(207115, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 271 characters from 207386, up to 207657.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(207386, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 207657 + 271 = 207928, where the one slightly longer slice of this group begins.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(207657, 271, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This slice is 272 characters, one more than its neighbours, so it ends at 207928 + 272 =
        ' 208200. control221 starts exactly there, so any change to this length has to be matched
        ' by moving the later offsets.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(207928, 272, True))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 271 characters from 208200, ending before 208471. Across control203 through control221
        ' the lengths add up to 18 × 271 + 272 = 5150, covering 203321 up to 208471 without gaps.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(208200, 271, True))
        ' Returned unattached like every cell builder here; its position comes entirely from the
        ' order in which a caller adds it.
        Return __ctrl

    End Function


End Class
End Namespace
