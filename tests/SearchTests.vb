Imports System.Globalization
Imports Xunit

<Collection("Site")>
Public Class SearchTests
    Public Sub New(site As Site)
        site.ResetData()
    End Sub

    <Fact>
    Public Sub SearchListsTheMatchingClaimsWithTheirCounts()
        ' These are TP01 claims with the OP and Pharmacy boxes ticked.
        Dim page As PageForm = PageForm.SearchAll("hidTPACode", "TP01", "chkOP", "on", "chkPharmacy", "on")
        Assert.Equal({"B1001", "B1007", "B1012"}, page.Bills())
        ' The claims table and the batch grid must list the same bills in the same order.
        Assert.Equal(page.Bills(), page.GridBills())
        ' The order is partially verified, verified, non verified, total: 1 + 2 + 0 = 3.
        Assert.Equal("1 2 0 3", page.Counts())
        ' The hidden inputs must carry the same four counts as the visible boxes.
        Assert.Equal({"1", "2", "0", "3"}, {page.InputValue("hdnpartial"), page.InputValue("hdnverified"), page.InputValue("hdnnonverified"), page.InputValue("hdntot")})
        Assert.Contains("<td align=""center"" style=""width:5px;"">3</td>", page.Html)
        Assert.Contains("188.40", page.Html)
        ' The row's class and id must keep their leading spaces and the row number, here 3.
        Assert.Contains("class=' ClaimPartiallyVerified' id=' SelectedClaimRow3'", page.Html)
    End Sub

    <Fact>
    Public Sub ClearPutsTheFirstRequestStateBack()
        Dim first As New PageForm()
        ' Uses the invariant culture, so the month is always English, as in "05 Nov 2026".
        Dim today As String = Date.Today.ToString("dd MMM yyyy", CultureInfo.InvariantCulture)
        Assert.Equal({today, today, "S"}, {first.InputValue("FDate"), first.InputValue("TDate"), first.InputValue("hdnSubtype")})
        Dim page As PageForm = PageForm.SearchAll("hidTPACode", "TP01", "Div_TPAName", "Apex Health TPA", "txtSearch", "PT1001", "rdSubtype", "R", "chkIp", "on")
        ' Clear must restore the first request's state: today's dates, empty TPA fields, subtype
        ' S, IP unticked and no no-bills message.
        page.Post("btnNewClear")
        Assert.Empty(page.Bills())
        Assert.Equal("0 0 0 0", page.Counts())
        Assert.Equal({today, today, "", "", "S"}, {page.InputValue("FDate"), page.InputValue("TDate"), page.InputValue("hidTPACode"), page.InputValue("Div_TPAName"), page.InputValue("hdnSubtype")})
        Assert.DoesNotMatch("chkIp""[^>]*checked", page.Html)
        Assert.Equal("", page.NoContent())
    End Sub

    <Theory>
    <InlineData("hidTPACode", "TP02", "B1003 B1004 B1014")>
    <InlineData("hidInsCode", "IN03", "B1004 B1006 B1009")>
    <InlineData("hidcustCode", "CU02", "B1002 B1009 B1012 B1014")>
    <InlineData("chkBilling", "on", "B1004 B1009 B1014")>
    Public Sub EachFilterKeepsOnlyItsClaims(field As String, value As String, bills As String)
        ' Each filter is applied alone over the full date range.
        Assert.Equal(bills, String.Join(" ", PageForm.SearchAll(field, value).Bills()))
    End Sub

    <Fact>
    Public Sub BothBillDatesAreIncluded()
        Dim page As New PageForm()
        ' Bills dated exactly 05 Nov and 01 Dec are listed, so both ends of the range count.
        page.Search("FDate", "05 Nov 2026", "TDate", "01 Dec 2026")
        Assert.Equal({"B1002", "B1003", "B1004", "B1006", "B1007"}, page.Bills())
    End Sub

    <Theory>
    <InlineData("PatientNo", "PT1001", "B1001 B1004")>
    <InlineData("PatientName", "mathew", "B1002 B1009 B1014")>
    <InlineData("BillNo", "B1010", "B1010")>
    Public Sub SearchTextMatchesTheChosenField(searchField As String, text As String, bills As String)
        ' ddlSearch chooses which field the search text is matched against.
        Assert.Equal(bills, String.Join(" ", PageForm.SearchAll("ddlSearch", searchField, "txtSearch", text).Bills()))
    End Sub

    <Fact>
    Public Sub ResubmissionListsOnlyResubmittedClaims()
        Dim page As PageForm = PageForm.SearchAll("rdSubtype", "R")
        Assert.Equal({"B1005", "B1008", "B1011", "B1013"}, page.Bills())
        Assert.Equal("R", page.InputValue("hdnSubtype"))
    End Sub

    <Fact>
    Public Sub NoMatchSaysSoAndListsNothing()
        ' Text with quotes and an OR clause must be matched as plain text. It finds nothing rather
        ' than every claim, and the no-bills message is shown.
        Dim page As PageForm = PageForm.SearchAll("ddlSearch", "PatientName", "txtSearch", "x' OR '1'='1")
        Assert.Empty(page.Bills())
        Assert.Empty(page.GridBills())
        Assert.Equal("0 0 0 0", page.Counts())
        Assert.Equal("No bills found for the given search.", page.NoContent())
    End Sub
End Class
