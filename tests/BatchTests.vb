Imports System.Data
Imports Xunit

<Collection("Site")>
Public Class BatchTests
    Private ReadOnly site As Site

    ''' <summary>
    ''' Each test gets a new instance of this class, and the constructor copies the shipped claims
    ''' data back over the site's data file. That is why every test's first batch is number 1 and
    ''' why no test sees another test's batches.
    ''' </summary>
    Public Sub New(site As Site)
        Me.site = site
        site.ResetData()
    End Sub

    ''' <summary>
    ''' Opens a fresh page and searches every shipped bill date with the subtype radio set to the
    ''' given letter, such as "S" or "R".
    ''' </summary>
    Private Shared Function SearchAll(type As String) As PageForm
        Return PageForm.SearchAll("rdSubtype", type)
    End Function

    Private Shared Sub CreateBatch(page As PageForm, ParamArray bills As String())
        ' Flattens the bills into name/value pairs for Post. ("B1001", "B1003") becomes {box1,
        ' "on", box2, "on"}. TickBox reads the page's current Html, so each bill must be in the
        ' batch grid of the last response. After the post, Html holds the new response.
        page.Post("btnGenerate", bills.SelectMany(Function(bill) {page.TickBox(bill), "on"}).ToArray())
    End Sub

    ''' <summary>
    ''' Reads the data file from disk instead of through the page, so the assertions check what was
    ''' actually stored.
    ''' </summary>
    Private Function StoredData() As DataSet
        Dim data As New DataSet()
        data.ReadXml(site.DataFile)
        Return data
    End Function

    <Fact>
    Public Sub TickedClaimsBecomeOneBatch()
        Dim page As PageForm = SearchAll("S")
        CreateBatch(page, "B1001", "B1003")
        Dim data As DataSet = StoredData()
        Dim batch As DataRow = Assert.Single(data.Tables("Batch").Rows.Cast(Of DataRow)())
        ' Compares all five batch fields as one array, so a failure shows them together. The batch
        ' date is today because the batch is dated when it is created.
        Assert.Equal({"1", Date.Today.ToString("yyyy-MM-dd"), "S", "2", "681.25"},
                     {batch("BatchNo").ToString(), CDate(batch("BatchDate")).ToString("yyyy-MM-dd"), batch("SubType").ToString(), batch("ClaimCount").ToString(), batch("TotalCredit").ToString()})
        Assert.Equal({"B1001", "B1003"}, data.Tables("Claim").Rows.Cast(Of DataRow)().Where(Function(c) Not c.IsNull("BatchNo")).Select(Function(c) c("OPNO").ToString()))
        ' The response lists the remaining submission claims: the ten shown before, minus the two
        ' that were batched.
        Assert.Equal({"B1002", "B1004", "B1006", "B1007", "B1009", "B1010", "B1012", "B1014"}, page.Bills())
        Assert.Equal("Batch 1 created with 2 claims.", page.Message())
    End Sub

    <Fact>
    Public Sub NothingTickedStoresNothing()
        Dim page As PageForm = SearchAll("S")
        Dim before As String = IO.File.ReadAllText(site.DataFile)
        ' Presses Create Batch with no box ticked. The data file is then compared as text with its
        ' earlier content, so any write at all fails the test.
        page.Post("btnGenerate")
        Assert.Equal("Please tick at least one claim to create a batch.", page.Message())
        Assert.Equal(before, IO.File.ReadAllText(site.DataFile))
        Assert.Equal(10, page.Bills().Length)
    End Sub

    <Fact>
    Public Sub BatchNumbersFollowOneAnother()
        Dim page As PageForm = SearchAll("S")
        CreateBatch(page, "B1002")
        ' This second call reads box names from the first call's response, which no longer lists
        ' B1002.
        CreateBatch(page, "B1004", "B1006")
        Assert.Equal("Batch 2 created with 2 claims.", page.Message())
        Assert.Equal({"1", "2"}, StoredData().Tables("Batch").Rows.Cast(Of DataRow)().Select(Function(b) b("BatchNo").ToString()))
    End Sub

    <Fact>
    Public Sub ClaimBatchedFromAnotherPageStaysInItsBatch()
        Dim first As PageForm = SearchAll("S")
        Dim second As PageForm = SearchAll("S")
        CreateBatch(first, "B1001")
        ' The second page loaded before B1001 was batched, so its form still offers B1001. The
        ' server leaves B1001 in batch 1 and puts only B1003 in batch 2, hence "1 claims".
        CreateBatch(second, "B1001", "B1003")
        Assert.Equal("Batch 2 created with 1 claims.", second.Message())
        Dim data As DataSet = StoredData()
        Assert.Equal({"B1001 1", "B1003 2"}, data.Tables("Claim").Rows.Cast(Of DataRow)().Where(Function(c) Not c.IsNull("BatchNo")).Select(Function(c) c("OPNO").ToString() & " " & c("BatchNo").ToString()))
        Assert.Equal({"1", "1"}, data.Tables("Batch").Rows.Cast(Of DataRow)().Select(Function(b) b("ClaimCount").ToString()))
    End Sub

    <Fact>
    Public Sub BatchedClaimShowsUnderNeitherType()
        Dim page As PageForm = SearchAll("R")
        CreateBatch(page, "B1008")
        ' B1008 is a resubmission claim. Once batched, it must be missing from the response and
        ' from fresh searches of both subtypes.
        Assert.DoesNotContain("B1008", page.Bills())
        Assert.DoesNotContain("B1008", SearchAll("R").Bills())
        Assert.DoesNotContain("B1008", SearchAll("S").Bills())
    End Sub
End Class
