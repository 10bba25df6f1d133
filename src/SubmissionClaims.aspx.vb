' Code-behind of ~/Insurance/SubmissionClaims.aspx: the compiled page class
' ASP.insurance_submissionclaims_aspx inherits it and assigns its control fields. The billed claims
' and their batches are a DataSet XML file, named by the ClaimsData setting in web.config.
Public Class Insurance_SubmissionClaims
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' ClearSearch writes the From and To dates in this format and FindClaims parses them back with
    ''' ParseExact in the same format and invariant culture, so the two must always agree; a date
    ''' typed in any other shape makes ParseExact throw a FormatException.
    ''' </summary>
    Private Const DateFormat As String = "dd MMM yyyy"
    ''' <summary>
    ''' Cached DataSet for one page instance and so one request, filled by LoadClaims; Page_Load and
    ''' the click handlers all read and change this same object.
    ''' </summary>
    Private claimsData As DataSet

    Protected WithEvents btnGenerate As Button
    Protected WithEvents lblSelect As Label
    Protected WithEvents UpdatePanelFooter As UpdatePanel
    Protected WithEvents UpdatePanel1 As UpdatePanel
    Protected WithEvents UpdatePanel2 As UpdatePanel
    Protected WithEvents UpdatePanel3 As UpdatePanel
    Protected WithEvents AppSearch As HtmlGenericControl
    Protected WithEvents SearchListDiv As HtmlGenericControl
    Protected WithEvents imgPhoto As HtmlImage
    Protected WithEvents updateProgress1 As UpdateProgress
    Protected WithEvents rptClaimResults As Repeater
    Protected WithEvents grdBatch As GridView
    Protected WithEvents DivContentClaims As HtmlGenericControl
    Protected WithEvents DivNoContent As HtmlGenericControl
    Protected WithEvents MsgButton As Button
    Protected WithEvents divHigReq As HtmlGenericControl
    Protected WithEvents divLowReq As HtmlGenericControl
    Protected WithEvents divFullReq As HtmlGenericControl
    Protected WithEvents divtotReq As HtmlGenericControl
    Protected WithEvents hdnpartial As HtmlInputHidden
    Protected WithEvents hdnverified As HtmlInputHidden
    Protected WithEvents hdnnonverified As HtmlInputHidden
    Protected WithEvents hdntot As HtmlInputHidden
    Protected WithEvents hdnPrintMN As HtmlInputHidden
    Protected WithEvents hdnPrintSlNo As HtmlInputHidden
    Protected WithEvents hdnPrintdetails As HtmlInputHidden
    Protected WithEvents hdnPtNo As HtmlInputHidden
    Protected WithEvents hdnInsCode As HtmlInputHidden
    Protected WithEvents hdncustCode As HtmlInputHidden
    Protected WithEvents hdnTPCode As HtmlInputHidden
    Protected WithEvents hdnCheck As HtmlInputHidden
    Protected WithEvents hdndecimal As HtmlInputHidden
    Protected WithEvents hidpt As HtmlInputHidden
    Protected WithEvents btnNewClear As Button
    Protected WithEvents Div_TPAName As HtmlInputText
    Protected WithEvents hidTPACode As HtmlInputHidden
    Protected WithEvents txtInsurance As HtmlInputText
    Protected WithEvents hidInsCode As HtmlInputHidden
    Protected WithEvents txtcustomer As HtmlInputText
    Protected WithEvents hidcustCode As HtmlInputHidden
    Protected WithEvents FDate As HtmlInputText
    Protected WithEvents txtdateformat As HtmlInputHidden
    Protected WithEvents TDate As HtmlInputText
    Protected WithEvents ddlSearch As DropDownList
    Protected WithEvents lblSearch As Label
    Protected WithEvents txtSearch As TextBox
    Protected WithEvents rdSubtype As RadioButtonList
    Protected WithEvents hdnSubtype As HtmlInputHidden
    Protected WithEvents chkIp As CheckBox
    Protected WithEvents chkPharmacy As CheckBox
    Protected WithEvents chkOP As CheckBox
    Protected WithEvents chkBilling As CheckBox
    Protected WithEvents btnSearch As HtmlInputButton
    Protected WithEvents btnNewSearch As Button
    Protected WithEvents btnClear As HtmlInputButton
    Protected WithEvents hdnSearchMode As HtmlInputHidden
    Protected WithEvents hdnIndex As HtmlInputHidden

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' On the first request the form is reset and an empty list is bound; on postbacks the
        ' posted filter values are kept.
        If Not IsPostBack Then ClearSearch()
        ' Runs on every request, so the lookup script is registered afresh each time from the
        ' claims file.
        RegisterLookups()
    End Sub

    Protected Sub btnNewSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewSearch.Click
        ShowClaims(FindClaims(LoadClaims().Tables("Claim")))
    End Sub

    ' Create Batch: the claims ticked in the grid that are in no batch yet become the next batch, and
    ' leave the lists.
    Protected Sub btnGenerate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGenerate.Click
        Dim data As DataSet = LoadClaims()
        Dim ticked As New List(Of DataRow)
        For Each row As GridViewRow In grdBatch.Rows
            If CType(row.FindControl("chkClaims"), CheckBox).Checked Then
                Dim keys As DataKey = grdBatch.DataKeys(row.RowIndex)
                ' A ticked grid row is matched to the file's claims by the three data keys,
                ' compared as strings; the BatchNo check skips any claim already batched since the
                ' grid was shown, and duplicate key matches would all be added.
                For Each claim As DataRow In data.Tables("Claim").Rows
                    If claim("OPC_SLNO").ToString() = keys("OPC_SLNO").ToString() AndAlso claim("OPNO").ToString() = keys("OPNO").ToString() _
                        AndAlso claim("INSSLNO").ToString() = keys("INSSLNO").ToString() AndAlso claim.IsNull("BatchNo") Then ticked.Add(claim)
                Next
            End If
        Next
        ' Nothing is changed or written when no unbatched claim was ticked.
        If ticked.Count = 0 Then
            ShowMessage("Please tick at least one claim to create a batch.")
            Return
        End If
        Dim batches As DataTable = data.Tables("Batch")
        ' The new number is one above the highest existing BatchNo, not the row count: with
        ' batches 1, 2 and 5 it is 6, and with no batches it stays 1.
        Dim batchNo As Integer = 1
        For Each batch As DataRow In batches.Rows
            batchNo = Math.Max(batchNo, CInt(batch("BatchNo")) + 1)
        Next
        Dim total As Decimal = 0
        ' Setting BatchNo takes each claim out of later results, since IsListed keeps only rows
        ' with a null BatchNo; for example, credits of 100.50 and 49.50 give a batch total of
        ' 150.00.
        For Each claim As DataRow In ticked
            claim("BatchNo") = batchNo
            total += CDec(claim("CREDITAMOUNT"))
        Next
        ' Values go in the column order of the Batch table; the subtype is taken from the first
        ' ticked claim.
        batches.Rows.Add(batchNo, Date.Today, ticked(0)("SubType"), ticked.Count, total)
        ' The whole DataSet is saved with its inline schema, so the next ReadXml gets the column
        ' types back as well as the rows.
        data.WriteXml(DataFile(), XmlWriteMode.WriteSchema)
        ' Rebinding from the same in-memory data shows the lists without the claims just batched.
        ShowClaims(FindClaims(data.Tables("Claim")))
        ShowMessage(String.Format("Batch {0} created with {1} claims.", batchNo, ticked.Count))
    End Sub

    Protected Sub btnNewClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewClear.Click
        ClearSearch()
    End Sub

    Private Sub ClearSearch()
        Dim today As String = Date.Today.ToString(DateFormat, CultureInfo.InvariantCulture)
        ' Empty codes switch off the TPA, insurance and customer filters in IsListed.
        For Each field As HtmlInputControl In New HtmlInputControl() {Div_TPAName, hidTPACode, txtInsurance, hidInsCode, txtcustomer, hidcustCode}
            field.Value = ""
        Next
        ' After a reset, a search covers bills of today only.
        FDate.Value = today
        TDate.Value = today
        ddlSearch.SelectedIndex = 0
        txtSearch.Text = ""
        rdSubtype.SelectedValue = "S"
        ' With no module ticked, IsListed applies no module filter at all.
        For Each box As CheckBox In New CheckBox() {chkIp, chkPharmacy, chkOP, chkBilling}
            box.Checked = False
        Next
        ' ShowClaims writes its no-bills text for an empty table, and the next line clears it
        ' again, so a fresh form shows no message and zero counts.
        ShowClaims(New DataTable())
        DivNoContent.InnerText = ""
    End Sub

    ' The claims of the chosen type that are in no batch and pass every filter of the search form,
    ' by bill date and bill #, numbered from 1, with their amounts and status ready to show.
    Private Function FindClaims(ByVal claims As DataTable) As DataTable
        ' Both ends are inclusive and are compared with the date part of each claim's OPDATE.
        Dim fromDate As Date = Date.ParseExact(FDate.Value, DateFormat, CultureInfo.InvariantCulture)
        Dim toDate As Date = Date.ParseExact(TDate.Value, DateFormat, CultureInfo.InvariantCulture)
        Dim modules As New List(Of String)
        If chkIp.Checked Then modules.Add("IP")
        If chkPharmacy.Checked Then modules.Add("Pharmacy")
        If chkOP.Checked Then modules.Add("OP")
        If chkBilling.Checked Then modules.Add("Billing")
        ' Clone copies the columns but no rows, and ImportRow copies each matching row's values
        ' into that copy.
        Dim found As DataTable = claims.Clone()
        For Each claim As DataRow In claims.Rows
            If IsListed(claim, fromDate, toDate, modules) Then found.ImportRow(claim)
        Next
        found.DefaultView.Sort = "OPDATE, OPNO"
        ' ToTable makes a new table in the sorted order, so the SLNO numbers below follow the
        ' display order.
        found = found.DefaultView.ToTable()
        ' Columns added by name only are of string type; they hold display text, and the numeric
        ' columns they come from are kept unchanged.
        For Each column As String In New String() {"SLNO", "NETAMOUNT1", "RPN_PTPAYABLE1", "CREDITAMOUNT1", "StatusCss", "classes"}
            found.Columns.Add(column)
        Next
        For i As Integer = 0 To found.Rows.Count - 1
            Dim claim As DataRow = found.Rows(i)
            claim("SLNO") = i + 1
            ' For example, a NETAMOUNT of 1234.5 becomes "1234.50", always with a dot.
            claim("NETAMOUNT1") = CDec(claim("NETAMOUNT")).ToString("0.00", CultureInfo.InvariantCulture)
            claim("RPN_PTPAYABLE1") = CDec(claim("RPN_PTPAYABLE")).ToString("0.00", CultureInfo.InvariantCulture)
            claim("CREDITAMOUNT1") = CDec(claim("CREDITAMOUNT")).ToString("0.00", CultureInfo.InvariantCulture)
            ' Verify "Partially Verified" gives classes "PartiallyVerified" and StatusCss
            ' "ClaimPartiallyVerified".
            claim("classes") = claim("Verify").ToString().Replace(" ", "")
            claim("StatusCss") = "Claim" & claim("classes")
        Next
        Return found
    End Function

    Private Function IsListed(ByVal claim As DataRow, ByVal fromDate As Date, ByVal toDate As Date, ByVal modules As List(Of String)) As Boolean
        ' Dropping the time part lets a bill from late on the To day still qualify.
        Dim billDate As Date = CDate(claim("OPDATE")).Date
        ' A claim must pass every test; an empty hidden code or an empty module list means no
        ' filter on that field.
        Return claim.IsNull("BatchNo") AndAlso claim("SubType").ToString() = rdSubtype.SelectedValue _
            AndAlso billDate >= fromDate AndAlso billDate <= toDate _
            AndAlso (hidTPACode.Value = "" OrElse claim("TPCODE").ToString() = hidTPACode.Value) _
            AndAlso (hidInsCode.Value = "" OrElse claim("INSURANCECODE").ToString() = hidInsCode.Value) _
            AndAlso (hidcustCode.Value = "" OrElse claim("CUCODE").ToString() = hidcustCode.Value) _
            AndAlso (modules.Count = 0 OrElse modules.Contains(claim("Module").ToString())) _
            AndAlso MatchesSearchText(claim)
    End Function

    Private Function MatchesSearchText(ByVal claim As DataRow) As Boolean
        ' With no search text every claim passes this test.
        Dim text As String = txtSearch.Text.Trim()
        If text = "" Then Return True
        Select Case ddlSearch.SelectedValue
            Case "PatientName"
                ' Patient names match on any case-insensitive substring, while bill and patient
                ' numbers must match exactly.
                Return claim("PATIENTNAME").ToString().IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0
            Case "BillNo"
                Return claim("OPNO").ToString() = text
            Case Else
                Return claim("PTNO").ToString() = text
        End Select
    End Function

    Private Sub ShowClaims(ByVal claims As DataTable)
        ' The repeater and the grid are bound to the same table, so the grid's row indexes and
        ' data keys line up with what btnGenerate_Click reads.
        rptClaimResults.DataSource = claims
        rptClaimResults.DataBind()
        grdBatch.DataSource = claims
        grdBatch.DataBind()
        DivNoContent.InnerText = If(claims.Rows.Count = 0, "No bills found for the given search.", "")
        ' Each count goes into its div and into a hidden input; rows with a Verify value other
        ' than these three appear only in the total.
        ShowCount(divHigReq, hdnpartial, CountStatus(claims, "Partially Verified"))
        ShowCount(divLowReq, hdnverified, CountStatus(claims, "Verified"))
        ShowCount(divFullReq, hdnnonverified, CountStatus(claims, "Non Verified"))
        ShowCount(divtotReq, hdntot, claims.Rows.Count)
        hdnSubtype.Value = rdSubtype.SelectedValue
    End Sub

    ''' <summary>
    ''' Exact, case-sensitive comparison with the Verify column.
    ''' </summary>
    Private Shared Function CountStatus(ByVal claims As DataTable, ByVal status As String) As Integer
        Dim count As Integer = 0
        For Each claim As DataRow In claims.Rows
            If claim("Verify").ToString() = status Then count += 1
        Next
        Return count
    End Function

    Private Shared Sub ShowCount(ByVal box As HtmlGenericControl, ByVal field As HtmlInputHidden, ByVal count As Integer)
        box.InnerText = count.ToString(CultureInfo.InvariantCulture)
        ' The hidden input gets the same invariant-culture text as the div.
        field.Value = box.InnerText
    End Sub

    ' The names and codes of the TPAs, insurances and customers in the claims, for the lookups of
    ' the search form, keyed by the class of the hidden input that takes the chosen code.
    Private Sub RegisterLookups()
        ' The lookups cover every claim in the file, batched or not and of any subtype.
        Dim claims As DataTable = LoadClaims().Tables("Claim")
        Dim lookups As New Dictionary(Of String, Object) From {
            {"TPACODE", Lookup(claims, "TPA", "TPCODE")},
            {"INSCODE", Lookup(claims, "Insurance", "INSURANCECODE")},
            {"CUSTCODE", Lookup(claims, "Customer", "CUCODE")}}
        ' Defines a global ClaimLookups object, for example
        ' {"TPACODE":[{"label":"name","code":"code"}],...}, one list of label and code pairs for
        ' each key.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "lookups", "var ClaimLookups = " & New JavaScriptSerializer().Serialize(lookups) & ";", True)
    End Sub

    Private Shared Function Lookup(ByVal claims As DataTable, ByVal nameColumn As String, ByVal codeColumn As String) As List(Of Dictionary(Of String, String))
        Dim items As New List(Of Dictionary(Of String, String))
        Dim codes As New HashSet(Of String)
        For Each claim As DataRow In claims.Rows
            ' HashSet.Add returns False for a code already seen, so each code appears once, in
            ' order of first appearance, with the name from its first row: codes T1 "A", T1 "B",
            ' T2 "C" give A/T1 and C/T2.
            If codes.Add(claim(codeColumn).ToString()) Then
                items.Add(New Dictionary(Of String, String) From {{"label", claim(nameColumn).ToString()}, {"code", claim(codeColumn).ToString()}})
            End If
        Next
        Return items
    End Function

    ' Shows the message as a browser alert, after an async postback too.
    Private Sub ShowMessage(ByVal message As String)
        ' JavaScriptStringEncode with True escapes quotes and line breaks and adds the surrounding
        ' quotes, so any message text stays a single string literal in the script.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "message", "alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");", True)
    End Sub

    Private Function DataFile() As String
        ' The ClaimsData setting is an application-relative path, and MapPath turns it into the
        ' file's physical path.
        Return Server.MapPath(WebConfigurationManager.AppSettings("ClaimsData"))
    End Function

    ' The claims data, read from its file once a request.
    Private Function LoadClaims() As DataSet
        ' A batch added in btnGenerate_Click is seen by any later call in the same request,
        ' because all of them share this one DataSet.
        If claimsData Is Nothing Then
            claimsData = New DataSet()
            claimsData.ReadXml(DataFile())
        End If
        Return claimsData
    End Function

End Class
