Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims

    '''<summary>
    '''__DataBinding__control33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control33(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("OPDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control34() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 6%;"" align=""left"">" & vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control34)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control34(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("OPNO"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control35() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidBillNO"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control35)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control35(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("OPNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control37() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control37)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control37(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("Insurance"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control38() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidInsuranceCode"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control38)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control38(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("INSURANCECODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control39() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidInsurancedesc"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control39)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control39(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("Insurance"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("style") = "width: 10%; text-overflow: ellipsis; max-width: 100px"
        __ctrl.Align = "left"
        __ctrl.ID = "td_inscompany"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control37
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control38
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control39
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control36)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control36(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Attributes("title") = Convert.ToString(Container.DataItem("Insurance"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control41() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control41)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control41(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("TPA"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidTPCode"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control42)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control42(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("TPCODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control40() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("style") = "width: 6%;text-overflow: ellipsis; max-width: 100px;"
        __ctrl.Align = "left"
        __ctrl.ID = "td_tpa"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control41
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control42
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control40)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control40(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Attributes("title") = Convert.ToString(Container.DataItem("TPA"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control44)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control44(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("Customer"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidCustcode"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control45)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control45(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("CUCODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control43() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("style") = "width: 6%;text-overflow: ellipsis;max-width:100px;"
        __ctrl.Align = "left"
        __ctrl.ID = "td_customer"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control44
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control45
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control43)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control43(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell
        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Attributes("title") = Convert.ToString(Container.DataItem("Customer"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control47)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control47(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("policyno"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidInsuranceClaim"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control48)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control48(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("policyno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidpolicyname"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control49)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control49(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("policyname"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("style") = "width: 6%;"
        __ctrl.Align = "left"
        __ctrl.ID = "td_policyno"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control47
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control48
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control49
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control50() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                <td style=""width: 6%;"" align=""left"">" & vbCrLf & "                                                    " & vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control50)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control50(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("VISITDATE"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidVisitDate"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control51)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control51(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("VISITDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 6%;"" align=""right"">" & vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control52)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control52(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("NETAMOUNT1"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidNetAmount"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control53)

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control53(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("NETAMOUNT1"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

End Class
End Namespace
