Imports Xunit

<Collection("Site")>
Public Class PageTests
    Public Sub New(site As Site)
        site.ResetData()
    End Sub

    <Fact>
    Public Sub PageOpensWithTheSearchFormTheClaimsTableAndTheFooter()
        Dim page As New PageForm()
        ' Several entries are exact markup, such as " &nbsp;IP" and the Amount header with its
        ' width. Any change to spacing, entities or attributes in the static markup fails this
        ' test.
        For Each text As String In {"TPA Name", "Insurance", "Customer", "Bill From", "To ", "Search ", "Type: ",
                                    "Patient ID", "Patient Name", "Bill #", "Submission", "Resubmission", " &nbsp;IP",
                                    " &nbsp;Pharmacy", " &nbsp;OP", " &nbsp;Billing", "Search [Alt+R]", "Clear [Alt+C]",
                                    "id=""tblClaimResults""", "<th style=""width: 6%;"" align=""right"">Amount</th>",
                                    "Partially Verified", "Non Verified", "Total Claims", "Select All", "Create Batch"}
            Assert.Contains(text, page.Html)
        Next
        Assert.Contains("txtSearch", page.Html)
        ' A first request lists no claims, so all four counts are zero.
        Assert.Equal("0 0 0 0", page.Counts())
    End Sub

    <Fact>
    Public Sub TheSiteServesNeitherTheClaimsDataNorTheBuild()
        Using client As New Net.Http.HttpClient()
            ' Both the claims data and the compiled assembly must answer 404 over HTTP.
            For Each file As String In {"App_Data/Claims.xml", "bin/App.dll"}
                Assert.Equal(Net.HttpStatusCode.NotFound, client.GetAsync("http://127.0.0.1:" & Site.Port & "/" & file).Result.StatusCode)
            Next
        End Using
    End Sub
End Class
