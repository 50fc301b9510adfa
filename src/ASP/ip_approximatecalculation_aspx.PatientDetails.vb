' Builds the controls of a Repeater that lists patient rows, plus the start of a second,
' differently styled row template. Each builder function creates one control, loads it with fixed
' HTML fragments and attaches a DataBinding handler; that handler later copies a named column of
' the current RepeaterItem's DataItem into the control. The item-template builder adds these
' controls in a fixed order, so fixed fragments and bound values join into one table row: row
' number, patient number, name, date, mobile, bystander phone, bed, customer name, an insured
' checkbox and a select checkbox. Each visible value is paired with a hidden input holding the
' same column. The repeater builder wires the header, item and footer templates, and the footer
' closes the table.
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Creates the literal that opens each item row and its first two cells. A
    ''' DataBoundLiteralControl renders static string 0, bound string 0, static 1, bound 1, then
    ''' static 2. So the row number lands in the first cell and the patient number lands after the
    ''' image in the second cell. DebuggerNonUserCode makes the debugger step over this builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Three static slots and two bound slots. Every index passed to SetStaticString and
        ' SetDataBoundString below must stay under these counts, and adding a value means raising
        ' both the count and the fragments around it.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        ' Links the control to this page as the template that created it, so it resolves against
        ' the page during rendering.
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                            <tr id=""dvChildFooter"">" & vbCrLf & "                                <td width=""5%"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""10%"">" & vbCrLf & "                                    <img src='../img/nophoto.png' style='width: 20px;' id='imgPatient' class='PLink' />" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(2, vbCrLf & "                                    ")

        ' The handler runs each time the enclosing RepeaterItem is data-bound, which happens once
        ' per row on every DataBind of the repeater.
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control21)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills both bound slots of the row-opening literal. It assumes the control sits directly in a
    ''' RepeaterItem: BindingContainer must be that item for the cast and the DataItem lookups to
    ''' work.
    ''' </summary>
    Public Sub __DataBind__control21(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' ItemIndex counts from zero, so adding 1 gives a 1-based display number. The first row
        ' shows "1" and the fifth shows "5". An integer needs no HTML encoding.
        __ctrl.SetDataBoundString(0, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))

        ' Convert.ToString turns DBNull or Nothing into an empty string, so a missing patient
        ' number yields an empty cell rather than an error. HtmlEncode keeps characters such as
        ' "<" in the data from changing the row markup.
        __ctrl.SetDataBoundString(1, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("pt_no"), System.Globalization.CultureInfo.CurrentCulture)))

    End Sub

    ''' <summary>
    ''' Hidden input carrying the patient number for the row. Each RepeaterItem is a naming
    ''' container, so the repeated ID "hdPatientNo" gets a distinct client ID per row, and server
    ''' code can reach it through the item's FindControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdPatientNo"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control22)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies pt_no into the hidden field so forms and scripts can read the raw value without
    ''' parsing the cell text.
    ''' </summary>
    Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Stores the column text as Value without calling HtmlEncode. An empty string results when
        ' pt_no is DBNull.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("pt_no"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Hidden input for the IP number, placed in the same cell as hdPatientNo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdIpNumber"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control23)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control23(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' IP_NO appears only here; no visible cell shows it, so this hidden value is its only
        ' carrier in the row.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("IP_NO"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Literal that closes the patient-number cell and opens the name cell, which has a 250px
    ''' maximum width with ellipsis styling. One static/bound/static sequence places the encoded
    ''' name in that cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control24() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""20%"" style=""text-overflow: ellipsis; max-width: 250px;"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control24)

        Return __ctrl
    End Function

    Public Sub __DataBind__control24(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' The name is HTML-encoded for display; hdName receives the same column unencoded.
        __ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("PTC_PTNAME"), System.Globalization.CultureInfo.CurrentCulture)))

    End Sub

    ''' <summary>
    ''' Hidden input holding the patient name, rendered in the name cell after the visible text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdName"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control25)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control25(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = System.Convert.ToString(Container.DataItem("PTC_PTNAME"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' One literal covers two cells: static 0 opens the date cell, bound 0 fills it, static 1
    ''' closes it and opens the mobile cell, bound 1 fills that, and static 2 leaves whitespace
    ''' before hdMobile.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""10%"" style=""text-overflow: ellipsis;"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""10%"" style=""text-overflow: ellipsis;"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(2, vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control26)

        Return __ctrl
    End Function

    Public Sub __DataBind__control26(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Converting with CurrentCulture means a DateTime value in Ipd_Date is formatted with the
        ' request thread's culture. The same date therefore appears in different day/month orders
        ' under different cultures.
        __ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("Ipd_Date"), System.Globalization.CultureInfo.CurrentCulture)))

        __ctrl.SetDataBoundString(1, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("PTC_Mobile"), System.Globalization.CultureInfo.CurrentCulture)))

    End Sub

    ''' <summary>
    ''' Hidden input holding the mobile number, inside the mobile cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdMobile"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control27)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = System.Convert.ToString(Container.DataItem("PTC_Mobile"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Closes the mobile cell and opens the bystander-phone cell, filled with the encoded
    ''' Ipc_BystanderPhone column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""10%"" style=""text-overflow: ellipsis;"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control28)

        Return __ctrl
    End Function

    Public Sub __DataBind__control28(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("Ipc_BystanderPhone"), System.Globalization.CultureInfo.CurrentCulture)))

    End Sub

    ''' <summary>
    ''' Hidden input for the bystander phone; its ID "HDbystand" is what lookups must use.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "HDbystand"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control29)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control29(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = System.Convert.ToString(Container.DataItem("Ipc_BystanderPhone"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Closes the bystander cell and opens the bed cell, filled with the encoded BDC_NO column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""10%"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control30)

        Return __ctrl
    End Function

    Public Sub __DataBind__control30(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("BDC_NO"), System.Globalization.CultureInfo.CurrentCulture)))

    End Sub

    ''' <summary>
    ''' Hidden input holding the bed value from BDC_NO.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdbed"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control31)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = System.Convert.ToString(Container.DataItem("BDC_NO"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Closes the bed cell and opens the customer cell, filled with the encoded CUC_NAME column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""10%"">" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control32)

        Return __ctrl
    End Function

    Public Sub __DataBind__control32(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Container.DataItem("CUC_NAME"), System.Globalization.CultureInfo.CurrentCulture)))

    End Sub

    ''' <summary>
    ''' Hidden input holding the customer name, the last control before the insured cell opens.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdCustName"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control33)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control33(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = System.Convert.ToString(Container.DataItem("CUC_NAME"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Read-only insured checkbox. A disabled input is not submitted with an HTML form, so the
    ''' insured value reaches a postback only through hdInsurance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkInsured"
        __ctrl.Disabled = True

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control34)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control34(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' The box is checked only when the Insured text equals "Y". "N", an empty string or DBNull
        ' (converted to "") all leave it unchecked. IIf evaluates both branches, which is harmless
        ' here because both are constants.
        __ctrl.Checked = CBool(IIf(System.Convert.ToString(Container.DataItem("Insured"), System.Globalization.CultureInfo.CurrentCulture) = "Y", True, False))

    End Sub

    ''' <summary>
    ''' Hidden input holding the raw Insured column next to the disabled checkbox.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdInsurance"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control35)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control35(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = System.Convert.ToString(Container.DataItem("Insured"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Row selection checkbox. It has no DataBinding handler, so its state comes only from the user
    ''' and postback. The class "chk" gives scripts and styles a shared selector across rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control36() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkSelect"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "chk")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one RepeaterItem with the row's controls; the Repeater calls it through the
    ''' ItemTemplate once per data item. The add order is the render order, so each literal's
    ''' closing and opening tags must match the controls placed between them. Moving or removing one
    ''' control breaks the cell structure of the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor

        ' The item container is fed through IParserAccessor, so children are added as parsed
        ' content in sequence.
        __parser = __ctrl

        ' Row-opening literal: tr, the number cell and the start of the patient cell.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control21
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control22
        __parser.AddParsedSubObject(__ctrl2)

        ' Whitespace separating the two hidden inputs in the patient cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control23
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control24
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control25
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control26
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control27
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control28
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control29
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control30
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control31
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control32
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control33
        __parser.AddParsedSubObject(__ctrl13)

        ' Closes the customer cell and opens the centred insured cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""5%"" style=""text-align: center;"">" & vbCrLf & "                                    "))

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControl__control34
        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control35
        __parser.AddParsedSubObject(__ctrl15)

        ' Closes the insured cell and opens the left-aligned select cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td width=""5%"" style=""text-align: left;"">" & vbCrLf & "                                    "))

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControl__control36
        __parser.AddParsedSubObject(__ctrl16)

        ' Closes the select cell and the row. After this the next item, or the footer, continues
        ' the table.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        "))

    End Sub

    ''' <summary>
    ''' Footer template content: a single literal that closes the table opened earlier in the
    ''' repeater output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control37(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </table>" & vbCrLf & "                        "))

    End Sub

    ''' <summary>
    ''' Creates the patient-details repeater and registers it as the page's rptPatientDetails field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlrptPatientDetails() As System.Web.UI.WebControls.Repeater
        Dim __ctrl As System.Web.UI.WebControls.Repeater

        __ctrl = New System.Web.UI.WebControls.Repeater
        ' The field is assigned before the templates are set, so page code sees the same instance
        ' that is being configured. The templates produce rows only when the repeater is
        ' data-bound.
        Me.rptPatientDetails = __ctrl

        __ctrl.TemplateControl = Me
        ' CompiledTemplateBuilder defers each builder until the repeater instantiates that
        ' template. The header and footer are built once per bind, and the item builder runs once
        ' per data item.
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control18)
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control20)
        __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control37)

        ' Items take their naming-container prefix from this ID, so changing it changes every
        ' generated client ID in the rows.
        __ctrl.ID = "rptPatientDetails"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds one literal whose text is read from the page's string resource by offset and length
    ''' rather than held in a string constant.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control38(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64298, 4157, True))
    End Sub

    ''' <summary>
    ''' Starts a second row layout with five static and four bound slots. Each row gets a grey
    ''' background, a per-row id, a hidden-style focus text box, a value cell and an image cell. The
    ''' handler __DataBind__control40 supplies the four bound strings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control40() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(5, 4)

        __ctrl.TemplateControl = Me

        ' Static 0 ends inside the id attribute, so bound string 0 completes it. If that string is
        ' "7", the tag becomes id="rowId_7", and static 1 closes the quote.
        __ctrl.SetStaticString(0, vbCrLf & "                            <tr bgcolor=""#f0efef"" id=""rowId_")

        ' Static 1 ends inside the text box id, so bound string 1 completes "txtForFocus_" the
        ' same way. A row's ids therefore depend on the values its handler returns.
        __ctrl.SetStaticString(1, """ class=""GetRow"">" & vbCrLf & "                                <td style=""width: 1%; font-size: 12px;"" class=""highlightTR"">" & vbCrLf & "                                    <input type=""text"" class=""Orangeview"" style=""cursor: pointer; width: 1px; border: 0px none;" & vbCrLf & "                                        text-indent: -9999em;"" id='txtForFocus_")

        __ctrl.SetStaticString(2, "' />" & vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 1%;"">" & vbCrLf & "                                    ")

        ' Closes the value cell after bound string 2 and opens the image cell. Bound string 3
        ' follows the image, and static 4 is trailing whitespace.
        __ctrl.SetStaticString(3, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR"" style=""width: 2%;"">" & vbCrLf & "                                    <img src='../img/nophoto.png' style='width: 20px;' id='imgPatient' class='PLink' />" & vbCrLf & "                                    ")

        __ctrl.SetStaticString(4, vbCrLf & "                                    ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control40)

        Return __ctrl
    End Function

End Class
End Namespace
