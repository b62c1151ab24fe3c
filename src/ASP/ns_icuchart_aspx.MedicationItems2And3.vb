Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class ns_icuchart_aspx
        Inherits Global.NS_ICUChart

        ''' <summary>
        ''' Builds the row 1 hidden input at the 22PM position and returns it without attaching it
        ''' anywhere. The debugger attribute marks the method as non-user code, so a debugger in
        ''' Just My Code mode steps over it rather than into it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_22PM() As HtmlInputHidden
            ' A fresh control is made on every call, and nothing is cached. Calling the method
            ' twice yields two distinct inputs, and the field ends up pointing at the second one.
            Dim ctrl As New HtmlInputHidden()
            ' Storing the instance in the page field is what lets page code reach this input
            ' later, for example to read its Value after a postback. Without this line the input
            ' would still render if attached, but the field would stay Nothing.
            txtItemSlno_1_22PM = ctrl
            ' Writes type into the attribute collection. HtmlInputHidden already renders as a
            ' hidden input, so this keeps the attribute in step with the control's kind rather
            ' than changing it.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ' The ID repeats the field name exactly. It names the control in the tree and drives
            ' the rendered id and name, and it is the key that matches posted form data back to
            ' this input, so renaming one without the other breaks that pairing.
            ctrl.ID = "txtItemSlno_1_22PM"
            ' The class is written verbatim into the markup and adds no server behaviour. Any
            ' selector on clsMedication matches this input, every other hour slot input and the
            ' hidden item code and description fields below.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            ' Placement belongs to the caller. Nothing here adds the control to a parent, so it
            ' renders only if the returned value is attached to the tree.
            Return ctrl
        End Function

        ''' <summary>
        ''' Same recipe as the 22PM slot, with only the suffix moved one hour on to 23PM. Field, ID
        ''' and method name all carry the same suffix.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_23PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_23PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_23PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' After 23PM the suffix wraps to 00AM, so the row 1 IDs run 22PM, 23PM, 00AM and then 01AM
        ''' to 05AM. The hour part is a two-digit 24-hour number with AM or PM appended, which is
        ''' why later rows carry forms like 13PM.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_00AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_00AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_00AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Like every hour slot input, it sets no value attribute. It renders empty until page code
        ''' or posted data fills it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_01AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_01AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_01AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Each slot method touches only its own field and its own new control. The methods
        ''' therefore do not depend on one another and can run in any order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_02AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_02AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_02AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Adding a slot by copying this method means changing the method name, the field and the
        ''' ID string together. ASP.NET rejects duplicate IDs within one naming container, and a
        ''' stale field assignment would leave another slot's field pointing at the wrong input.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_03AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_03AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_03AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 04AM slot follows the same steps: create, store in the field, set type, ID and
        ''' clsMedication, then return.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_04AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_04AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_04AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 05AM slot closes the row 1 run. Row 2's slot series below starts again at 06AM.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_1_05AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_1_05AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_1_05AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds row 2's visible description box. Unlike the slot inputs it is an HtmlInputText,
        ''' so the user types into it and its value posts back as text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemDesc_2() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtItemDesc_2 = ctrl
            ' The text type matches what HtmlInputText renders by default, so this only records it
            ' explicitly in the attributes.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtItemDesc_2"
            ' Three space-separated class names share one string: Mandatory, clsDictList and
            ' jumpFocusToNext. None of them is clsMedication, so selectors on clsMedication skip
            ' this box while those on clsDictList include it.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory clsDictList jumpFocusToNext")
            ' The inline width is 79 percent of the containing element. Row 3 writes the same rule
            ' without the space after the colon, and CSS treats the two identically.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 79%")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden companion for row 2 that holds a code value. It carries clsDictList, shared with
        ''' the description box, and clsMedication, shared with the slot inputs, so it matches
        ''' selectors for either group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemCode_2() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnItemCode_2 = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemCode_2"
            ' Class order inside the string is irrelevant to matching. Removing either name would
            ' drop this input from that group's selections.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' This hidden description field is a separate control from txtItemDesc_2, with its own ID.
        ''' The two post back independently, so their values can differ.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemDesc_2() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnItemDesc_2 = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemDesc_2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts row 2's slot series. The 24 methods from here run 06AM to 11AM, 12PM to 23PM and
        ''' then 00AM to 05AM: 18 plus 6 hours, one input each.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_06AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_06AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_06AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_07AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_07AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_07AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_08AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_08AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_08AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 09AM slot for row 2 is the same as row 1's slots apart from the row digit after
        ''' txtItemSlno_.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_09AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_09AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_09AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_10AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_10AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_10AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_11AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_11AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_11AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' From 12PM the suffix switches to PM, while the number keeps counting in 24-hour form.
        ''' The next slots are therefore 13PM and 14PM, not 1PM and 2PM.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_12PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_12PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_12PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_13PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_13PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_13PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_14PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_14PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_14PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_15PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_15PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_15PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 16PM slot follows the same steps. Only the ID and field pair distinguish it from its
        ''' neighbours.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_16PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_16PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_16PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_17PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_17PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_17PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_18PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_18PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_18PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_19PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_19PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_19PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 20PM slot: as with every slot, the returned control and the field refer to the same
        ''' instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_20PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_20PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_20PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_21PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_21PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_21PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_22PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_22PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_22PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_23PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_23PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_23PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The suffix wraps from 23PM back to 00AM here, just as it does in row 1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_00AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_00AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_00AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_01AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_01AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_01AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_02AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_02AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_02AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_03AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_03AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_03AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_04AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_04AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_04AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 05AM slot ends row 2's 24-hour run. The next method switches to row 3's description
        ''' box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_2_05AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_2_05AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_2_05AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Row 3's description box, built the same way as row 2's: a visible text input with the
        ''' Mandatory, clsDictList and jumpFocusToNext classes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemDesc_3() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtItemDesc_3 = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtItemDesc_3"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory clsDictList jumpFocusToNext")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:79%")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden code field for row 3, paired with hdnItemDesc_3 below. Both carry clsDictList and
        ''' clsMedication.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemCode_3() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnItemCode_3 = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemCode_3"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden description field for row 3, independent of the visible txtItemDesc_3 box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemDesc_3() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnItemDesc_3 = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemDesc_3"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' Row 3's slot methods start again at 06AM, with the row digit 3 in both the ID and the
        ''' field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_06AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_06AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_06AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_07AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_07AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_07AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_08AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_08AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_08AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_09AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_09AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_09AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 10AM slot for row 3 follows the same steps as its neighbours.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_10AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_10AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_10AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_11AM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_11AM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_11AM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_12PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_12PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_12PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function

        ''' <summary>
        ''' The 13PM slot for row 3 is the last builder here. Like every slot, it returns an
        ''' unattached, empty hidden input with the clsMedication class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtItemSlno_3_13PM() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            txtItemSlno_3_13PM = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "txtItemSlno_3_13PM"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
            Return ctrl
        End Function
    End Class
End Namespace
