Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart
    
    '''<summary>
    '''__BuildControl__control38 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control38(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the cell collection it is handed, in place, with 25 table cells, one from each of
        ' __BuildControl__control39 through __BuildControl__control63, called in ascending order.
        ' Nothing is returned, so the caller must pass the live Cells collection of the row that
        ' should own the cells, as __BuildControl__control37 does. Each Add appends, so the call
        ' order here is the left-to-right column order of the rendered row. Swapping two of these
        ' pairs swaps the matching columns.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        ' Each builder call creates a fresh cell, so the cell added next belongs to no other row.
        ' The local variable only carries it from the builder to the Add.
        __ctrl1 = Me.__BuildControl__control39

        ' Appended first, so this cell lands at index 0, the leftmost column. Adding to a row's
        ' Cells collection also makes the cell a child control of that row.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control40

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control41

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control42

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control43

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl6 = Me.__BuildControl__control44

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl7 = Me.__BuildControl__control45

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl8 = Me.__BuildControl__control46

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl9 = Me.__BuildControl__control47

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl10 = Me.__BuildControl__control48

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl11 = Me.__BuildControl__control49

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl12 = Me.__BuildControl__control50

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl13 = Me.__BuildControl__control51

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl14 = Me.__BuildControl__control52

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl15 = Me.__BuildControl__control53

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl16 = Me.__BuildControl__control54

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl17 = Me.__BuildControl__control55

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl18 = Me.__BuildControl__control56

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl19 = Me.__BuildControl__control57

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl20 = Me.__BuildControl__control58

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl21 = Me.__BuildControl__control59

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl22 = Me.__BuildControl__control60

        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl23 = Me.__BuildControl__control61

        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl24 = Me.__BuildControl__control62

        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl25 = Me.__BuildControl__control63

        ' The twenty-fifth and last cell. The row built from this collection has 25 cells, the
        ' same count __BuildControl__control65 gives its row, so the two rows line up column for
        ' column.
        __ctrl.Add(__ctrl25)

    End Sub

    '''<summary>
    '''__BuildControl__control37 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates an empty table row and returns it filled by __BuildControl__control38. No
        ' attributes are set on the row itself. A new row is made on every call, so repeated calls
        ' never share cells.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' The row's own Cells collection is passed, not a separate list. The cells added by
        ' __BuildControl__control38 are therefore attached directly to this row, and no copy step
        ' is needed afterwards.
        Me.__BuildControl__control38(__ctrl.Cells)

        ' By this point the row already holds all 25 cells, in the order __BuildControl__control38
        ' added them.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control66 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the first cell of the row assembled by __BuildControl__control65: a td element
        ' whose only content is an inline literal holding the text 30. Passing "td" gives a data
        ' cell rather than a header cell.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' AddParsedSubObject is reached through IParserAccessor because Control implements that
        ' interface member explicitly and keeps its own AddParsedSubObject protected. The cast is
        ' what allows the call from outside the cell.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' The literal is written out exactly as stored, so the carriage return, line feed and runs
        ' of spaces around 30 reach the HTML. A browser collapses that whitespace, so the cell
        ' shows just 30. To change the label, edit only the digits between the two ChrW(13) &
        ' ChrW(10) pairs.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        ' Returned unattached; __BuildControl__control65 adds it at index 0 of its row.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control67 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the second cell of that row. Its td content comes from the page's string resource
        ' instead of an inline literal.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' The arguments are a start offset, a length and an ASCII-only flag for the resource text.
        ' This reads 643 from offset 150963, so the slice ends at 151606, exactly where the next
        ' cell's slice begins. It is the only cell here with length 643.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(150963, 643, True))

        ' Like every builder in this set, it hands back a detached cell for the collection builder
        ' to place.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control68 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control68() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Starts at 151606, the end of the previous slice (150963 + 643), and takes 644, ending at
        ' 152250. The cells read adjacent, non-overlapping ranges, so each offset depends on all
        ' the lengths before it.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(151606, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control69 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Reads 152250 + 644 = 152894, which is the start used by __BuildControl__control70. The
        ' third argument is True for every resource-backed cell in this set.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(152250, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control70 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Offset 152894 continues the chain from __BuildControl__control69. With length 644, this
        ' cell's text ends at 153538.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(152894, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control71() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Reads 644 from 153538. Its end, 154182, is the offset of the following cell, which keeps
        ' the slices contiguous.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(153538, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control72 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control72() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 154182 to 154826 in the resource. The cell holds nothing else, so its rendered
        ' content is exactly this slice.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(154182, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control73 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 154826 + 644 = 155470. Every cell from __BuildControl__control68 through
        ' __BuildControl__control77 uses length 644, so their offsets advance in even steps of
        ' 644.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(154826, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control74 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control74() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Added at index 8 of the row by __BuildControl__control65, this cell reads 155470 through
        ' 156114.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(155470, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control75 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control75() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 156114 + 644 = 156758, the next cell's start.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(156114, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control76 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control76() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 156758 to 157402.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(156758, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control77 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control77() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' The last cell of the uniform 644 run that began at __BuildControl__control68. It ends at
        ' 158046, where the 645-long slice of the next cell starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(157402, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control78 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control78() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Length 645 is one more than its neighbours, so the chain shifts by one: 158046 + 645 =
        ' 158691, the offset the next cell uses. The offsets stay contiguous only because that
        ' next offset already includes the extra one.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(158046, 645, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control79 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control79() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Length returns to 644, starting at 158691 and ending at 159335.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(158691, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control80 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control80() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 159335 + 644 = 159979.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(159335, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control81 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control81() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 159979 to 160623.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(159979, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control82 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control82() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 161267, where the shorter 624-long slices begin.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(160623, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control83 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control83() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Length 624 is 20 less than the usual 644, so this cell ends at 161267 + 624 = 161891.
        ' Five consecutive cells, this one through __BuildControl__control87, use the shorter
        ' length.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(161267, 624, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control84 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 161891 + 624 = 162515.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(161891, 624, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control85 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control85() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 162515 to 163139.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(162515, 624, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control86 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control86() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 163139 to 163763.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(163139, 624, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control87 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control87() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' The last 624-long slice: 163763 + 624 = 164387, where the length returns to 644.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(163763, 624, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control88 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 164387 + 644 = 165031.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(164387, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control89 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control89() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 165031 to 165675.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(165031, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control90 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control90() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' The final cell added by __BuildControl__control65, at index 24. Its slice ends at
        ' 166319, exactly the offset of __BuildControl__control94, the first resource-backed cell
        ' of the set labelled 45. The two sets therefore read one continuous span of the resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(165675, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control65(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Follows the same pattern as __BuildControl__control38, but for the row labelled 30. It
        ' appends 25 cells, built by __BuildControl__control66 through __BuildControl__control90
        ' in ascending order, to the collection passed in. The first cell is the 30 label. The
        ' other 24 carry resource text whose offsets rise with the call order, so column order and
        ' resource order match.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control66

        ' Index 0 is the label cell; keeping it first puts 30 in the leftmost column.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control67

        ' Index 1 holds the first resource slice, which begins at 150963.
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control68

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control69

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control70

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl6 = Me.__BuildControl__control71

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl7 = Me.__BuildControl__control72

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl8 = Me.__BuildControl__control73

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl9 = Me.__BuildControl__control74

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl10 = Me.__BuildControl__control75

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl11 = Me.__BuildControl__control76

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl12 = Me.__BuildControl__control77

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl13 = Me.__BuildControl__control78

        ' Index 12 holds the single 645-long slice.
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl14 = Me.__BuildControl__control79

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl15 = Me.__BuildControl__control80

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl16 = Me.__BuildControl__control81

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl17 = Me.__BuildControl__control82

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl18 = Me.__BuildControl__control83

        ' Index 17 holds the first of the five 624-long slices.
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl19 = Me.__BuildControl__control84

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl20 = Me.__BuildControl__control85

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl21 = Me.__BuildControl__control86

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl22 = Me.__BuildControl__control87

        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl23 = Me.__BuildControl__control88

        ' Index 22 holds the first cell after the 624 run, back at length 644.
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl24 = Me.__BuildControl__control89

        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl25 = Me.__BuildControl__control90

        ' Index 24 is the last. The collection now holds 25 cells, matching the row filled by
        ' __BuildControl__control38.
        __ctrl.Add(__ctrl25)

    End Sub

    '''<summary>
    '''__BuildControl__control64 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates the row for the cells labelled 30. A new row is made on each call, and no row
        ' attributes are set.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' Filling the row's own Cells collection attaches every cell directly to this row, so the
        ' row is complete once this call returns.
        Me.__BuildControl__control65(__ctrl.Cells)

        ' The returned row holds the 30 label followed by its 24 resource-backed cells, in
        ' resource order.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control93 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control93() As System.Web.UI.HtmlControls.HtmlTableCell

        ' First cell of the set labelled 45. It is a td holding only an inline literal, built the
        ' same way as the 30 label in __BuildControl__control66.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Uses the same surrounding CR LF and spaces as the 30 label, so both label cells produce
        ' identically shaped HTML apart from the digits.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                45" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control94 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control94() As System.Web.UI.HtmlControls.HtmlTableCell

        ' The resource-backed cells that follow the 45 label start here.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Offset 166319 follows directly on from the last slice of the 30 row (165675 + 644). This
        ' cell ends at 166963.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(166319, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control95 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control95() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 166963 + 644 = 167607.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(166963, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control96 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control96() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 167607 to 168251.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(167607, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control97 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control97() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 168251 to 168895.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(168251, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control98 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Every cell from __BuildControl__control94 through __BuildControl__control116 uses length
        ' 644. Each offset is therefore 166319 plus 644 times the number of cells since
        ' __BuildControl__control94. Here that is 166319 + 4 × 644 = 168895.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(168895, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control99 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Starts at 169539 = 166319 + 5 × 644 and ends at 170183.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(169539, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control100 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control100() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 170183 to 170827.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(170183, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control101 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control101() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 170827 + 644 = 171471.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(170827, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control102 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 171471 to 172115.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(171471, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control103 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Starts at 172115 = 166319 + 9 × 644, continuing the uniform step.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(172115, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control104 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 172759 to 173403.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(172759, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control105 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control105() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 173403 + 644 = 174047.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(173403, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control106 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 174047 to 174691.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(174047, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control107 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control107() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Starts at 174691 = 166319 + 13 × 644.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(174691, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control108 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control108() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 175335 to 175979.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(175335, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control109 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control109() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 175979 + 644 = 176623.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(175979, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control110 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 176623 to 177267.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(176623, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control111 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Starts at 177267 = 166319 + 17 × 644.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(177267, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control112 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control112() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 177911 to 178555.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(177911, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control113 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control113() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Ends at 178555 + 644 = 179199.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(178555, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control114 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control114() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Covers 179199 to 179843.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(179199, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control115 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control115() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Starts at 179843 = 166319 + 21 × 644.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(179843, 644, True))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control116 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control116() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' The last cell: it starts at 180487 = 166319 + 22 × 644, and its slice ends at 181131,
        ' the highest offset read by any builder here.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(180487, 644, True))

        Return __ctrl

    End Function


End Class
End Namespace
