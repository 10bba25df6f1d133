Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims

    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnGenerate() As System.Web.UI.WebControls.Button
        Dim button As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
        ' The field is assigned before configuration so the code-behind works with this same
        ' instance.
        btnGenerate = button
        button.TemplateControl = Me
        ' The skin is applied first so that the Text, ToolTip and style values set below override
        ' it.
        button.ApplyStyleSheetSkin(Me)
        button.Text = "Create Batch"
        button.ToolTip = "Click to create batch"
        button.ID = "btnGenerate"
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 120px; top: 0px; left: 0px;")
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control133(ByVal __ctrl As System.Web.UI.Control)
        Dim selectLabel As System.Web.UI.WebControls.Label
        Dim generateButton As System.Web.UI.WebControls.Button
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The select-all box is plain markup with no server control, so nothing on the server
        ' reads its state.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <input type=""checkbox"" class=""chkAll"" style=""float: left; margin-top: 5px !important; margin-left: 10px;"" />" & vbCrLf & "                    "))
        selectLabel = __BuildControllblSelect()
        parser.AddParsedSubObject(selectLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float:right; margin-right: 10px;"">" & vbCrLf & "                    "))
        generateButton = __BuildControlbtnGenerate()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpdatePanelFooter() As System.Web.UI.UpdatePanel
        Dim panel As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
        UpdatePanelFooter = panel
        panel.TemplateControl = Me
        ' The footer content is built only when the panel instantiates its template, so
        ' btnGenerate and lblSelect stay Nothing until then.
        panel.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control133))
        panel.ID = "UpdatePanelFooter"
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent2(ByVal __ctrl As System.Web.UI.Control)
        Dim newClearButton As System.Web.UI.WebControls.Button
        Dim appSearchControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim summaryPanel As System.Web.UI.UpdatePanel
        Dim progress As System.Web.UI.UpdateProgress
        Dim searchListControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim photo As System.Web.UI.HtmlControls.HtmlImage
        Dim footerPanel As System.Web.UI.UpdatePanel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The page markup is read from the string resource in contiguous slices, for example 82573
        ' + 653 = 83226, the start of the next slice. Editing this markup means shifting every
        ' later offset together.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82573, 653, True))
        newClearButton = __BuildControlbtnNewClear()
        ' Controls render in the order they are added here.
        parser.AddParsedSubObject(newClearButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83226, 326, True))
        appSearchControl = __BuildControlAppSearch()
        parser.AddParsedSubObject(appSearchControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "               " & vbCrLf & "            "))
        summaryPanel = __BuildControlUpdatePanel3()
        parser.AddParsedSubObject(summaryPanel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        progress = __BuildControlupdateProgress1()
        parser.AddParsedSubObject(progress)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        searchListControl = __BuildControlSearchListDiv()
        parser.AddParsedSubObject(searchListControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83552, 781, True))
        photo = __BuildControlimgPhoto()
        parser.AddParsedSubObject(photo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84333, 794, True))
        footerPanel = __BuildControlUpdatePanelFooter()
        parser.AddParsedSubObject(footerPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(85127, 832, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As insurance_submissionclaims_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/Insurance/InsHome.master"
        InitializeCulture()
        AddContentTemplate("Masterhead", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        ' These names must match ContentPlaceHolder IDs in InsHome.master.
        AddContentTemplate("DoctorContentPlaceHolder", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent2)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The resource pointer must be set before the control tree is built, because the
        ' resource-based literals read from it.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' This turns on request validation for the form, query string and cookie collections,
        ' which is checked when those values are read.
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -9395937
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
