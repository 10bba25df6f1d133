Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnPrintMN() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnPrintMN = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnPrintMN")
        ctrl.ID = "hdnPrintMN"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnPrintSlNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnPrintSlNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnPrintSlNo")
        ctrl.ID = "hdnPrintSlNo"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnPrintdetails() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnPrintdetails = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnPrintdetails")
        ctrl.ID = "hdnPrintdetails"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnPtNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnPtNo = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnPtNo")
        ctrl.ID = "hdnPtNo"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnInsCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnInsCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnInsCode")
        ctrl.ID = "hdnInsCode"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdncustCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdncustCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdncustCode")
        ctrl.ID = "hdncustCode"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnTPCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnTPCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnTPCode")
        ctrl.ID = "hdnTPCode"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnCheck() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnCheck = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hdnCheck")
        ctrl.ID = "hdnCheck"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdndecimal() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdndecimal = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdndecimal"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidpt() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidpt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidpt"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMsgButton() As Button
        Dim ctrl As Button = New Button()
        MsgButton = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MsgButton"
        ctrl.Text = ""
        ctrl.CssClass = "NewButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 5px; height: 37px; width: 100px; top: 0px; left: 0px; display: none")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align:-webkit-baseline-middle")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "sub")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Bills For Submission"))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align:-webkit-baseline-middle")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "sub")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Bills for Re-Submission"))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivNoContent() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        DivNoContent = ctrl
        ctrl.ID = "DivNoContent"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 190px; top: -302px; left: 0px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivContentClaims() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        DivContentClaims = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "DivContentClaims"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 400px; margin-top: 3px;")
        Dim child As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        child = __BuildControlDivNoContent()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74116, 4260, True))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <tr class=' ")
        ctrl.SetStaticString(1, "' id=' ")
        ctrl.SetStaticString(2, "'" & vbCrLf & "                                                style=""height: 30px; cursor: pointer;"">" & vbCrLf & "                                                <td style=""width: 2%;"" align=""left "">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(3, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control22
        Return ctrl
    End Function

    Public Sub __DataBind__control22(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("StatusCss"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString("SelectedClaimRow" & container.DataItem("SLNO"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("SLNO"), CultureInfo.CurrentCulture)))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSLno"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control23
        Return ctrl
    End Function

    Public Sub __DataBinding__control23(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("SLNO"), CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control24() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSerialModule"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control24
        Return ctrl
    End Function

    Public Sub __DataBinding__control24(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Serial"), CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 5%;"" align=""left"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control25
        Return ctrl
    End Function

    Public Sub __DataBind__control25(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Module"), CultureInfo.CurrentCulture)))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidModule"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control26
        Return ctrl
    End Function

    Public Sub __DataBinding__control26(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Module"), CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidBill"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control27
        Return ctrl
    End Function

    Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Bill"), CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 6%; white-space: normal;"" align=""left"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control28
        Return ctrl
    End Function

    Public Sub __DataBind__control28(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PTNO"), CultureInfo.CurrentCulture)))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPTNO"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control29
        Return ctrl
    End Function

    Public Sub __DataBinding__control29(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("PTNO"), CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width:6%;"" class=""PInfoTd"">" & vbCrLf & "                                                    " & vbCrLf & "                                                    <img id=""imgPatient"" class=""PLink"" style=""width: 20px;"" data-ptno='")
        ctrl.SetStaticString(1, "' src='")
        ctrl.SetStaticString(2, "' />" & vbCrLf & "                                                    <div  style=""max-width: 100px;"" class="" spnPatientName"" >")
        ctrl.SetStaticString(3, "</div>" & vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control30
        Return ctrl
    End Function

    Public Sub __DataBind__control30(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PTNO"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(IIf(Me.Eval("PatPhoto").ToString() = "", "../Img/nophoto.png", Me.Eval("PatPhoto")), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PATIENTNAME"), CultureInfo.CurrentCulture)))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPatientName"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control31
        Return ctrl
    End Function

    Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("PATIENTNAME"), CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 6%;"" align=""left"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control32
        Return ctrl
    End Function

    Public Sub __DataBind__control32(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("OPDATE"), CultureInfo.CurrentCulture)))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidBillDate"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control33
        Return ctrl
    End Function
End Class
End Namespace
