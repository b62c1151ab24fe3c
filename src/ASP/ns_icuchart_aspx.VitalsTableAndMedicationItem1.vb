Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class ns_icuchart_aspx
        Inherits Global.NS_ICUChart

        ''' <summary>
        ''' Builds one table cell holding an "Add Item" image with id btn_12PM. The cell is returned
        ''' with no parent and reaches the page only when the row-cell filler adds it to a row's
        ''' Cells collection, so calling this method alone renders nothing. DebuggerNonUserCode
        ''' makes the debugger step over it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control430() As HtmlTableCell
            ' The "td" tag name passed here is the element the cell renders as.
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            ' Going through IParserAccessor adds the literal as a parsed child of the cell, the
            ' same path the page parser uses for static markup. The cell then writes the literal
            ' out verbatim between its opening and closing td tags.
            Dim parser As IParserAccessor = cell
            ' The literal has its own leading CR/LF and indentation and trailing whitespace, so
            ' the rendered HTML keeps the markup's layout. The img tag is plain text rather than a
            ' server control, so server code cannot read or change the image after this point.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_12PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            ' The caller owns the returned cell and decides where it goes.
            Return cell
        End Function

        ''' <summary>
        ''' Same shape as the btn_12PM cell, but the image id is btn_13PM. The id is the only part
        ''' that changes between these cells.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control431() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            ' Name, title, class list and src are the same in every cell built in this file. The
            ' class list NewButton Addbutton clsbtSave is what a stylesheet or script can select
            ' on to reach all of these buttons at once.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_13PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_14PM. The row filler stores it in cell11. The local index is always the
        ''' builder number minus 421: 432 − 421 = 11.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control432() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_14PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_15PM, which becomes cell12. The hour in the id rises by one with each
        ''' builder number.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control433() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_15PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_16PM (cell13).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control434() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_16PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_17PM (cell14). Its literal has two spaces before the closing bracket, which
        ''' changes only the whitespace sent to the browser, not the element.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control435() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_17PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png""  >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_18PM (cell15).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control436() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_18PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_19PM (cell16).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control437() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_19PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_20PM (cell17).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control438() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_20PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_21PM (cell18), again with the extra space before the bracket.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control439() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_21PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png""  >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_22PM (cell19).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control440() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_22PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png""  >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_23PM (cell20), the last of the ids tagged PM. The next builder wraps to
        ''' 00AM.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control441() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_23PM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png""  >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_00AM. After btn_23PM the id sequence wraps to 00AM, so the columns follow a
        ''' clock running past midnight. Builder 442 − 421 = 21, so this is cell21.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control442() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_00AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_01AM (cell22).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control443() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_01AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png""  >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_02AM (cell23).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control444() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_02AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_03AM (cell24).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control445() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_03AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_04AM (cell25).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control446() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_04AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Cell for btn_05AM. This is the last builder the row filler calls, so it becomes cell26
        ''' and the row ends on the 05AM column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control447() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_05AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return cell
        End Function

        ''' <summary>
        ''' Fills a row's cell collection with 26 cells from builders 422 through 447, in ascending
        ''' order. Each local's index equals its builder number minus 421, so builder 430 gives
        ''' cell9 (btn_12PM) and builder 447 gives cell26 (btn_05AM). Cells render left to right in
        ''' the order they are added, so swapping two Add calls swaps those columns in the browser.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control421(ByVal __ctrl As HtmlTableCellCollection)
            ' Builders 422 to 429 supply the first eight cells, which sit ahead of the btn_12PM
            ' cell.
            Dim cell1 As HtmlTableCell = __BuildControl__control422()
            ' Each Add appends to the collection passed in, so the cells land directly in the row
            ' that owns it.
            __ctrl.Add(cell1)
            Dim cell2 As HtmlTableCell = __BuildControl__control423()
            __ctrl.Add(cell2)
            Dim cell3 As HtmlTableCell = __BuildControl__control424()
            __ctrl.Add(cell3)
            Dim cell4 As HtmlTableCell = __BuildControl__control425()
            __ctrl.Add(cell4)
            Dim cell5 As HtmlTableCell = __BuildControl__control426()
            __ctrl.Add(cell5)
            Dim cell6 As HtmlTableCell = __BuildControl__control427()
            __ctrl.Add(cell6)
            Dim cell7 As HtmlTableCell = __BuildControl__control428()
            __ctrl.Add(cell7)
            Dim cell8 As HtmlTableCell = __BuildControl__control429()
            __ctrl.Add(cell8)
            ' From cell9 onward the ids run 12PM to 23PM and then wrap to 00AM through 05AM.
            Dim cell9 As HtmlTableCell = __BuildControl__control430()
            __ctrl.Add(cell9)
            Dim cell10 As HtmlTableCell = __BuildControl__control431()
            __ctrl.Add(cell10)
            Dim cell11 As HtmlTableCell = __BuildControl__control432()
            __ctrl.Add(cell11)
            Dim cell12 As HtmlTableCell = __BuildControl__control433()
            __ctrl.Add(cell12)
            Dim cell13 As HtmlTableCell = __BuildControl__control434()
            __ctrl.Add(cell13)
            Dim cell14 As HtmlTableCell = __BuildControl__control435()
            __ctrl.Add(cell14)
            Dim cell15 As HtmlTableCell = __BuildControl__control436()
            __ctrl.Add(cell15)
            Dim cell16 As HtmlTableCell = __BuildControl__control437()
            __ctrl.Add(cell16)
            Dim cell17 As HtmlTableCell = __BuildControl__control438()
            __ctrl.Add(cell17)
            Dim cell18 As HtmlTableCell = __BuildControl__control439()
            __ctrl.Add(cell18)
            Dim cell19 As HtmlTableCell = __BuildControl__control440()
            __ctrl.Add(cell19)
            Dim cell20 As HtmlTableCell = __BuildControl__control441()
            __ctrl.Add(cell20)
            ' cell21 holds the first column after the wrap to 00AM.
            Dim cell21 As HtmlTableCell = __BuildControl__control442()
            __ctrl.Add(cell21)
            Dim cell22 As HtmlTableCell = __BuildControl__control443()
            __ctrl.Add(cell22)
            Dim cell23 As HtmlTableCell = __BuildControl__control444()
            __ctrl.Add(cell23)
            Dim cell24 As HtmlTableCell = __BuildControl__control445()
            __ctrl.Add(cell24)
            Dim cell25 As HtmlTableCell = __BuildControl__control446()
            __ctrl.Add(cell25)
            ' The final builder call sets the row's length at 26 cells. Adding or removing a
            ' builder call here changes the number of columns in this row.
            Dim cell26 As HtmlTableCell = __BuildControl__control447()
            __ctrl.Add(cell26)
        End Sub

        ''' <summary>
        ''' Creates the last of the sixteen rows of tblVitals. The row is created first so that its
        ''' Cells collection exists for the filler to write into. It is returned unattached for the
        ''' row filler to add.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control420() As HtmlTableRow
            Dim row As HtmlTableRow = New HtmlTableRow()
            ' The filler receives the row's live Cells collection, so it appends cells in place
            ' and returns nothing.
            __BuildControl__control421(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Adds sixteen rows, each from its own builder, to the table's Rows collection. The
        ''' builder numbers run 9, 37, 64 up to 420, and rows render top to bottom in this order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As HtmlTableRowCollection)
            ' Each builder result is added immediately, so the row order here is exactly the
            ' render order.
            Dim row1 As HtmlTableRow = __BuildControl__control9()
            __ctrl.Add(row1)
            Dim row2 As HtmlTableRow = __BuildControl__control37()
            __ctrl.Add(row2)
            Dim row3 As HtmlTableRow = __BuildControl__control64()
            __ctrl.Add(row3)
            Dim row4 As HtmlTableRow = __BuildControl__control91()
            __ctrl.Add(row4)
            Dim row5 As HtmlTableRow = __BuildControl__control118()
            __ctrl.Add(row5)
            Dim row6 As HtmlTableRow = __BuildControl__control146()
            __ctrl.Add(row6)
            Dim row7 As HtmlTableRow = __BuildControl__control173()
            __ctrl.Add(row7)
            Dim row8 As HtmlTableRow = __BuildControl__control200()
            __ctrl.Add(row8)
            Dim row9 As HtmlTableRow = __BuildControl__control227()
            __ctrl.Add(row9)
            Dim row10 As HtmlTableRow = __BuildControl__control255()
            __ctrl.Add(row10)
            Dim row11 As HtmlTableRow = __BuildControl__control282()
            __ctrl.Add(row11)
            Dim row12 As HtmlTableRow = __BuildControl__control309()
            __ctrl.Add(row12)
            Dim row13 As HtmlTableRow = __BuildControl__control336()
            __ctrl.Add(row13)
            Dim row14 As HtmlTableRow = __BuildControl__control364()
            __ctrl.Add(row14)
            Dim row15 As HtmlTableRow = __BuildControl__control392()
            __ctrl.Add(row15)
            ' Row 16 is the row of Add Item image cells built above. It is added last, which keeps
            ' it at the bottom of the table.
            Dim row16 As HtmlTableRow = __BuildControl__control420()
            __ctrl.Add(row16)
        End Sub

        ''' <summary>
        ''' Builds tblVitals and returns the filled table. The field is set before any rows exist,
        ''' so tblVitals refers to the same object that is filled in afterwards.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltblVitals() As HtmlTable
            Dim table As HtmlTable = New HtmlTable()
            ' Assigning the field here lets page code reach the table through tblVitals. HtmlTable
            ' is a reference type, so rows added later are visible through the field as well.
            tblVitals = table
            ' Width is a string, so "100%" renders as written and stretches the table across its
            ' container.
            table.Width = "100%"
            table.CellSpacing = 1
            table.CellPadding = 1
            ' HtmlTable has no property for the rules attribute, so it is written as a raw
            ' attribute through IAttributeAccessor. rules="all" asks the browser to draw lines
            ' between every row and column.
            CType(table, IAttributeAccessor).SetAttribute("rules", "all")
            ' The ID is set before the rows are attached; the rows are added next through
            ' table.Rows.
            table.ID = "tblVitals"
            ' Passing table.Rows lets the row filler append straight into the table instead of
            ' into a separate list.
            __BuildControl__control8(table.Rows)
            Return table
        End Function

        ''' <summary>
        ''' Builds the item-description text box and stores it in txtItemDesc_1, so server code can
        ''' read the typed value after a postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemDesc_1() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtItemDesc_1 = input
            ' Attributes set through IAttributeAccessor go into the control's attribute collection
            ' and are rendered as written.
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            input.ID = "txtItemDesc_1"
            ' Three class names are applied together. clsDictList is also on hdnItemCode_1, so a
            ' selector on that class reaches both the visible box and the hidden code field.
            CType(input, IAttributeAccessor).SetAttribute("class", "Mandatory clsDictList jumpFocusToNext")
            ' The inline width of 79% leaves the rest of the container's width for neighbouring
            ' content.
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 79%")
            Return input
        End Function

        ''' <summary>
        ''' Builds the hidden field for the item code and keeps it in hdnItemCode_1. Its value is
        ''' posted with the form but never shown to the user.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemCode_1() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hdnItemCode_1 = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnItemCode_1"
            ' This field carries both clsDictList and clsMedication, so selectors on either class
            ' match it.
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the hidden companion for the item description and keeps it in hdnItemDesc_1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemDesc_1() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hdnItemDesc_1 = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnItemDesc_1"
            ' Only clsMedication is set here, so a clsDictList selector reaches the code field but
            ' not this one.
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the hidden serial-number slot for item 1 at 06AM, stored in txtItemSlno_1_06AM.
        ''' Although the name starts with txt, it is an HtmlInputHidden.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_06AM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_06AM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_06AM"
            ' clsMedication is on every hidden input built in this file. A single class selector
            ' therefore collects the item code, the item description and all of the per-hour
            ' serial-number slots together.
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 07AM slot. The suffix in the field name matches the ID, so the server field
        ''' and the client id stay in step.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_07AM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_07AM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            ' Changing this ID without the matching field name would break that pairing for
            ' anything that looks the slot up by id.
            hidden.ID = "txtItemSlno_1_07AM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 08AM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_08AM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_08AM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_08AM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 09AM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_09AM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_09AM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_09AM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 10AM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_10AM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_10AM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_10AM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 11AM slot, the last one before the suffix switches to PM.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_11AM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_11AM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_11AM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 12PM slot. The same hour tag appears in the btn_12PM image id.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_12PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_12PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_12PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 13PM slot. Like the button ids, the suffixes continue with 24-hour numbers
        ''' plus a PM tag.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_13PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_13PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_13PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 14PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_14PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_14PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_14PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 15PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_15PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_15PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_15PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 16PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_16PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_16PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_16PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 17PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_17PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_17PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_17PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 18PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_18PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_18PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_18PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 19PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_19PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_19PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_19PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 20PM slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_20PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_20PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_20PM"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

        ''' <summary>
        ''' Builds the 21PM slot, the last one here. Counting 06AM to 11AM (six) and 12PM to 21PM
        ''' (ten) gives sixteen hourly slots for item 1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_21PM() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            txtItemSlno_1_21PM = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtItemSlno_1_21PM"
            ' Returning the control leaves the caller to place it in the page's control tree;
            ' until then it renders nothing.
            CType(hidden, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return hidden
        End Function

    End Class
End Namespace
