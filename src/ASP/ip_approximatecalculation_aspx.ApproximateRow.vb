Option Explicit On

Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    '''<summary>
    '''__DataBind__control40 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        ' The sender is the literal control whose DataBinding event was wired to this handler. The
        ' direct CType throws InvalidCastException if the handler is ever attached to a control of
        ' another type.
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' BindingContainer walks up to the nearest naming container, which is the RepeaterItem for
        ' the current row. The cast fails if this literal is moved into a container that is not a
        ' RepeaterItem.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.ItemIndex + 1, _
         Global.System.Globalization.CultureInfo.CurrentCulture))
        ' ItemIndex is zero-based, so adding 1 gives a one-based row number: the third row has
        ' ItemIndex 2 and renders "3". The same number fills slots 0, 1 and 2 because each slot is
        ' a separate gap between the literal's static fragments.
        lc.SetDataBoundString(1, Global.System.Convert.ToString(Container.ItemIndex + 1, _
         Global.System.Globalization.CultureInfo.CurrentCulture))
        ' This is the third copy of the row number. If one copy is changed to a different
        ' expression and the others are not, they stop agreeing within the same row.
        lc.SetDataBoundString(2, Global.System.Convert.ToString(Container.ItemIndex + 1, _
         Global.System.Globalization.CultureInfo.CurrentCulture))
        ' pt_no is looked up by name on the Object-typed DataItem through late binding, so a
        ' renamed or absent column only fails when a row binds, not at compile time.
        ' Convert.ToString turns Nothing or DBNull into an empty string rather than throwing.
        lc.SetDataBoundString(3, Global.System.Convert.ToString(Container.DataItem("pt_no"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control41() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Each call builds a new control, so every RepeaterItem gets its own hidden input instead
        ' of sharing one instance across rows.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' HtmlInputHidden renders an input element whose Value is submitted with the form. This
        ' lets the row's value travel back to the server on postback.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' TemplateControl links the new control to this page, so paths and template lookups inside
        ' it resolve against the page.
        __ctrl.TemplateControl = Me
        ' Writes type="hidden" straight into the control's attribute collection through
        ' IAttributeAccessor, so the rendered tag carries it exactly as set here.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The same ID repeats in every row. The RepeaterItem acts as a naming container, so each
        ' rendered id and name is prefixed per row, and code reaches this input through the row's
        ' FindControl("hdPatientNo").
        __ctrl.ID = "hdPatientNo"
        ' No value is assigned at build time. Value is filled only when DataBinding fires for this
        ' row, so until DataBind runs it holds nothing beyond what posted data restores.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control41

        ' The control is not added to any parent here. It joins the row's control tree only when
        ' the caller adds it.
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control41 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control41(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' The sender is the hidden input created in __BuildControl__control41, the only code shown
        ' that subscribes this handler.
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' DataItem on the RepeaterItem holds the current row only while binding is in progress.
        ' Outside DataBind it is Nothing, and the late-bound lookup below would then throw a
        ' NullReferenceException.
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Reads the same pt_no column that __DataBind__control40 prints into the row, so the
        ' posted value and the visible one come from one field of the same row.
        target.Value = Global.System.Convert.ToString(Container.DataItem("pt_no"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control42() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidPtctype follows the same build pattern as hdPatientNo. Only the ID and the
        ' DataBinding handler differ, so a new hidden field needs both parts changed together.
        __ctrl.ID = "hidPtctype"
        ' The handler name must match the method below. A handler left pointing at another method
        ' would fill this input from the wrong column.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control42

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control42 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control42(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Ptc_Type goes into the hidden input only. None of the literals in this class print it,
        ' so it is posted with the form but not displayed in the row.
        target.Value = Global.System.Convert.ToString(Container.DataItem("Ptc_Type"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control43() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidPkcStatus is the per-row hidden input for the Pkc_Status column. Like the other
        ' hidden fields, it is unique only within its RepeaterItem.
        __ctrl.ID = "hidPkcStatus"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control43

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control43 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control43(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Pkc_Status is carried only in this hidden input and is not shown as cell text. A missing
        ' column surfaces as a late-bound lookup failure while the row binds.
        target.Value = Global.System.Convert.ToString(Container.DataItem("Pkc_Status"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The constructor arguments set three static strings and two data-bound strings. They
        ' render interleaved as static 0, data 0, static 1, data 1, static 2, so the slot indexes
        ' used in __DataBind__control44 must stay below 2.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        ' Static 0 closes the preceding cell and opens the name cell, which is limited to 5% width
        ' and 250px maximum. Everything bound into slot 0 therefore lands at the start of this
        ' cell.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""text-overflow: ellipsis; max-width: 250px; width: 5%;"" class=""highlightTR"">" & vbCrLf & "                                    ")
        ' Static 1 places a period between the two bound values. With SAC_ALIAS "A" and PTC_PTNAME
        ' "B", the cell holds "A." followed by a line break and "B", which HTML whitespace
        ' collapsing shows as "A. B".
        __ctrl.SetStaticString(1, "." & vbCrLf & "                                    ")
        ' Static 2 ends with whitespace only and leaves the cell open, so the hidden input built
        ' next renders inside the same cell.
        __ctrl.SetStaticString(2, vbCrLf & "                                    ")
        ' Hooks the handler that fills the two data slots. Without it the literal renders only its
        ' static fragments, and the alias and name gaps stay empty.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control44

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control44 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control44(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        ' Same sender cast as the other literal handlers. It fails with InvalidCastException if
        ' the handler is attached to a control that is not a DataBoundLiteralControl.
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' The RepeaterItem supplies the current row through DataItem, so this handler runs
        ' correctly only during the Repeater's DataBind.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("SAC_ALIAS"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 follows the period fragment, so the patient name prints after the alias. Slot 0
        ' above holds SAC_ALIAS, and an empty alias leaves the name with a leading period.
        lc.SetDataBoundString(1, Global.System.Convert.ToString(Container.DataItem("PTC_PTNAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control45() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hdName holds the same PTC_PTNAME value that the preceding literal displays. The name is
        ' therefore both visible in the cell and posted with the form.
        __ctrl.ID = "hdName"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control45

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control45 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control45(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Reads PTC_PTNAME again, independently of __DataBind__control44, so both copies reflect
        ' the same row and column at bind time.
        target.Value = Global.System.Convert.ToString(Container.DataItem("PTC_PTNAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control46() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Three static and two data-bound strings make up two adjacent table cells, one for
        ' Ipd_Date and one for Ptc_Mobile.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        ' Static 0 closes the name cell and opens an 8% cell, so data slot 0, Ipd_Date, becomes
        ' that cell's content.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 8%;"">" & vbCrLf & "                                    ")
        ' Static 1 closes the date cell and opens another 8% cell. Data slot 1, Ptc_Mobile,
        ' therefore sits in its own column directly after the date.
        __ctrl.SetStaticString(1, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 8%;"">" & vbCrLf & "                                    ")
        ' Static 2 leaves the mobile cell open, so the hidPtcMobile input built next renders
        ' inside it.
        __ctrl.SetStaticString(2, vbCrLf & "                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control46

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control46 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control46(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("Ipd_Date"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 0 above formats Ipd_Date with the current culture. If the column holds a DateTime,
        ' the text follows that culture's date and time pattern, so it varies with the request
        ' culture. Slot 1 prints Ptc_Mobile as plain text.
        lc.SetDataBoundString(1, Global.System.Convert.ToString(Container.DataItem("Ptc_Mobile"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control47() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidPtcMobile posts the same Ptc_Mobile value that slot 1 of the preceding literal shows
        ' in the cell.
        __ctrl.ID = "hidPtcMobile"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control47

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control47 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control47(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Binds Ptc_Mobile from the current row. A DBNull mobile number becomes an empty string,
        ' so the posted field is blank rather than missing.
        target.Value = Global.System.Convert.ToString(Container.DataItem("Ptc_Mobile"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hdnEmail is the only field in the row that carries Ptc_Email. It is posted with the form
        ' but not displayed.
        __ctrl.ID = "hdnEmail"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control48

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control48 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control48(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Ptc_Email is read only here. Renaming the column in the data source silently breaks this
        ' binding until a row binds and the late-bound lookup fails.
        target.Value = Global.System.Convert.ToString(Container.DataItem("Ptc_Email"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control49() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The arguments set two static strings around one data-bound string, rendering static 0,
        ' data 0, static 1. Only slot 0 is valid in the matching handler.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Closes the mobile cell and opens a 9% cell for Ipc_BystanderPhone. This cell is wider
        ' than the 8% cells around it.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 9%;"">" & vbCrLf & "                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                    ")
        ' The handler fills the single data slot. Without it the cell renders empty between its
        ' two static fragments.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control49

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control49 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control49(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' The cast requires the literal to sit inside a RepeaterItem, because DataItem comes from
        ' the row being bound.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("Ipc_BystanderPhone"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control50() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Hidbystandermob pairs with the visible bystander phone cell and carries the same column
        ' in the form post.
        __ctrl.ID = "Hidbystandermob"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control50

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control50 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control50(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Ipc_BystanderPhone is read separately here and in __DataBind__control49, so both show
        ' the value from the same row at bind time.
        target.Value = Global.System.Convert.ToString(Container.DataItem("Ipc_BystanderPhone"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control51() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' One data slot between two static fragments forms the Nurstation cell.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static 0 closes the bystander cell and opens an 8% cell whose content is data slot 0,
        ' Nurstation.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 8%;"">" & vbCrLf & "                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control51

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control51 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control51(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' Slot 0 receives Nurstation as text, and a null value renders as an empty cell.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("Nurstation"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidNurstation posts the Nurstation value alongside the displayed cell text.
        __ctrl.ID = "hidNurstation"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control52

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control52 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control52(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Binds Nurstation from the current row. The value matches the literal's slot 0 because
        ' both read the same field.
        target.Value = Global.System.Convert.ToString(Container.DataItem("Nurstation"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Same two-static, one-data layout as the preceding cells, here used for DOC_NAME.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Closes the Nurstation cell and opens a 5% cell, so the doctor name rendered next is the
        ' cell's content.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 5%;"">" & vbCrLf & "                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control53

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control53 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control53(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' DOC_NAME fills the only data slot. Using any index other than 0 is outside the size set
        ' in __BuildControl__control53.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("DOC_NAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control54() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidDoctor repeats DOC_NAME as a posted value, scoped per row by the RepeaterItem naming
        ' container.
        __ctrl.ID = "hidDoctor"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control54

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control54 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control54(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Reads DOC_NAME from the row being bound, the same field the literal above displays.
        target.Value = Global.System.Convert.ToString(Container.DataItem("DOC_NAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control55() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Three static and two data-bound strings make one cell, where the same value fills both
        ' the tooltip and the body.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        ' Static 0 ends inside an open title attribute, so data slot 0 is written between its
        ' quotes. The value is inserted exactly as Convert.ToString returns it, with no encoding
        ' applied here.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" title="" ")
        ' Static 1 closes the title attribute and finishes the tag with a 100px maximum width,
        ' hidden overflow and an ellipsis. Long text is cut visually while the full value stays
        ' readable in the tooltip.
        __ctrl.SetStaticString(1, """ style=""max-width: 100px;" & vbCrLf & "                                    width: 5%; text-overflow: ellipsis; overflow: hidden;"">" & vbCrLf & "                                    ")
        __ctrl.SetStaticString(2, vbCrLf & "                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control55

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control55 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control55(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("CUC_NAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 repeats CUC_NAME as the cell's visible text. Slot 0 above uses the same column
        ' for the title attribute, so both copies must change together.
        lc.SetDataBoundString(1, Global.System.Convert.ToString(Container.DataItem("CUC_NAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control56() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hdCustName posts CUC_NAME, the same value shown and used as the tooltip in the preceding
        ' cell.
        __ctrl.ID = "hdCustName"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control56

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control56 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control56(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Binds CUC_NAME from the current row, independently of the literal's two copies of it.
        target.Value = Global.System.Convert.ToString(Container.DataItem("CUC_NAME"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Two static strings surround a single data slot that holds IP_NO.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static 0 adds a blank line, closes the customer cell and opens a 5% cell. Unlike its
        ' neighbours, this cell has no highlightTR class.
        __ctrl.SetStaticString(0, vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 5%;"">" & vbCrLf & "                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control57

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control57 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control57(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' IP_NO fills the only data slot, so the cell shows the row's IP_NO value as text.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("IP_NO"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control58() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidIpno posts IP_NO with the form so the row's number is available on postback.
        __ctrl.ID = "hidIpno"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control58

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control58 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control58(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Reads IP_NO from the current row, the same column the preceding literal displays.
        target.Value = Global.System.Convert.ToString(Container.DataItem("IP_NO"), _
         Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control59() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Two static strings surround one data slot, which holds the BDC_NO value.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Closes the IP_NO cell and opens a highlighted 5% cell for BDC_NO.
        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 5%;"">" & vbCrLf & "                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control59

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control59 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control59(ByVal sender As Object, ByVal e As System.EventArgs)

        'Get the Control that raised the event
        Dim lc As Global.System.Web.UI.DataBoundLiteralControl
        lc = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        ' Slot 0 receives BDC_NO. Static 1 ends inside the cell, so the cell is closed by whatever
        ' renders after this literal.
        Container = CType(lc.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        'Output the data to the page
        lc.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("BDC_NO"), _
         Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

End Class
End Namespace
