Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal columns As DataControlFieldCollection)
        Dim column1 As TemplateField = __BuildControl__control73()
        columns.Add(column1)
        Dim column2 As BoundField = __BuildControl__control77()
        columns.Add(column2)
        Dim column3 As BoundField = __BuildControl__control80()
        columns.Add(column3)
        Dim column4 As BoundField = __BuildControl__control83()
        columns.Add(column4)
        Dim column5 As BoundField = __BuildControl__control86()
        columns.Add(column5)
        Dim column6 As BoundField = __BuildControl__control89()
        columns.Add(column6)
        Dim column7 As BoundField = __BuildControl__control92()
        columns.Add(column7)
        Dim column8 As BoundField = __BuildControl__control95()
        columns.Add(column8)
        Dim column9 As BoundField = __BuildControl__control98()
        columns.Add(column9)
        Dim column10 As BoundField = __BuildControl__control101()
        columns.Add(column10)
        Dim column11 As BoundField = __BuildControl__control104()
        columns.Add(column11)
        Dim column12 As BoundField = __BuildControl__control107()
        columns.Add(column12)
        Dim column13 As BoundField = __BuildControl__control110()
        columns.Add(column13)
        Dim column14 As BoundField = __BuildControl__control113()
        columns.Add(column14)
        Dim column15 As BoundField = __BuildControl__control116()
        columns.Add(column15)
        Dim column16 As TemplateField = __BuildControl__control119()
        columns.Add(column16)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlgrdBatch() As GridView
        Dim grid As GridView = New GridView()
        grdBatch = grid
        grid.TemplateControl = Me
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "grdBatch"
        grid.CssClass = "  CommonTable dataTable grdBatch"
        grid.BorderStyle = BorderStyle.None
        grid.CellPadding = 0
        grid.AutoGenerateColumns = False
        DirectCast(grid, IAttributeAccessor).SetAttribute("Style", "margin-top: 0px")
        grid.GridLines = GridLines.None
        grid.Width = New Unit(100.0R, UnitType.Percentage)
        grid.DataKeyNames = New String() {"OPC_SLNO", "OPNO", "INSSLNO"}
        __BuildControl__control67(grid.RowStyle)
        __BuildControl__control68(grid.AlternatingRowStyle)
        __BuildControl__control69(grid.HeaderStyle)
        __BuildControl__control70(grid.PagerSettings)
        __BuildControl__control71(grid.PagerStyle)
        __BuildControl__control72(grid.Columns)
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal container As Control)
        Dim claimResults As Repeater
        Dim batchGrid As GridView
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        claimResults = __BuildControlrptClaimResults()
        parser.AddParsedSubObject(claimResults)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    <div id=""DivDataBoardApps"" style=""max-height: 363px; overflow: auto; float: left; margin-left: 0px; margin-top: -35px; width: auto; box-sizing: border-box;"">" & vbCrLf & "                                        "))
        batchGrid = __BuildControlgrdBatch()
        parser.AddParsedSubObject(batchGrid)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    </div>" & vbCrLf & vbCrLf & vbCrLf & "                                    " & vbCrLf & "                                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel2() As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        UpdatePanel2 = panel
        panel.TemplateControl = Me
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control19))
        panel.ID = "UpdatePanel2"
        DirectCast(panel, IAttributeAccessor).SetAttribute("Style", "display:flex;")
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal container As Control)
        Dim tpaLabel, billFromLabel As HtmlGenericControl
        Dim fromDate As HtmlInputText
        Dim dateFormat As HtmlInputHidden
        Dim billToLabel As HtmlGenericControl
        Dim toDate As HtmlInputText
        Dim searchByLabel As HtmlGenericControl
        Dim searchList As DropDownList
        Dim searchLabel As Label
        Dim searchText As TextBox
        Dim typeLabel As HtmlGenericControl
        Dim tpaName As HtmlInputText
        Dim subtypeList As RadioButtonList
        Dim subtypeHidden As HtmlInputHidden
        Dim ipCheck, pharmacyCheck, opCheck, billingCheck As CheckBox
        Dim searchButton As HtmlInputButton
        Dim newSearchButton As Button
        Dim clearButton As HtmlInputButton
        Dim searchModeHidden, tpaCodeHidden, indexHidden, printMNHidden, printSlNoHidden, printDetailsHidden, ptNoHidden, insCodeHidden, custCodeHidden, tpCodeHidden, checkHidden, decimalHidden As HtmlInputHidden
        Dim insuranceLabel As HtmlGenericControl
        Dim ptHidden As HtmlInputHidden
        Dim messageButton As Button
        Dim submissionHeading, resubmissionHeading, contentClaimsDiv As HtmlGenericControl
        Dim claimsPanel As UpdatePanel
        Dim insuranceText As HtmlInputText
        Dim insuranceCodeHidden As HtmlInputHidden
        Dim customerLabel As HtmlGenericControl
        Dim customerText As HtmlInputText
        Dim customerCodeHidden As HtmlInputHidden
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78661, 325, True))
        tpaLabel = __BuildControl__control3()
        parser.AddParsedSubObject(tpaLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 15%"">" & vbCrLf & "                                    "))
        tpaName = __BuildControlDiv_TPAName()
        parser.AddParsedSubObject(tpaName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        tpaCodeHidden = __BuildControlhidTPACode()
        parser.AddParsedSubObject(tpaCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 7%"">" & vbCrLf & "                                    "))
        insuranceLabel = __BuildControl__control4()
        parser.AddParsedSubObject(insuranceLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 18%"">" & vbCrLf & "                                    "))
        insuranceText = __BuildControltxtInsurance()
        parser.AddParsedSubObject(insuranceText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        insuranceCodeHidden = __BuildControlhidInsCode()
        parser.AddParsedSubObject(insuranceCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 7%"">" & vbCrLf & "                                    "))
        customerLabel = __BuildControl__control5()
        parser.AddParsedSubObject(customerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 18%"">" & vbCrLf & "                                    "))
        customerText = __BuildControltxtcustomer()
        parser.AddParsedSubObject(customerText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        customerCodeHidden = __BuildControlhidcustCode()
        parser.AddParsedSubObject(customerCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 6%"">" & vbCrLf & "                                    "))
        billFromLabel = __BuildControl__control6()
        parser.AddParsedSubObject(billFromLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 5%"">" & vbCrLf & "                                    "))
        fromDate = __BuildControlFDate()
        parser.AddParsedSubObject(fromDate)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
        dateFormat = __BuildControltxtdateformat()
        parser.AddParsedSubObject(dateFormat)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 3%"">" & vbCrLf & "                                    "))
        billToLabel = __BuildControl__control7()
        parser.AddParsedSubObject(billToLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 5%"">" & vbCrLf & "                                    "))
        toDate = __BuildControlTDate()
        parser.AddParsedSubObject(toDate)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78986, 674, True))
        searchByLabel = __BuildControl__control8()
        parser.AddParsedSubObject(searchByLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 15%"">" & vbCrLf & "                                                    "))
        searchList = __BuildControlddlSearch()
        parser.AddParsedSubObject(searchList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 25%; margin-left: 7px;"">" & vbCrLf & "                                                    "))
        searchLabel = __BuildControllblSearch()
        parser.AddParsedSubObject(searchLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 50%; margin-left: 10px;"">" & vbCrLf & "                                                    "))
        searchText = __BuildControltxtSearch()
        parser.AddParsedSubObject(searchText)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    " & vbCrLf & "                                                </td>" & vbCrLf & vbCrLf & "                                                <td style=""width: 45%"">" & vbCrLf & vbCrLf & "                                                    "))
        typeLabel = __BuildControl__control13()
        parser.AddParsedSubObject(typeLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 35%; margin-left: 10px;"" class=""ddlSubtype"">" & vbCrLf & "                                                    "))
        subtypeList = __BuildControlrdSubtype()
        parser.AddParsedSubObject(subtypeList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        subtypeHidden = __BuildControlhdnSubtype()
        parser.AddParsedSubObject(subtypeHidden)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79660, 299, True))
        ipCheck = __BuildControlchkIp()
        parser.AddParsedSubObject(ipCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        pharmacyCheck = __BuildControlchkPharmacy()
        parser.AddParsedSubObject(pharmacyCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        opCheck = __BuildControlchkOP()
        parser.AddParsedSubObject(opCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        billingCheck = __BuildControlchkBilling()
        parser.AddParsedSubObject(billingCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 25%;"">" & vbCrLf & "                                        "))
        searchButton = __BuildControlbtnSearch()
        parser.AddParsedSubObject(searchButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <span style=""display: none"">" & vbCrLf & "                                            "))
        newSearchButton = __BuildControlbtnNewSearch()
        parser.AddParsedSubObject(newSearchButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </span>" & vbCrLf & vbCrLf & "                                        "))
        clearButton = __BuildControlbtnClear()
        parser.AddParsedSubObject(clearButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        "))
        searchModeHidden = __BuildControlhdnSearchMode()
        parser.AddParsedSubObject(searchModeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        indexHidden = __BuildControlhdnIndex()
        parser.AddParsedSubObject(indexHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        printMNHidden = __BuildControlhdnPrintMN()
        parser.AddParsedSubObject(printMNHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        printSlNoHidden = __BuildControlhdnPrintSlNo()
        parser.AddParsedSubObject(printSlNoHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        printDetailsHidden = __BuildControlhdnPrintdetails()
        parser.AddParsedSubObject(printDetailsHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ptNoHidden = __BuildControlhdnPtNo()
        parser.AddParsedSubObject(ptNoHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        insCodeHidden = __BuildControlhdnInsCode()
        parser.AddParsedSubObject(insCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        custCodeHidden = __BuildControlhdncustCode()
        parser.AddParsedSubObject(custCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        tpCodeHidden = __BuildControlhdnTPCode()
        parser.AddParsedSubObject(tpCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        checkHidden = __BuildControlhdnCheck()
        parser.AddParsedSubObject(checkHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        decimalHidden = __BuildControlhdndecimal()
        parser.AddParsedSubObject(decimalHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ptHidden = __BuildControlhidpt()
        parser.AddParsedSubObject(ptHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        "))
        messageButton = __BuildControlMsgButton()
        parser.AddParsedSubObject(messageButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79959, 799, True))
        submissionHeading = __BuildControl__control17()
        parser.AddParsedSubObject(submissionHeading)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td id=""tdResub"" style=""width: 50%; display: none;"">" & vbCrLf & "                                        "))
        resubmissionHeading = __BuildControl__control18()
        parser.AddParsedSubObject(resubmissionHeading)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                            "))
        contentClaimsDiv = __BuildControlDivContentClaims()
        parser.AddParsedSubObject(contentClaimsDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            "))
        claimsPanel = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(claimsPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        </div>                                                    " & vbCrLf & "                        </div>" & vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                    "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        UpdatePanel1 = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control2))
        panel.ID = "UpdatePanel1"
        DirectCast(panel, IAttributeAccessor).SetAttribute("style", "margin-top: 4px; ")
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAppSearch() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AppSearch = div
        div.TemplateControl = Me
        div.ID = "AppSearch"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "padding: 3px;width: 99.5%; box-sizing: border-box; margin-top: 4px; margin-left: 5px;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        panel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivHigReq() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        divHigReq = div
        div.TemplateControl = Me
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "SummaryCount")
        div.ID = "divHigReq"
        div.ClientIDMode = ClientIDMode.Static
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    0" & vbCrLf & "                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivLowReq() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        divLowReq = div
        div.TemplateControl = Me
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "SummaryCount")
        div.ID = "divLowReq"
        div.ClientIDMode = ClientIDMode.Static
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    " & vbCrLf & "                            0" & vbCrLf & "                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivFullReq() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        divFullReq = div
        div.TemplateControl = Me
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "SummaryCount")
        div.ID = "divFullReq"
        div.ClientIDMode = ClientIDMode.Static
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    0" & vbCrLf & "                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivtotReq() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        divtotReq = div
        div.TemplateControl = Me
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "SummaryCount")
        div.ID = "divtotReq"
        div.ClientIDMode = ClientIDMode.Static
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    0" & vbCrLf & "                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnpartial() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnpartial = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnpartial"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnverified() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnverified = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnverified"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnnonverified() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnnonverified = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnnonverified"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntot() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntot = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntot"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control131(ByVal container As Control)
        Dim partialCount, verifiedCount, nonVerifiedCount, totalCount As HtmlGenericControl
        Dim partialHidden, verifiedHidden, nonVerifiedHidden, totalHidden As HtmlInputHidden
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80758, 688, True))
        partialCount = __BuildControldivHigReq()
        parser.AddParsedSubObject(partialCount)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81446, 280, True))
        verifiedCount = __BuildControldivLowReq()
        parser.AddParsedSubObject(verifiedCount)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81726, 295, True))
        nonVerifiedCount = __BuildControldivFullReq()
        parser.AddParsedSubObject(nonVerifiedCount)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82021, 285, True))
        totalCount = __BuildControldivtotReq()
        parser.AddParsedSubObject(totalCount)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div class='SummaryNote'>" & vbCrLf & "                                    <b class='DocName'>Total Claims</b>" & vbCrLf & "                                </div>" & vbCrLf & vbCrLf & "                            </div>" & vbCrLf & "                            "))
        partialHidden = __BuildControlhdnpartial()
        parser.AddParsedSubObject(partialHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        verifiedHidden = __BuildControlhdnverified()
        parser.AddParsedSubObject(verifiedHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        nonVerifiedHidden = __BuildControlhdnnonverified()
        parser.AddParsedSubObject(nonVerifiedHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        totalHidden = __BuildControlhdntot()
        parser.AddParsedSubObject(totalHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel3() As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        UpdatePanel3 = panel
        panel.TemplateControl = Me
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control131))
        panel.ID = "UpdatePanel3"
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control132(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82306, 267, True))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlupdateProgress1() As UpdateProgress
        Dim progress As UpdateProgress = New UpdateProgress()
        updateProgress1 = progress
        progress.TemplateControl = Me
        progress.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control132))
        progress.ID = "updateProgress1"
        Return progress
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchListDiv() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        SearchListDiv = div
        div.TemplateControl = Me
        div.ID = "SearchListDiv"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "display: none; height: 500px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""divPatientGrid"" style=""overflow: auto; width: 100%; height: 500px; padding: 15px 0px 0px 0px;"">" & vbCrLf & "                </div>" & vbCrLf & "            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlimgPhoto() As HtmlImage
        Dim image As HtmlImage = New HtmlImage()
        imgPhoto = image
        image.TemplateControl = Me
        image.Src = "../Img/nophoto.png"
        image.ID = "imgPhoto"
        DirectCast(image, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
        DirectCast(image, IAttributeAccessor).SetAttribute("style", "padding: 4px; border-color: rgb(168, 168, 168); height: 100px;")
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblSelect() As Label
        Dim selectLabel As Label = New Label()
        lblSelect = selectLabel
        selectLabel.TemplateControl = Me
        selectLabel.ApplyStyleSheetSkin(Me)
        selectLabel.ID = "lblSelect"
        selectLabel.CssClass = "chkSelector"
        selectLabel.Text = "Select All"
        Return selectLabel
    End Function
End Class
End Namespace
