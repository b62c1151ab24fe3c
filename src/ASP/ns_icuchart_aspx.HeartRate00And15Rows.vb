' Builds part of a page's control tree for a heart-rate table as static HTML cells, each filled
' with fixed text or with a slice of the page's resource data. Small functions each create one
' "td" cell, attach a single literal child and return it. Fill routines add those cells, in a
' fixed order, to a row's cell collection, and row functions create a row, optionally style it,
' and run the matching fill routine. The order of the Add calls is the column order of the
' rendered table. The cell-building functions read no shared state, so they can be called in any
' order, but each call makes a new cell.
Imports AjaxControlToolkit
Imports DataSetTableAdapters
Imports Sysatro.PV.Common
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core.Interface
Imports System.Web
Imports System.Web.HttpServerUtility
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits NS_ICUChart

    ''' <summary>
    ''' Closes the row filled by the twenty-five-cell routine below. Its content is the resource
    ''' range from offset 181131 with length 644, ending at 181775. That is the offset where the
    ''' "00" row's first resource-backed cell begins.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As HtmlTableCell
        ' Passing "td" makes the control render as a data cell rather than a header cell.
        Dim cell As New HtmlTableCell("td")
        ' Casting to IParserAccessor adds content the way the page parser adds markup found
        ' between a cell's opening and closing tags, so the literal becomes the cell's child.
        Dim parser As IParserAccessor = cell
        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag, and
        ' produces a literal whose text is that stretch of the page's resource data. The pair must
        ' match that data exactly; nothing derives it from the column position.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(181131, 644, True))
        Return cell
    End Function

    ''' <summary>
    ''' Fills one row's cell collection with twenty-five cells, left to right. Adding, removing or
    ''' reordering a call shifts every later column. Every builder returns a new cell, so running
    ''' this twice on one collection appends a second set instead of replacing the first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control92(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control93()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control94()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control95()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control96()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control97()
        __ctrl.Add(cell5)
        Dim cell6 As HtmlTableCell = __BuildControl__control98()
        __ctrl.Add(cell6)
        Dim cell7 As HtmlTableCell = __BuildControl__control99()
        __ctrl.Add(cell7)
        Dim cell8 As HtmlTableCell = __BuildControl__control100()
        __ctrl.Add(cell8)
        Dim cell9 As HtmlTableCell = __BuildControl__control101()
        __ctrl.Add(cell9)
        Dim cell10 As HtmlTableCell = __BuildControl__control102()
        __ctrl.Add(cell10)
        Dim cell11 As HtmlTableCell = __BuildControl__control103()
        __ctrl.Add(cell11)
        Dim cell12 As HtmlTableCell = __BuildControl__control104()
        __ctrl.Add(cell12)
        Dim cell13 As HtmlTableCell = __BuildControl__control105()
        __ctrl.Add(cell13)
        Dim cell14 As HtmlTableCell = __BuildControl__control106()
        __ctrl.Add(cell14)
        Dim cell15 As HtmlTableCell = __BuildControl__control107()
        __ctrl.Add(cell15)
        Dim cell16 As HtmlTableCell = __BuildControl__control108()
        __ctrl.Add(cell16)
        Dim cell17 As HtmlTableCell = __BuildControl__control109()
        __ctrl.Add(cell17)
        Dim cell18 As HtmlTableCell = __BuildControl__control110()
        __ctrl.Add(cell18)
        Dim cell19 As HtmlTableCell = __BuildControl__control111()
        __ctrl.Add(cell19)
        Dim cell20 As HtmlTableCell = __BuildControl__control112()
        __ctrl.Add(cell20)
        Dim cell21 As HtmlTableCell = __BuildControl__control113()
        __ctrl.Add(cell21)
        Dim cell22 As HtmlTableCell = __BuildControl__control114()
        __ctrl.Add(cell22)
        Dim cell23 As HtmlTableCell = __BuildControl__control115()
        __ctrl.Add(cell23)
        Dim cell24 As HtmlTableCell = __BuildControl__control116()
        __ctrl.Add(cell24)
        ' The last cell added is the one built by the function above, whose 644-long range is the
        ' longest of any cell shown here.
        Dim cell25 As HtmlTableCell = __BuildControl__control117()
        __ctrl.Add(cell25)
    End Sub

    ''' <summary>
    ''' Creates a bare row and passes its Cells collection to the fill routine, so the row is
    ''' complete before the caller attaches it anywhere. This row gets no style, unlike the "00" row
    ''' built further down.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As HtmlTableRow
        Dim row As New HtmlTableRow()
        ' Adding to Cells puts each cell into the row's child controls, so the cells render inside
        ' this row's tags in the order added.
        __BuildControl__control92(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the heading cell for the heart-rate block. It is plain text, not read from resources.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' RowSpan = 4 makes this one cell cover its own row and the three rows beneath it. Those
        ' three rows must each contain one cell fewer, or all their columns shift one place to the
        ' right.
        cell.RowSpan = 4
        Dim parser As IParserAccessor = cell
        ' The line breaks and indentation around the words come from the page markup. Browsers
        ' collapse this whitespace, so only the label shows.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                Heart Rate" & vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' The "00" label sits in the second column, right after the spanning heading, and is plain
    ''' text like the heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                00" & vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' First resource-backed cell of the "00" row. Its range starts at 181775 and is 268 long,
    ''' ending at 182043, which is the next cell's offset. The chain continues cell by cell in table
    ''' order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(181775, 268, True))
        Return cell
    End Function

    ''' <summary>
    ''' Continuing the chain: 182043 + 316 = 182359, which is the offset used by the next cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(182043, 316, True))
        Return cell
    End Function

    ''' <summary>
    ''' 182359 + 315 = 182674, the next cell's offset, so the ranges stay back to back with no gaps
    ''' or overlaps.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(182359, 315, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(182674, 316, True))
        Return cell
    End Function

    ''' <summary>
    ''' Range from 182990 with length 316. Most ranges in this row are between 315 and 317 long.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(182990, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(183306, 316, True))
        Return cell
    End Function

    ''' <summary>
    ''' This range is 317 long, one more than its neighbours. That difference is why each cell keeps
    ''' its own offset instead of computing one from its column number.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(183622, 317, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(183939, 315, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(184254, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(184570, 315, True))
        Return cell
    End Function

    ''' <summary>
    ''' This range is only 267 long, ending at 185152, where the next cell starts. A cell's length
    ''' cannot be inferred from its neighbours.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(184885, 267, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(185152, 316, True))
        Return cell
    End Function

    ''' <summary>
    ''' 185468 + 315 = 185783, the offset of the following cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(185468, 315, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(185783, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(186099, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(186415, 315, True))
        Return cell
    End Function

    ''' <summary>
    ''' Range from 186730, 316 long, ending at 187046 for the next cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(186730, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(187046, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(187362, 315, True))
        Return cell
    End Function

    ''' <summary>
    ''' 187677 + 317 = 187994, the start of the next range.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(187677, 317, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(187994, 317, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(188311, 316, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(188627, 317, True))
        Return cell
    End Function

    ''' <summary>
    ''' Last cell of the "00" row. 188944 + 315 = 189259, exactly where the first resource-backed
    ''' cell of the "15" row starts, so the data for the two rows is one continuous stretch.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(188944, 315, True))
        Return cell
    End Function

    ''' <summary>
    ''' Fills the "00" row with twenty-six cells: the spanning heading, the "00" label, then
    ''' twenty-four resource-backed cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control119(ByVal __ctrl As HtmlTableCellCollection)
        ' The heading is added first so its four-row span occupies the leftmost column. Placed
        ' later, it would cover a middle column of the rows below.
        Dim cell1 As HtmlTableCell = __BuildControl__control120()
        __ctrl.Add(cell1)
        ' The label must follow the heading directly so the resource-backed cells start in the
        ' third column.
        Dim cell2 As HtmlTableCell = __BuildControl__control121()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control122()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control123()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control124()
        __ctrl.Add(cell5)
        Dim cell6 As HtmlTableCell = __BuildControl__control125()
        __ctrl.Add(cell6)
        Dim cell7 As HtmlTableCell = __BuildControl__control126()
        __ctrl.Add(cell7)
        Dim cell8 As HtmlTableCell = __BuildControl__control127()
        __ctrl.Add(cell8)
        Dim cell9 As HtmlTableCell = __BuildControl__control128()
        __ctrl.Add(cell9)
        Dim cell10 As HtmlTableCell = __BuildControl__control129()
        __ctrl.Add(cell10)
        Dim cell11 As HtmlTableCell = __BuildControl__control130()
        __ctrl.Add(cell11)
        Dim cell12 As HtmlTableCell = __BuildControl__control131()
        __ctrl.Add(cell12)
        Dim cell13 As HtmlTableCell = __BuildControl__control132()
        __ctrl.Add(cell13)
        Dim cell14 As HtmlTableCell = __BuildControl__control133()
        __ctrl.Add(cell14)
        Dim cell15 As HtmlTableCell = __BuildControl__control134()
        __ctrl.Add(cell15)
        Dim cell16 As HtmlTableCell = __BuildControl__control135()
        __ctrl.Add(cell16)
        Dim cell17 As HtmlTableCell = __BuildControl__control136()
        __ctrl.Add(cell17)
        Dim cell18 As HtmlTableCell = __BuildControl__control137()
        __ctrl.Add(cell18)
        Dim cell19 As HtmlTableCell = __BuildControl__control138()
        __ctrl.Add(cell19)
        Dim cell20 As HtmlTableCell = __BuildControl__control139()
        __ctrl.Add(cell20)
        Dim cell21 As HtmlTableCell = __BuildControl__control140()
        __ctrl.Add(cell21)
        Dim cell22 As HtmlTableCell = __BuildControl__control141()
        __ctrl.Add(cell22)
        Dim cell23 As HtmlTableCell = __BuildControl__control142()
        __ctrl.Add(cell23)
        Dim cell24 As HtmlTableCell = __BuildControl__control143()
        __ctrl.Add(cell24)
        Dim cell25 As HtmlTableCell = __BuildControl__control144()
        __ctrl.Add(cell25)
        ' The final cell added here is the one whose range runs into the "15" row's data.
        Dim cell26 As HtmlTableCell = __BuildControl__control145()
        __ctrl.Add(cell26)
    End Sub

    ''' <summary>
    ''' Creates the "00" row, gives it an inline style, then fills its cells before returning it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As HtmlTableRow
        Dim row As New HtmlTableRow()
        ' IAttributeAccessor writes the attribute by name, so the row renders with this exact
        ' style text. It sets only the row's height; the cells receive no attribute from it.
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 28px")
        ' The cells are added after the attribute is set, so the returned row is both styled and
        ' populated.
        __BuildControl__control119(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Label cell for the "15" row, plain text with the same markup whitespace as the "00" label.
    ''' No heading cell is built alongside it, which matches the space held by the four-row span
    ''' above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                15" & vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' First resource-backed cell after the "15" label. Its range starts at 189259 and is 317 long,
    ''' ending at 189576, the next cell's offset.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(189259, 317, True))
        Return cell
    End Function

    ''' <summary>
    ''' 189576 + 318 = 189894. Ranges in this row mostly run 317 to 319 long, slightly longer than
    ''' in the "00" row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(189576, 318, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(189894, 318, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(190212, 317, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(190529, 317, True))
        Return cell
    End Function

    ''' <summary>
    ''' This range is 319 long, ending at 191165, where the next cell's range begins.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(190846, 319, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(191165, 318, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(191483, 318, True))
        Return cell
    End Function

    ''' <summary>
    ''' 191801 + 318 = 192119, the following offset.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(191801, 318, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(192119, 318, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(192437, 319, True))
        Return cell
    End Function

    ''' <summary>
    ''' Range from 192756 with length 319, ending at 193075.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(192756, 319, True))
        Return cell
    End Function

    ''' <summary>
    ''' Another short range: 193075 + 269 = 193344, the next cell's offset.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(193075, 269, True))
        Return cell
    End Function

    ''' <summary>
    ''' Range 193344 + 289 = 193633, which starts the next cell. Two shorter ranges in a row here,
    ''' then the lengths return to about 318.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(193344, 289, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(193633, 318, True))
        Return cell
    End Function

    ''' <summary>
    ''' 193951 + 317 = 194268, the following offset.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(193951, 317, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(194268, 318, True))
        Return cell
    End Function

    ''' <summary>
    ''' Range from 194586 with length 319, ending at 194905.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(194586, 319, True))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(194905, 317, True))
        Return cell
    End Function

    ''' <summary>
    ''' Last cell built in this group. Its range runs from 195222 for 318, ending at 195540; any
    ''' further cell continuing the chain would start there.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(195222, 318, True))
        Return cell
    End Function

End Class


End Namespace
