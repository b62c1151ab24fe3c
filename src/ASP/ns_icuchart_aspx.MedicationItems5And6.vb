Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    ''' <summary>
    ''' The trailing underscore continues the attribute onto the next line, so DebuggerNonUserCode
    ''' applies to this method. Row 5's slots start here at 06 with an AM tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_06AM() As HtmlInputHidden
        ' The Imports at the top let HtmlInputHidden and IAttributeAccessor be written without
        ' namespaces; the types are the same as the fully qualified ones.
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_06AM = ctrl
        ' CType is needed because SetAttribute is implemented explicitly on HtmlControl and is not
        ' reachable through the HtmlInputHidden type.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_06AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 07 with an AM tag for row 5; the field txtItemSlno_5_07AM ends up holding the
    ''' returned instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_07AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_07AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_07AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 08 with an AM tag for row 5; the posted value arrives under a name derived from
    ''' this ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_08AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_08AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_08AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 09 with an AM tag for row 5, fourth of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_09AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_09AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_09AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 10 with an AM tag for row 5; each call yields a fresh control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_10AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_10AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_10AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 11 with an AM tag for row 5, the last before the PM tag begins.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_11AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_11AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_11AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' The tag switches to PM here while the digits keep counting up from 11 to 12.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_12PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_12PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_12PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 13 with a PM tag for row 5, eighth of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_13PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_13PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_13PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 14 with a PM tag for row 5; the ID must not repeat any other slot's ID in its
    ''' naming container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_14PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_14PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_14PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 15 with a PM tag for row 5, tenth of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_15PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_15PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_15PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 16 with a PM tag for row 5, with the clsMedication class shared by all slots.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_16PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_16PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_16PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 17 with a PM tag for row 5, 12th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_17PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_17PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_17PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 18 with a PM tag for row 5; no value is set here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_18PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_18PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_18PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 19 with a PM tag for row 5, 14th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_19PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_19PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_19PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 20 with a PM tag for row 5; the caller places the returned control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_20PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_20PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_20PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 21 with a PM tag for row 5, 16th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_21PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_21PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_21PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 22 with a PM tag for row 5, 17th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_22PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_22PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_22PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 23 with a PM tag, the last PM slot for row 5, before the digits wrap to 00.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_23PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_23PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_23PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' The digits wrap to 00 with an AM tag; this is slot 19 of 24 for row 5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_00AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_00AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_00AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 01 with an AM tag for row 5, 20th of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_01AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_01AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_01AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 02 with an AM tag for row 5, 21st of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_02AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_02AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_02AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 03 with an AM tag for row 5, 22nd of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_03AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_03AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_03AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 04 with an AM tag for row 5, 23rd of 24.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_04AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_04AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_04AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 05 with an AM tag, the 24th and last slot for row 5, completing the 6 + 12 + 6
    ''' pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_5_05AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_5_05AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_5_05AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Row 6's text input matches rows 4 and 5 in type, class and width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemDesc_6() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtItemDesc_6 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtItemDesc_6"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory clsDictList jumpFocusToNext")
        ' width:79% without a space is the same CSS declaration as width: 79% in the other rows;
        ' only the attribute text differs.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:79%")
        Return ctrl
    End Function

    ''' <summary>
    ''' Row 6's hidden code field takes the two tokens clsDictList and clsMedication, as rows 4 and
    ''' 5 do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnItemCode_6() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnItemCode_6 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemCode_6"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Row 6's hidden description field has the same class as hdnItemCode_6 and is told apart from
    ''' it only by its ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnItemDesc_6() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnItemDesc_6 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemDesc_6"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDictList clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Row 6's slots start here at 06 with an AM tag. The builders for 01 through 05 with an AM tag
    ''' sit elsewhere in this partial class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_06AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' Without the Me. prefix this still assigns the page field, because no local of that name
        ' exists in the method.
        txtItemSlno_6_06AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_06AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 07 with an AM tag for row 6, second in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_07AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_07AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_07AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 08 with an AM tag for row 6; its ID holds the row number 6 to keep it distinct
    ''' from other rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_08AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_08AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_08AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 09 with an AM tag for row 6, fourth in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_09AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_09AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_09AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 10 with an AM tag for row 6; Value stays empty until set or posted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_10AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_10AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_10AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 11 with an AM tag for row 6, the last before the PM tag begins.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_11AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_11AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_11AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' The PM tag starts here while the digits continue up from 11 to 12.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_12PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_12PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_12PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 13 with a PM tag for row 6, eighth in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_13PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_13PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_13PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 14 with a PM tag for row 6; a debugger steps over it because of the attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_14PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_14PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_14PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 15 with a PM tag for row 6, tenth in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_15PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_15PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_15PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 16 with a PM tag for row 6, 11th in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_16PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_16PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_16PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 17 with a PM tag for row 6; it returns the control without adding it anywhere.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_17PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_17PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_17PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 18 with a PM tag for row 6, 13th in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_18PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_18PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_18PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 19 with a PM tag for row 6, 14th in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_19PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_19PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_19PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 20 with a PM tag for row 6, 15th in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_20PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_20PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_20PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 21 with a PM tag for row 6, 16th in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_21PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_21PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_21PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 22 with a PM tag for row 6, 17th in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_22PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_22PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_22PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds slot 23 with a PM tag, the last PM slot for row 6.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_23PM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_23PM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_23PM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    ''' <summary>
    ''' The digits wrap to 00 with an AM tag; this is row 6's 19th slot (6 + 12 + 1), and the next
    ''' one is slot 01 with an AM tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtItemSlno_6_00AM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        txtItemSlno_6_00AM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_00AM"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

End Class
End Namespace
