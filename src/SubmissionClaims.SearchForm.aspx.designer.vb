Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims
    Private Shared __initialized As Boolean

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        AppRelativeVirtualPath = "~/Insurance/SubmissionClaims.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/Insurance/SubmissionClaims.aspx", "~/Insurance/InsHome.master"})
            __initialized = True
        End If
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <h2 class=""PageHeading"">Categorization</h2>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnNewClear() As Button
        Dim button As Button = New Button()
        btnNewClear = button
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "btnNewClear"
        button.ClientIDMode = ClientIDMode.Static
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "margin-left: 10px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("TPA Name "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDiv_TPAName() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        Div_TPAName = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "TPANAME")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(input, IAttributeAccessor).SetAttribute("tabindex", "4")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 90%;")
        input.ID = "Div_TPAName"
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidTPACode() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidTPACode = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(hidden, IAttributeAccessor).SetAttribute("class", "TPACODE")
        hidden.ID = "hidTPACode"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("Insurance "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtInsurance() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        txtInsurance = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "TXTINSURANCE")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(input, IAttributeAccessor).SetAttribute("tabindex", "5")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 90%")
        input.ID = "txtInsurance"
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidInsCode() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidInsCode = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(hidden, IAttributeAccessor).SetAttribute("class", "INSCODE")
        hidden.ID = "hidInsCode"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("Customer "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcustomer() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        txtcustomer = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "TXTCUSTOMER")
        DirectCast(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(input, IAttributeAccessor).SetAttribute("tabindex", "5")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 96%")
        input.ID = "txtcustomer"
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidcustCode() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidcustCode = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(hidden, IAttributeAccessor).SetAttribute("class", "CUSTCODE")
        hidden.ID = "hidcustCode"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("Bill From "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFDate() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        FDate = input
        input.TemplateControl = Me
        input.ID = "FDate"
        DirectCast(input, IAttributeAccessor).SetAttribute("readonly", "readonly")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "FDATE")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "height: 17px; width: 73px;")
        DirectCast(input, IAttributeAccessor).SetAttribute("tabindex", "9")
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(input, IAttributeAccessor).SetAttribute("placeholder", "dd/mm/yyyy")
        input.Name = "name0"
        input.ClientIDMode = ClientIDMode.Static
        input.Value = ""
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtdateformat() As HtmlInputHidden
        Dim input As HtmlInputHidden = New HtmlInputHidden()
        txtdateformat = input
        input.TemplateControl = Me
        input.ID = "txtdateformat"
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "height: 17px; width: 73px;")
        DirectCast(input, IAttributeAccessor).SetAttribute("tabindex", "9")
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(input, IAttributeAccessor).SetAttribute("placeholder", "dd/mm/yyyy")
        input.Name = "name0"
        input.ClientIDMode = ClientIDMode.Static
        input.Value = ""
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("To "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTDate() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        TDate = input
        input.TemplateControl = Me
        input.ID = "TDate"
        DirectCast(input, IAttributeAccessor).SetAttribute("readonly", "readonly")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "TDATE")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "height: 17px; width: 73px;")
        DirectCast(input, IAttributeAccessor).SetAttribute("tabindex", "9")
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(input, IAttributeAccessor).SetAttribute("placeholder", "dd/mm/yyyy")
        input.Name = "name1"
        input.ClientIDMode = ClientIDMode.Static
        input.Value = ""
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "margin-left: 7px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("Search "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlSearch() As DropDownList
        Dim list As DropDownList = New DropDownList()
        ddlSearch = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlSearch"
        list.Items.Add(New ListItem("Patient ID", "PatientNo"))
        list.Items.Add(New ListItem("Patient Name", "PatientName"))
        list.Items.Add(New ListItem("Bill #", "BillNo"))
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblSearch() As Label
        Dim label As Label = New Label()
        lblSearch = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblSearch"
        DirectCast(label, IAttributeAccessor).SetAttribute("class", "InsLabel")
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtSearch() As TextBox
        Dim box As TextBox = New TextBox()
        txtSearch = box
        box.TemplateControl = Me
        box.ApplyStyleSheetSkin(Me)
        box.ID = "txtSearch"
        box.MaxLength = 100
        box.Width = New Unit(100.0R, UnitType.Percentage)
        DirectCast(box, IAttributeAccessor).SetAttribute("onkeypress", "return OnSearch();")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "InsLabel")
        DirectCast(span, IAttributeAccessor).SetAttribute("style", "width: 30px; margin-left: 7px;")
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("Type: "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlrdSubtype() As RadioButtonList
        Dim list As RadioButtonList = New RadioButtonList()
        rdSubtype = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "rdSubtype"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.Width = New Unit(199.0R, UnitType.Pixel)
        list.Items.Add(New ListItem("Submission", "S"))
        list.Items.Add(New ListItem("Resubmission", "R"))
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSubtype() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnSubtype = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(hidden, IAttributeAccessor).SetAttribute("class", "hdnval")
        hidden.ID = "hdnSubtype"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkIp() As CheckBox
        Dim check As CheckBox = New CheckBox()
        chkIp = check
        check.TemplateControl = Me
        check.ApplyStyleSheetSkin(Me)
        check.CssClass = "InsLabel"
        check.ID = "chkIp"
        check.Text = " &nbsp;IP"
        DirectCast(check, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px;")
        Return check
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkPharmacy() As CheckBox
        Dim check As CheckBox = New CheckBox()
        chkPharmacy = check
        check.TemplateControl = Me
        check.ApplyStyleSheetSkin(Me)
        check.CssClass = "InsLabel"
        check.ID = "chkPharmacy"
        check.Text = " &nbsp;Pharmacy"
        DirectCast(check, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px;")
        Return check
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkOP() As CheckBox
        Dim check As CheckBox = New CheckBox()
        chkOP = check
        check.TemplateControl = Me
        check.ApplyStyleSheetSkin(Me)
        check.CssClass = "InsLabel"
        check.ID = "chkOP"
        check.Text = " &nbsp;OP"
        DirectCast(check, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px; !important")
        Return check
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkBilling() As CheckBox
        Dim check As CheckBox = New CheckBox()
        chkBilling = check
        check.TemplateControl = Me
        check.ApplyStyleSheetSkin(Me)
        check.CssClass = "InsLabel"
        check.ID = "chkBilling"
        check.Text = " &nbsp;Billing"
        DirectCast(check, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px; !important")
        Return check
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSearch() As HtmlInputButton
        Dim button As HtmlInputButton = New HtmlInputButton("button")
        btnSearch = button
        button.TemplateControl = Me
        button.ID = "btnSearch"
        DirectCast(button, IAttributeAccessor).SetAttribute("accesskey", "R")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Click to search")
        DirectCast(button, IAttributeAccessor).SetAttribute("tabindex", "7")
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "Search NewButton")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "width: 92px; float: left; margin-top: 1px;")
        button.Value = "Search [Alt+R]"
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnNewSearch() As Button
        Dim button As Button = New Button()
        btnNewSearch = button
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "btnNewSearch"
        button.ClientIDMode = ClientIDMode.Static
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnClear() As HtmlInputButton
        Dim button As HtmlInputButton = New HtmlInputButton("button")
        btnClear = button
        button.TemplateControl = Me
        button.ID = "btnClear"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Click to clear")
        DirectCast(button, IAttributeAccessor).SetAttribute("tabindex", "7")
        DirectCast(button, IAttributeAccessor).SetAttribute("accesskey", "C")
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "Search NewButton")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "width: 82px; margin-left: 17px; float: left; margin-top: 1px;")
        button.Value = "Clear [Alt+C]"
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSearchMode() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnSearchMode = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(hidden, IAttributeAccessor).SetAttribute("class", "HDNSEARCHMODE")
        hidden.ID = "hdnSearchMode"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnIndex() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnIndex = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        DirectCast(hidden, IAttributeAccessor).SetAttribute("class", "hdnIndex")
        hidden.ID = "hdnIndex"
        Return hidden
    End Function
End Class
End Namespace
