Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart
    
    ''' <summary>
    ''' Builds the patient-details container and stores it in the page field divPatientDetails. It
    ''' sets the ID, an inline style, and one whitespace child, then returns the div to the caller,
    ''' which places it in the control tree. The DebuggerNonUserCode attribute makes the debugger
    ''' treat the method as non-user code, so under Just My Code it is stepped over.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivPatientDetails() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' One local holds the new control so it can be configured, handed to the parser accessor
        ' and returned. The same pattern is used in every builder below.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Storing the div in the page field happens before any other setup. Other members of the
        ' partial class reach it through Me.divPatientDetails, and without this line that field
        ' would stay Nothing.
        Me.divPatientDetails = __ctrl
        ' The ID "divPatientDetails" is the name server code finds the control by. The client-side
        ' id is also derived from it, so renaming it affects both sides.
        __ctrl.ID = "divPatientDetails"
        ' display:none keeps the div hidden when it first renders. Anything that should show it
        ' has to replace this style value, because nothing else in this method changes visibility.
        __ctrl.Attributes("style") = "width:100%;display:none"
        
        ' Children are added through IParserAccessor.AddParsedSubObject rather than Controls.Add.
        ' This is the same entry point used for objects parsed from markup, and it adds the object
        ' as a child of the control.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The only child is a literal made of CR/LF pairs (ChrW(13), ChrW(10)) and spaces. The div
        ' therefore renders as whitespace with no server controls inside it here.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         "))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Builds the date input box, stores it in the page field textDate, and returns it unattached.
    ''' The caller decides where it sits in the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltextDate() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ' The field assignment comes first, so page code can read and set the box's value through
        ' Me.textDate.
        Me.textDate = __ctrl
        ' The type attribute is set explicitly to "text". The rendered element is a plain
        ' single-line input.
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "textDate"
        ' ID and Name are both the literal string "textDate". Any script or server code that looks
        ' the box up by either string must be kept in step with them.
        __ctrl.Name = "textDate"
        ' The CSS class "DateTextbox" is the only presentation set on the box. No width or inline
        ' style is given, so its appearance depends entirely on rules matching that class.
        __ctrl.Attributes("class") = "DateTextbox"
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Builds the leftmost label cell of the blood-pressure block. It has width 10%, spans four
    ''' rows, and holds the literal text "Blood Pressure". It is always the first cell added to the
    ''' "00" row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' The tag name "td" makes this an ordinary data cell rather than a header cell. Every cell
        ' builder in this class uses the same tag.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The width is given as an inline style of 10% rather than a width attribute. The
        ' remaining columns share what is left of the table width.
        __ctrl.Attributes("style") = "width: 10%"
        ' RowSpan 4 makes this cell cover its own row and the next three. The rows below must
        ' therefore leave out one cell each, which is why the "15" row's cells (39 to 63) number
        ' 25 against the 26 added in control10.
        __ctrl.RowSpan = 4
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The label text is wrapped in CR/LF and indentation. HTML collapses that whitespace, so
        ' only "Blood Pressure" is visible.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Blood Pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Builds the "00" row-label cell, the second cell of its row. Unlike the label cell, it has no
    ''' style or span, so it occupies exactly one column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The literal holds the text "00" between line breaks and indentation. It is an inline
        ' string, not a resource-based literal like the cells that follow.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Builds the first of the 24 data cells in the "00" row. Its markup comes from the page's
    ''' string resource through CreateResourceBasedLiteralControl, so the cell text is not visible
    ''' in this code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Each resource-based cell is still a bare "td" with no attributes. Any styling or IDs
        ' must be inside the resource text it receives.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        ' The parser accessor is used the same way as for the literal cells. Resource-backed and
        ' inline children are attached identically.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' In the library's signature the two numbers are an offset and a size into the page's
        ' string resource, and True marks the text as ASCII-only. The span chains onward: 120275 +
        ' 627 = 120902, which is exactly the offset used by control14.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(120275, 627, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Second resource cell of the "00" row. Its span is 635 long, so 120902 + 635 = 121537, the
    ''' offset in control15. From here on every span in this row is 635, only the first being 627.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The offset 120902 must equal the previous offset plus the previous size. Changing either
        ' number in control13 without shifting this one would read overlapping or skipped text.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(120902, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Third resource cell. Its offset is 121537 and 121537 + 635 = 122172, control16's offset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The True flag is passed identically in every resource call in this class.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(121537, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fourth resource cell: 122172 + 635 = 122807, carried into control17.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(122172, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fifth resource cell: 122807 + 635 = 123442, the start used by control18.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(122807, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Sixth resource cell: 123442 + 635 = 124077, the start used by control19.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(123442, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Seventh resource cell: 124077 + 635 = 124712, carried into control20.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(124077, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Eighth resource cell: 124712 + 635 = 125347, the next cell's offset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control20() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(124712, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Ninth resource cell: 125347 + 635 = 125982, used by control22.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(125347, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Tenth resource cell: 125982 + 635 = 126617, used by control23.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(125982, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Eleventh resource cell: 126617 + 635 = 127252, the offset in control24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(126617, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twelfth resource cell: 127252 + 635 = 127887. This is the midpoint of the 24 data cells in
    ''' this row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control24() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(127252, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Thirteenth resource cell: 127887 + 635 = 128522, carried into control26.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(127887, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fourteenth resource cell: 128522 + 635 = 129157, used by control27.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(128522, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fifteenth resource cell: 129157 + 635 = 129792, used by control28.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(129157, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Sixteenth resource cell: 129792 + 635 = 130427, the start used by control29.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(129792, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Seventeenth resource cell: 130427 + 635 = 131062, carried into control30.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(130427, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Eighteenth resource cell: 131062 + 635 = 131697, used by control31.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(131062, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Nineteenth resource cell: 131697 + 635 = 132332, used by control32.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(131697, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twentieth resource cell: 132332 + 635 = 132967, the offset in control33.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(132332, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twenty-first resource cell: 132967 + 635 = 133602, used by control34.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(132967, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twenty-second resource cell: 133602 + 635 = 134237, used by control35.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(133602, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twenty-third resource cell: 134237 + 635 = 134872, used by control36.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(134237, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Last cell of the "00" row. Its span ends at 134872 + 635 = 135507, which is where control40
    ''' in the "15" row begins. The chain therefore runs unbroken from the first row's data into the
    ''' second's. Overall, 134872 − 120902 = 13970 = 22 × 635, which confirms the evenly sized spans
    ''' between control14 and control36.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control36() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(134872, 635, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fills the given cell collection of the "00" row with 26 cells in a fixed order. The order is
    ''' the label (11), "00" (12), then the 24 resource cells 13 to 36. It receives the collection
    ''' rather than the row, so it only appends and never creates the row itself. Calling it twice
    ''' on the same collection would duplicate every column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The spanning "Blood Pressure" cell is added first so it takes the leftmost column for
        ' all four rows it covers. Moving it later would shift its span into a data column.
        Dim cell11 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell11 = Me.__BuildControl__control11
        __ctrl.Add(cell11)
        
        ' The "00" label goes second, directly after the spanning cell. This mirrors the "15" row,
        ' where the label cell control39 takes the first free column.
        Dim cell12 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell12 = Me.__BuildControl__control12
        __ctrl.Add(cell12)
        
        ' From here the 24 resource cells are added in increasing offset order. Left-to-right
        ' column order therefore follows the resource text order.
        Dim cell13 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell13 = Me.__BuildControl__control13
        __ctrl.Add(cell13)
        
        ' Each cell is built by its own builder right before Add. Every call produces a new
        ' HtmlTableCell, so no cell instance is shared between positions.
        Dim cell14 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell14 = Me.__BuildControl__control14
        __ctrl.Add(cell14)
        
        Dim cell15 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell15 = Me.__BuildControl__control15
        __ctrl.Add(cell15)
        
        Dim cell16 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell16 = Me.__BuildControl__control16
        __ctrl.Add(cell16)
        
        Dim cell17 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell17 = Me.__BuildControl__control17
        __ctrl.Add(cell17)
        
        Dim cell18 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell18 = Me.__BuildControl__control18
        __ctrl.Add(cell18)
        
        Dim cell19 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell19 = Me.__BuildControl__control19
        __ctrl.Add(cell19)
        
        Dim cell20 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell20 = Me.__BuildControl__control20
        __ctrl.Add(cell20)
        
        Dim cell21 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell21 = Me.__BuildControl__control21
        __ctrl.Add(cell21)
        
        Dim cell22 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell22 = Me.__BuildControl__control22
        __ctrl.Add(cell22)
        
        ' Cells 23 and later fill the right half of the row. Their relative order must match
        ' control40 onward in the "15" row for the columns to line up.
        Dim cell23 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell23 = Me.__BuildControl__control23
        __ctrl.Add(cell23)
        
        Dim cell24 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell24 = Me.__BuildControl__control24
        __ctrl.Add(cell24)
        
        Dim cell25 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell25 = Me.__BuildControl__control25
        __ctrl.Add(cell25)
        
        Dim cell26 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell26 = Me.__BuildControl__control26
        __ctrl.Add(cell26)
        
        Dim cell27 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell27 = Me.__BuildControl__control27
        __ctrl.Add(cell27)
        
        Dim cell28 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell28 = Me.__BuildControl__control28
        __ctrl.Add(cell28)
        
        Dim cell29 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell29 = Me.__BuildControl__control29
        __ctrl.Add(cell29)
        
        Dim cell30 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell30 = Me.__BuildControl__control30
        __ctrl.Add(cell30)
        
        Dim cell31 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell31 = Me.__BuildControl__control31
        __ctrl.Add(cell31)
        
        Dim cell32 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell32 = Me.__BuildControl__control32
        __ctrl.Add(cell32)
        
        Dim cell33 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell33 = Me.__BuildControl__control33
        __ctrl.Add(cell33)
        
        Dim cell34 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell34 = Me.__BuildControl__control34
        __ctrl.Add(cell34)
        
        Dim cell35 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell35 = Me.__BuildControl__control35
        __ctrl.Add(cell35)
        
        ' The final Add brings the count to 26. The other three rows covered by the RowSpan of 4
        ' need 25 cells each to stay rectangular.
        Dim cell36 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        cell36 = Me.__BuildControl__control36
        __ctrl.Add(cell36)
        
    End Sub
    
    ''' <summary>
    ''' Builds the "00" table row. It creates the row, gives it a 28px height, and has control10
    ''' fill its cells. The finished row is returned for the caller to insert into the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' The row height is set through an inline style string, which would overwrite any other
        ' style value set on the row's attributes.
        __ctrl.Attributes("style") = "height: 28px"
        
        ' The row's own Cells collection is passed, so control10 adds straight into this row. The
        ' cells must be added before the row is returned, because this method does nothing else
        ' with it.
        Me.__BuildControl__control10(__ctrl.Cells)
        
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Builds the "15" row-label cell. It is a plain inline literal like the "00" cell, and it is
    ''' the first of 25 cells (39, then 40 to 63) for a row that sits under the spanning label cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control39() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The text "15" is padded with the same CR/LF and indentation pattern as the "00" cell, so
        ' both labels render identically apart from their text.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' First resource cell of the "15" row. It starts at 135507, continuing from control36, but its
    ''' spans are 644 long rather than 635: 135507 + 644 = 136151.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control40() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The size 644 differs from the 635 used in the "00" row, so the two rows' resource spans
        ' cannot be swapped or reused between rows.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(135507, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Second "15" resource cell: 136151 + 644 = 136795, control42's offset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control41() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(136151, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Third "15" resource cell: 136795 + 644 = 137439, carried into control43.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control42() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(136795, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fourth "15" resource cell: 137439 + 644 = 138083, used by control44.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control43() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(137439, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fifth "15" resource cell: 138083 + 644 = 138727, used by control45.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control44() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(138083, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Sixth "15" resource cell: 138727 + 644 = 139371, the offset in control46.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control45() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(138727, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Seventh "15" resource cell: 139371 + 644 = 140015, carried into control47.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control46() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(139371, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Eighth "15" resource cell: 140015 + 644 = 140659, used by control48.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control47() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(140015, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Ninth "15" resource cell: 140659 + 644 = 141303, used by control49.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control48() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(140659, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Tenth "15" resource cell: 141303 + 644 = 141947, the offset in control50.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control49() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(141303, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Eleventh "15" resource cell: 141947 + 644 = 142591, used by control51.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control50() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(141947, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twelfth "15" resource cell: 142591 + 644 = 143235. This is the midpoint of the row's 24 data
    ''' cells.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control51() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(142591, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Thirteenth "15" resource cell: 143235 + 644 = 143879, carried into control53.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control52() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(143235, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fourteenth "15" resource cell: 143879 + 644 = 144523, used by control54.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control53() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(143879, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Fifteenth "15" resource cell: 144523 + 644 = 145167, used by control55.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control54() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(144523, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Sixteenth "15" resource cell: 145167 + 644 = 145811, the offset in control56.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(145167, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Seventeenth "15" resource cell: 145811 + 644 = 146455, used by control57.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(145811, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Eighteenth "15" resource cell: 146455 + 644 = 147099, carried into control58.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(146455, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Nineteenth "15" resource cell: 147099 + 644 = 147743, used by control59.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(147099, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twentieth "15" resource cell: 147743 + 644 = 148387, used by control60.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(147743, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twenty-first "15" resource cell: 148387 + 644 = 149031, the offset in control61.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(148387, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twenty-second "15" resource cell: 149031 + 644 = 149675, used by control62.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(149031, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Twenty-third "15" resource cell: 149675 + 644 = 150319, the offset of the final cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(149675, 644, True))
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Last resource cell shown. Its span runs from 150319 to 150319 + 644 = 150963. From control40
    ''' to here there are 23 equal steps (150319 − 135507 = 14812 = 23 × 644), which gives 24 data
    ''' cells, matching the 24 in the "00" row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        ' The same offset-size-flag form is used here as in every other resource cell. Keeping
        ' this argument pattern identical is what keeps the chain consistent.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(150319, 644, True))
        Return __ctrl
        
    End Function
    
End Class
End Namespace
