Imports System.Diagnostics
Imports System.IO
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Starts the site as the README does (start.sh), on its own port and on a copy of the site, so
' that the tests change nothing in the checkout; stops it after the last test.
Public Class Site
    Implements IDisposable

    Public Const Port As Integer = 8090
    Public Shared ReadOnly Url As String = "http://127.0.0.1:" & Port & "/Insurance/SubmissionClaims.aspx"
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "claims-site-tests")
    Private ReadOnly repository As String
    Private ReadOnly server As Process

    Public Sub New()
        repository = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(repository, "start.sh"))
            repository = Path.GetDirectoryName(repository.TrimEnd("/"c))
        Loop
        If Directory.Exists(Root) Then Directory.Delete(Root, True)
        Dim start As New ProcessStartInfo("bash", "start.sh") With {.WorkingDirectory = repository}
        start.Environment("PORT") = Port.ToString()
        start.Environment("SITE") = Root
        server = Process.Start(start)
        Using client As New HttpClient()
            Dim waited As Stopwatch = Stopwatch.StartNew()
            Do
                Threading.Thread.Sleep(1000)
                Try
                    If client.GetAsync(Url).Result.IsSuccessStatusCode Then Exit Do
                Catch ex As AggregateException
                End Try
            Loop While waited.Elapsed < TimeSpan.FromMinutes(3)
        End Using
    End Sub

    Public ReadOnly Property DataFile As String
        Get
            Return Path.Combine(Root, "App_Data", "Claims.xml")
        End Get
    End Property

    ' Puts the shipped claims data back, before each test.
    Public Sub ResetData()
        File.Copy(Path.Combine(repository, "src", "App_Data", "Claims.xml"), DataFile, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill(True)
    End Sub
End Class

<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class

' The page as a browser without scripts uses it: each post sends the whole form back (a full
' postback), with the given fields changed, and as if the given button were pressed.
Public Class PageForm
    Public Const Prefix As String = "ctl00$DoctorContentPlaceHolder$"
    Private Shared ReadOnly client As New HttpClient()
    Public Property Html As String

    Public Sub New()
        Html = client.GetStringAsync(Site.Url).Result
    End Sub

    Public Sub Post(button As String, ParamArray changes As String())
        Dim form As Dictionary(Of String, String) = Fields()
        For i As Integer = 0 To changes.Length - 1 Step 2
            form(Prefix & changes(i)) = changes(i + 1)
        Next
        form(Prefix & button) = ""
        Dim response As HttpResponseMessage = client.PostAsync(Site.Url, New FormUrlEncodedContent(form)).Result
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.IsSuccessStatusCode, Html)
    End Sub

    Public Sub Search(ParamArray changes As String())
        Post("btnNewSearch", changes)
    End Sub

    ' A new page searched over all the shipped bill dates, November and December 2026.
    Public Shared Function SearchAll(ParamArray changes As String()) As PageForm
        Dim page As New PageForm()
        page.Search({"FDate", "01 Nov 2026", "TDate", "31 Dec 2026"}.Concat(changes).ToArray())
        Return page
    End Function

    ' What the form sends: text and hidden inputs, ticked boxes and radios, chosen options.
    Private Function Fields() As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input([^>]*)>")
            Dim type As String = Attribute(input.Value, "type")
            If type = "submit" OrElse type = "button" Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not input.Value.Contains("checked") Then Continue For
            If Attribute(input.Value, "name") <> "" Then form(Attribute(input.Value, "name")) = Attribute(input.Value, "value")
        Next
        For Each list As Match In Regex.Matches(Html, "<select name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim chosen As Match = Regex.Match(list.Groups(2).Value, "<option selected=""selected"" value=""([^""]*)""")
            If Not chosen.Success Then chosen = Regex.Match(list.Groups(2).Value, "<option value=""([^""]*)""")
            form(list.Groups(1).Value) = chosen.Groups(1).Value
        Next
        Return form
    End Function

    Private Shared Function Attribute(tag As String, name As String) As String
        Return Net.WebUtility.HtmlDecode(Regex.Match(tag, "\s" & name & "=""([^""]*)""").Groups(1).Value)
    End Function

    Public Function InputValue(id As String) As String
        Return Attribute(Regex.Match(Html, "<input[^>]*id=""[^""]*" & id & """[^>]*>").Value, "value")
    End Function

    ' The bill numbers of the listed claims, in the claims table's order.
    Public Function Bills() As String()
        Return Regex.Matches(Html, "hidBillNO"" [^>]*value=""([^""]*)""").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ' The bill numbers in the batch grid, whose rows carry the boxes to tick.
    Public Function GridBills() As String()
        Return Regex.Matches(Html, "hidBillNoV"" [^>]*value=""([^""]*)""").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ' The count boxes: partially verified, verified, non verified, total.
    Public Function Counts() As String
        Return String.Join(" ", {"divHigReq", "divLowReq", "divFullReq", "divtotReq"}.Select(
            Function(id) Regex.Match(Html, "id=""" & id & """[^>]*>\s*([^<]*?)\s*<").Groups(1).Value))
    End Function

    Public Function NoContent() As String
        Return Regex.Match(Html, "id=""[^""]*DivNoContent""[^>]*>\s*([^<]*?)\s*<").Groups(1).Value
    End Function

    ' The name of the box that ticks the claim with the given bill # in the batch grid.
    Public Function TickBox(bill As String) As String
        Return Regex.Match(Html, "grdBatch\$(ctl\d+)\$hidBillNoV"" [^>]*value=""" & bill & """").Result("grdBatch$$$1$$chkClaims")
    End Function

    Public Function Message() As String
        Return Regex.Match(Html, "alert\(""([^""]*)""\)").Groups(1).Value
    End Function
End Class
