' Builds part of a chart page's control tree out of HTML table rows and cells, with one small
' builder method for each control. Each cell builder creates a td and gives it exactly one literal
' child. That text is an inline string (a CVP label, blank spacer cells, img button markup) or a
' slice of the page's string resource read by offset and length. A row builder creates an
' HtmlTableRow and passes its Cells collection to a companion Sub, which calls the cell builders
' in turn and appends each result, so the call order there is the column order on screen. No
' fields or shared state are used, and each call returns new control instances.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class ns_icuchart_aspx
        Inherits Global.NS_ICUChart

        ''' <summary>
        ''' CreateResourceBasedLiteralControl reads its text from the page's string resource, taking
        ''' a start offset as the first argument and a length as the second. This cell reads 265
        ''' characters from 245673, so the next one starts at 245673 + 265 = 245938, which is the
        ''' offset the following builder uses. Changing one offset or length without shifting the
        ''' others would make neighbouring cells overlap or leave a gap.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control379() As HtmlTableCell
            ' The "td" tag name makes the cell render as a data cell; passing "th" would render a
            ' header cell instead.
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            ' The cell is used through IParserAccessor so that AddParsedSubObject can be called.
            ' That call adds the literal to the cell's child controls, just as markup between td
            ' tags would be added.
            Dim __parser As IParserAccessor = __ctrl
            ' Called on Me because the string resource being sliced is held by the page, not by
            ' the cell.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(245673, 265, True))
            ' A new cell is returned on every call, so the caller owns it and decides where in a
            ' row it goes.
            Return __ctrl
        End Function

        ''' <summary>
        ''' Starts at 245938 = 245673 + 265, right where the previous cell's slice ended.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control380() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(245938, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' In this run each slice is 265 long, so each start is the previous start plus 265: 246203
        ''' = 245938 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control381() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(246203, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 246468 = 246203 + 265; the same contiguous stride continues.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control382() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(246468, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 246733 = 246468 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control383() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(246733, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control384() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(246998, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 247263 = 246998 + 265; shifting this offset alone would cut into the cells on either
        ''' side.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control385() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(247263, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 247528 = 247263 + 265. This cell ends at 247793, where the next builder starts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control386() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(247528, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' This slice is 266 long rather than 265, so the next start is 247793 + 266 = 248059, not
        ''' 248058. Each start is set by the lengths before it, not by a fixed stride.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control387() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(247793, 266, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Starts at 248059, the end of the 266-length slice above, and goes back to length 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control388() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(248059, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control389() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(248324, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 248589 = 248324 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control390() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(248589, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' This is the last cell added to the first row. Its slice ends at 248854 + 265 = 249119,
        ''' which is where control396 in the second row begins, so the two rows read one unbroken
        ''' stretch of the resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control391() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(248854, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills a row's cell collection with 26 cells from builders control366 through control391,
        ''' adding each one as soon as it is built. Add appends to the end, so the order of these
        ''' calls is the left-to-right column order, and moving a call moves that column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control365(ByVal __ctrl As HtmlTableCellCollection)
            ' The suffixes cell1 to cell26 match column positions 1 to 26.
            Dim cell1 As HtmlTableCell = __BuildControl__control366()
            __ctrl.Add(cell1)
            Dim cell2 As HtmlTableCell = __BuildControl__control367()
            __ctrl.Add(cell2)
            Dim cell3 As HtmlTableCell = __BuildControl__control368()
            __ctrl.Add(cell3)
            Dim cell4 As HtmlTableCell = __BuildControl__control369()
            __ctrl.Add(cell4)
            Dim cell5 As HtmlTableCell = __BuildControl__control370()
            __ctrl.Add(cell5)
            Dim cell6 As HtmlTableCell = __BuildControl__control371()
            __ctrl.Add(cell6)
            Dim cell7 As HtmlTableCell = __BuildControl__control372()
            __ctrl.Add(cell7)
            Dim cell8 As HtmlTableCell = __BuildControl__control373()
            __ctrl.Add(cell8)
            Dim cell9 As HtmlTableCell = __BuildControl__control374()
            __ctrl.Add(cell9)
            Dim cell10 As HtmlTableCell = __BuildControl__control375()
            __ctrl.Add(cell10)
            Dim cell11 As HtmlTableCell = __BuildControl__control376()
            __ctrl.Add(cell11)
            Dim cell12 As HtmlTableCell = __BuildControl__control377()
            __ctrl.Add(cell12)
            Dim cell13 As HtmlTableCell = __BuildControl__control378()
            __ctrl.Add(cell13)
            ' From cell14 onward, the columns come from the resource-backed builders defined
            ' above.
            Dim cell14 As HtmlTableCell = __BuildControl__control379()
            __ctrl.Add(cell14)
            Dim cell15 As HtmlTableCell = __BuildControl__control380()
            __ctrl.Add(cell15)
            Dim cell16 As HtmlTableCell = __BuildControl__control381()
            __ctrl.Add(cell16)
            Dim cell17 As HtmlTableCell = __BuildControl__control382()
            __ctrl.Add(cell17)
            Dim cell18 As HtmlTableCell = __BuildControl__control383()
            __ctrl.Add(cell18)
            Dim cell19 As HtmlTableCell = __BuildControl__control384()
            __ctrl.Add(cell19)
            ' cell20 comes from control385, offset 247263, so the resource slices fill columns 14
            ' to 26 in ascending offset order.
            Dim cell20 As HtmlTableCell = __BuildControl__control385()
            __ctrl.Add(cell20)
            Dim cell21 As HtmlTableCell = __BuildControl__control386()
            __ctrl.Add(cell21)
            Dim cell22 As HtmlTableCell = __BuildControl__control387()
            __ctrl.Add(cell22)
            Dim cell23 As HtmlTableCell = __BuildControl__control388()
            __ctrl.Add(cell23)
            Dim cell24 As HtmlTableCell = __BuildControl__control389()
            __ctrl.Add(cell24)
            Dim cell25 As HtmlTableCell = __BuildControl__control390()
            __ctrl.Add(cell25)
            ' This is the 26th cell. The row from control393 also adds 26, so adding or removing a
            ' cell here without matching it there would misalign the columns between the two rows.
            Dim cell26 As HtmlTableCell = __BuildControl__control391()
            __ctrl.Add(cell26)
        End Sub

        ''' <summary>
        ''' Creates an empty row and lets control365 fill its Cells collection in place. The row
        ''' comes back complete, ready to be added to a table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control364() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            ' Passing __ctrl.Cells, not a new collection, makes the added cells children of this
            ' row.
            __BuildControl__control365(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' First column of the second row, a fixed label cell. The line breaks and indentation
        ''' around the text collapse to whitespace in the browser, so the visible content is the
        ''' word CVP.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control394() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            CVP" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' A spacer cell holding only a line break and indentation. It renders as an empty column
        ''' but still counts toward the row's 26 cells.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control395() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' This row's resource text starts at 249119, where the first row's last slice ended. This
        ''' slice has the only length of 264, so the next start is 249119 + 264 = 249383.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control396() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(249119, 264, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 249383 starts a run of slices that are each 265 long; the next start is 249383 + 265 =
        ''' 249648.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control397() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(249383, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 249648 = 249383 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control398() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(249648, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control399() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(249913, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 250178 = 249913 + 265. Each of these cells reads a distinct slice, so no two columns
        ''' share text from the resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control400() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(250178, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control401() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(250443, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control402() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(250708, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control403() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(250973, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 251238 = 250973 + 265; this is the ninth resource cell of the row and its eleventh
        ''' column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control404() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(251238, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control405() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(251503, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control406() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(251768, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control407() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(252033, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 252298 = 252033 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control408() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(252298, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control409() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(252563, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control410() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(252828, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control411() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(253093, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 253358 = 253093 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control412() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(253358, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control413() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(253623, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control414() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(253888, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control415() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(254153, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' 254418 = 254153 + 265.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control416() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(254418, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control417() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(254683, 265, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control418() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(254948, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Last cell of the second row. Its slice runs from 255213 up to 255213 + 265 = 255478,
        ''' exclusive.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control419() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(255213, 265, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Uses the same pattern as control365 for the second row: a CVP label, a blank spacer,
        ''' then 24 resource cells from control396 to control419, 26 in all. Insertion order is
        ''' column order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control393(ByVal __ctrl As HtmlTableCellCollection)
            Dim cell1 As HtmlTableCell = __BuildControl__control394()
            __ctrl.Add(cell1)
            ' The spacer sits between the label and the first resource cell; removing it would
            ' shift every later cell one column left.
            Dim cell2 As HtmlTableCell = __BuildControl__control395()
            __ctrl.Add(cell2)
            ' The resource-backed columns begin here at position 3, in ascending offset order from
            ' 249119.
            Dim cell3 As HtmlTableCell = __BuildControl__control396()
            __ctrl.Add(cell3)
            Dim cell4 As HtmlTableCell = __BuildControl__control397()
            __ctrl.Add(cell4)
            Dim cell5 As HtmlTableCell = __BuildControl__control398()
            __ctrl.Add(cell5)
            Dim cell6 As HtmlTableCell = __BuildControl__control399()
            __ctrl.Add(cell6)
            Dim cell7 As HtmlTableCell = __BuildControl__control400()
            __ctrl.Add(cell7)
            Dim cell8 As HtmlTableCell = __BuildControl__control401()
            __ctrl.Add(cell8)
            Dim cell9 As HtmlTableCell = __BuildControl__control402()
            __ctrl.Add(cell9)
            Dim cell10 As HtmlTableCell = __BuildControl__control403()
            __ctrl.Add(cell10)
            Dim cell11 As HtmlTableCell = __BuildControl__control404()
            __ctrl.Add(cell11)
            Dim cell12 As HtmlTableCell = __BuildControl__control405()
            __ctrl.Add(cell12)
            Dim cell13 As HtmlTableCell = __BuildControl__control406()
            __ctrl.Add(cell13)
            Dim cell14 As HtmlTableCell = __BuildControl__control407()
            __ctrl.Add(cell14)
            Dim cell15 As HtmlTableCell = __BuildControl__control408()
            __ctrl.Add(cell15)
            Dim cell16 As HtmlTableCell = __BuildControl__control409()
            __ctrl.Add(cell16)
            Dim cell17 As HtmlTableCell = __BuildControl__control410()
            __ctrl.Add(cell17)
            Dim cell18 As HtmlTableCell = __BuildControl__control411()
            __ctrl.Add(cell18)
            Dim cell19 As HtmlTableCell = __BuildControl__control412()
            __ctrl.Add(cell19)
            Dim cell20 As HtmlTableCell = __BuildControl__control413()
            __ctrl.Add(cell20)
            Dim cell21 As HtmlTableCell = __BuildControl__control414()
            __ctrl.Add(cell21)
            Dim cell22 As HtmlTableCell = __BuildControl__control415()
            __ctrl.Add(cell22)
            Dim cell23 As HtmlTableCell = __BuildControl__control416()
            __ctrl.Add(cell23)
            Dim cell24 As HtmlTableCell = __BuildControl__control417()
            __ctrl.Add(cell24)
            Dim cell25 As HtmlTableCell = __BuildControl__control418()
            __ctrl.Add(cell25)
            ' The 26th cell, matching the count added by control365.
            Dim cell26 As HtmlTableCell = __BuildControl__control419()
            __ctrl.Add(cell26)
        End Sub

        ''' <summary>
        ''' Wraps the cells from control393 in a new HtmlTableRow. Like control364, it returns a
        ''' new, fully populated row on each call.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control392() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            __BuildControl__control393(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' A cell holding only a line break and indentation. It renders with no visible content but
        ''' still occupies a column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control422() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' A second whitespace-only cell, built the same way as control422.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control423() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' The button is raw img markup inside a LiteralControl, not a server control. Server code
        ''' cannot read or change its attributes; the browser receives the string as written, and
        ''' any behaviour must come from client code that finds it by id or class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control424() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            ' The id btn_06AM identifies this button. The name attribute btn6AM is the same in
            ' every button cell here, so only the id tells them apart.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_06AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"">" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same markup with id btn_07AM. The extra space before the closing bracket does not change
        ''' the parsed element.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control425() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_07AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same markup with id btn_08AM. Across these six cells the ids run btn_06AM to btn_11AM,
        ''' one per cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control426() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_08AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same markup with id btn_09AM. The two spaces before the closing bracket are ignored by
        ''' HTML parsers.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control427() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_09AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png""  >" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same markup with id btn_10AM. It shares the classes NewButton, Addbutton and clsbtSave
        ''' with the other buttons, so any style or script bound to one of those classes affects all
        ''' six.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control428() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_10AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same markup with id btn_11AM. Like the others, it loads ../Img/OK.png, a path the
        ''' browser resolves one folder above the page's own URL.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control429() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <img name=""btn6AM"" id=""btn_11AM"" title=""Add Item"" class=""NewButton Addbutton clsbtSave"" src=""../Img/OK.png"" >" & vbCrLf & "                            "))
            Return __ctrl
        End Function

    End Class

End Namespace
