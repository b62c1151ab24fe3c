Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class ns_icuchart_aspx
    Inherits Global.NS_ICUChart

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_6_01AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        txtItemSlno_6_01AM = ctrl
        ' The cast is needed because HtmlControl implements SetAttribute explicitly, so under
        ' Option Strict it cannot be called on the HtmlInputHidden type directly.
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_01AM"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_6_02AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        txtItemSlno_6_02AM = ctrl
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID is the key FindControl uses, and through UniqueID it becomes the form field name
        ' the posted value returns under, so it must stay unique among controls in the same naming
        ' container.
        ctrl.ID = "txtItemSlno_6_02AM"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_6_03AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        txtItemSlno_6_03AM = ctrl
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_03AM"
        ' clsMedication is the class token on every txtItemSlno hour slot, so any selector on it
        ' matches all of them rather than this one slot.
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_6_04AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        txtItemSlno_6_04AM = ctrl
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_04AM"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")
        ' The builder adds the control to no container; the caller decides where it joins the
        ' tree.
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtItemSlno_6_05AM() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        txtItemSlno_6_05AM = ctrl
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtItemSlno_6_05AM"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsMedication")
        ' Nothing here sets Value, so the input renders with no value until page code or a
        ' postback fills it.
        Return ctrl
    End Function

End Class
End Namespace
