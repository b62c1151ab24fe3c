Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    ''' <summary>
    ''' The two digits after the row number go up by one per builder, 14 through 23 here with a PM
    ''' tag. They then restart at 00 with an AM tag and run to 05.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_14PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Me. names the page field txtItemSlno_3_14PM as the target. That field refers to this
        ' same instance until another call to this builder replaces it with a fresh control.
        Me.txtItemSlno_3_14PM = ctrl

        ' CType to IAttributeAccessor is required because SetAttribute is an explicit interface
        ' member of HtmlControl. The value written matches the type the HtmlInputHidden
        ' constructor already uses.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_14PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' The DebuggerNonUserCode attribute makes a debugger step over this method when only user code
    ''' is shown, so breakpoints inside it may be skipped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_15PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_15PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Renaming this ID changes the posted field name and the FindControl key together, so
        ' lookups by the string txtItemSlno_3_15PM would no longer find the control.
        ctrl.ID = "txtItemSlno_3_15PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' No Value is assigned, so this slot starts empty on a first request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_16PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_16PM = ctrl

        ' On postback, HtmlInputHidden loads the browser's value for this field into Value. The
        ' page field assigned above then exposes that value to page code.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_16PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Each call creates a new HtmlInputHidden, so calling this builder twice would leave
    ''' txtItemSlno_3_17PM pointing only at the second instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_17PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_17PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_17PM"
        ' The class attribute goes into the Attributes collection and is rendered as written;
        ' clsMedication is the only token here.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' The ID and the two attributes are independent of each other, so changing their order here
    ''' does not change the rendered input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_18PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_18PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_18PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        ' The control comes back configured but without a parent; adding it to the page is left to
        ' the caller.
        Return ctrl
    End Function

    ''' <summary>
    ''' This builder writes only the field txtItemSlno_3_19PM; no other field is touched.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_19PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_19PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' A second control with the ID txtItemSlno_3_19PM in the same naming container would make
        ' ASP.NET reject the page. Any copy of this builder therefore needs its own suffix.
        ctrl.ID = "txtItemSlno_3_19PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 20 of row 3; its only difference from the neighbouring builders is the suffix in
    ''' the field name and the ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_20PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_20PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_20PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' With a PM tag the digits run 14 to 23 in row 3. Builder 21 is eighth in that run: 21 − 14 +
    ''' 1 = 8.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_21PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_21PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The string ID must match the suffix of the field assigned above for string lookups and
        ' the field to refer to the same slot.
        ctrl.ID = "txtItemSlno_3_21PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 22 of row 3 with the same hidden type and clsMedication class as its neighbours.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_22PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_22PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_22PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 23, the last PM suffix for row 3; the next builder wraps the digits back to 00
    ''' with an AM tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_23PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_23PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_23PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' At this builder the digits wrap from 23 to 00 and the tag changes from PM to AM.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_00AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_00AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_00AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 01 with an AM tag for row 3, the second step after the wrap from 23.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_01AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_01AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_01AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 02 with an AM tag for row 3; like every slot builder here it takes no arguments
    ''' and sets no value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_02AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_02AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_02AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 03 with an AM tag for row 3; its form field name comes from the ID set below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_03AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_03AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_03AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 04 with an AM tag for row 3, one before the last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_04AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_04AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_04AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 05 with an AM tag, the last for row 3; row 3 has 16 builders here: 10 with a PM
    ''' tag (14–23) and 6 with an AM tag (00–05).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_3_05AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_3_05AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_3_05AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the visible text input for row 4. Unlike the hour slots, its class holds three
    ''' space-separated tokens (Mandatory, clsDictList, jumpFocusToNext), and a class selector can
    ''' match each one separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemDesc_4() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtItemDesc_4 = ctrl

        ' The type value text is the same one HtmlInputText uses by default, so the control
        ' renders as a plain text box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtItemDesc_4"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory clsDictList jumpFocusToNext")
        ' The inline style sets the input's width to 79% of its containing block.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 79%")

        Return ctrl
    End Function

    ''' <summary>
    ''' Its class carries clsDictList, which txtItemDesc_4 also has, and clsMedication, which every
    ''' hour slot has. A selector on either token therefore includes this hidden field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnItemCode_4() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' The page field hdnItemCode_4 receives this instance, and after a postback its Value
        ' holds what the browser sent for this field.
        Me.hdnItemCode_4 = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemCode_4"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Built the same way as hdnItemCode_4 apart from the field and the ID; the two IDs must differ
    ''' or the posted values would collide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnItemDesc_4() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hdnItemDesc_4 = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemDesc_4"
        ' This is the same two-token class as hdnItemCode_4, so class selectors cannot tell the
        ' two fields apart; only the ID can.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Row 4's slots start here at 06 with an AM tag. This row has 24 builders: 6 with an AM tag
    ''' (06–11), 12 with a PM tag (12–23), then 6 with an AM tag (00–05).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_06AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Assigning the field first means that the page field and the returned value are one
        ' object, and so are later attribute writes on either.
        Me.txtItemSlno_4_06AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_06AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 07 with an AM tag for row 4; its structure matches the first slot builder for
    ''' row 4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_07AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_07AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_07AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 08 with an AM tag for row 4, the third of its 24 slots.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_08AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_08AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID carries the row number 4 ahead of the digits, so row 4's slot 08 and row 5's slot
        ' 08 get distinct posted names.
        ctrl.ID = "txtItemSlno_4_08AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 09 with an AM tag for row 4; a debugger skips it because of the
    ''' DebuggerNonUserCode attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_09AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_09AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_09AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 10 with an AM tag for row 4, fifth in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_10AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_10AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_10AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 11 with an AM tag for row 4, the last before the tag changes to PM.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_11AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_11AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_11AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' From this builder the tag is PM while the digits continue upward from 11 to 12, with no
    ''' reset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_12PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_12PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_12PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 13 with a PM tag for row 4; counted from 06, it is slot 13 − 6 + 1 = 8.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_13PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_13PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_13PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 14 with a PM tag for row 4. Row 3's builders also include slot 14, but the row
    ''' digit in the ID keeps the two apart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_14PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_14PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_14PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 15 with a PM tag for row 4, tenth in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_15PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_15PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_15PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 16 with a PM tag for row 4 with the same three settings as every other slot.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_16PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_16PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_16PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 17 with a PM tag for row 4; its Value stays empty until set or posted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_17PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_17PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_17PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 18 with a PM tag for row 4, the 13th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_18PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_18PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_18PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 19 with a PM tag for row 4; the field and the ID share the suffix _4_19PM.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_19PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_19PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_19PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 20 with a PM tag for row 4, the 15th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_20PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_20PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_20PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 21 with a PM tag for row 4; the method makes no call other than the interface
    ''' casts and the ID assignment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_21PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_21PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_21PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 22 with a PM tag for row 4, the 17th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_22PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_22PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_22PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 23 with a PM tag for row 4, the last PM suffix; the next builder wraps to 00.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_23PM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_23PM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_23PM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' The digits wrap to 00 and the tag returns to AM. This is the 19th of row 4's 24 slots: 6 +
    ''' 12 + 1 = 19.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_00AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_00AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_00AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 01 with an AM tag for row 4, the 20th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_01AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_01AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_01AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 02 with an AM tag for row 4, the 21st of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_02AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_02AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_02AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 03 with an AM tag for row 4, the 22nd of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_03AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_03AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_03AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 04 with an AM tag for row 4, the 23rd of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_04AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_04AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_04AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 05 with an AM tag, the 24th and last slot for row 4; the builders that follow
    ''' move on to row 5's description fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_4_05AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.txtItemSlno_4_05AM = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_4_05AM"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Row 5's text input uses the same type, three-token class and 79% width as row 4's. Only the
    ''' field and the ID carry the row number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemDesc_5() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtItemDesc_5 = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtItemDesc_5"
        ' The Mandatory token sits on the description inputs but on none of the hidden fields, so
        ' a selector on Mandatory matches only these text boxes.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory clsDictList jumpFocusToNext")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 79%")

        Return ctrl
    End Function

    ''' <summary>
    ''' Row 5's hidden code field takes the two tokens clsDictList and clsMedication, as row 4's
    ''' hidden code field does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnItemCode_5() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hdnItemCode_5 = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemCode_5"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")

        Return ctrl
    End Function

    ''' <summary>
    ''' Row 5's hidden description field is the last builder here and differs from hdnItemCode_5
    ''' only in field and ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnItemDesc_5() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hdnItemDesc_5 = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemDesc_5"
        ' As with row 4, the two hidden fields share a class string, so their IDs are what keeps
        ' their posted values apart.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")

        Return ctrl
    End Function

End Class
End Namespace
