' Opens and posts the page on the site that "./site.sh test" starts; SITE_URL is the page's address.
Public Class PageTests

    ''' <summary>
    ''' Empty when SITE_URL is unset, and then every request below fails.
    ''' </summary>
    Private Shared ReadOnly PageUrl As String = Environment.GetEnvironmentVariable("SITE_URL")
    Private Shared ReadOnly Client As New HttpClient()

    <Fact>
    Public Sub OpeningAnIssueShowsItsHeaderAndChildLines()
        PutIssue("T-OPEN")
        Dim page As String = Client.GetStringAsync(PageUrl & "?IssueNo=T-OPEN").Result
        ' The header boxes must render the stored values, with the issue date in day/month/year
        ' form, and both child lines must show with their formatted expiry dates.
        For Each expected As String In {"value=""T-OPEN""", "value=""01/12/2026""", "value=""Main Theatre""", "value=""Dressing Kit""", "Gauze Swab", "30/06/2027", "Crepe Bandage", "15/01/2028"}
            Assert.Contains(expected, page)
        Next
        ' The last serial cell must read 2, which shows that row_number counted both unmarked
        ' lines.
        Assert.Matches("<td style=""width: 2%;"">\s*2\s*</td>", page)
    End Sub

    <Fact>
    Public Sub AMissingOrUnknownIssueShowsEmptyBoxesAndNoLines()
        ' Covers both a missing query string and a number with no row, and neither may render a
        ' row checkbox.
        For Each query As String In {"", "?IssueNo=T-NONE"}
            Dim page As String = Client.GetStringAsync(PageUrl & query).Result
            Assert.Contains("<input type=""text"" readonly=""ReadOnly"" name=""txtIssueno""", page)
            Assert.DoesNotContain("chkmarkchild", page)
        Next
    End Sub

    <Fact>
    Public Sub SavingMarksTheCheckedLineAndHidesIt()
        PutIssue("T-MARK")
        Dim page As String = Save("T-MARK", True)
        ' Only the first line, IT001, may become marked.
        Assert.Equal("IT001", MarkedItems("T-MARK"))
        Assert.DoesNotContain("Gauze Swab", page)
        Assert.Contains("Crepe Bandage", page)
        Assert.Contains("1 item(s) marked and saved.", page)
    End Sub

    <Fact>
    Public Sub SavingWithNothingCheckedStoresNothing()
        PutIssue("T-SKIP")
        Dim page As String = Save("T-SKIP", False)
        ' string_agg over no rows yields NULL, and Convert.ToString turns the resulting DBNull
        ' into "".
        Assert.Equal("", MarkedItems("T-SKIP"))
        Assert.Contains("Please select at least one item to mark.", page)
    End Sub

    ' Opens the issue's page, then posts its form back with Save pressed and the first row checked or not.
    Private Shared Function Save(ByVal issueNo As String, ByVal checkFirstRow As Boolean) As String
        Dim url As String = PageUrl & "?IssueNo=" & issueNo
        Dim fields As New Dictionary(Of String, String)
        ' Every hidden input is copied, including the page state and each row's key fields, so the
        ' postback rebuilds the same rows. An input without a value attribute is sent as "".
        For Each input As Match In Regex.Matches(Client.GetStringAsync(url).Result, "<input [^>]*type=""hidden""[^>]*>")
            fields(Regex.Match(input.Value, "name=""([^""]*)""").Groups(1).Value) = Regex.Match(input.Value, "value=""([^""]*)""").Groups(1).Value
        Next
        ' The name is the one the test posts for the first repeater row's checkbox; an unchecked
        ' box is simply left out of the form.
        If checkFirstRow Then fields("RptChildItemDetails$ctl01$chkmarkchild") = "on"
        fields("BtnSave") = " Save "
        Using response As HttpResponseMessage = Client.PostAsync(url, New FormUrlEncodedContent(fields)).Result
            Return response.EnsureSuccessStatusCode().Content.ReadAsStringAsync().Result
        End Using
    End Function

    ' Puts the issue into the database anew, with two child lines that are not marked.
    Private Shared Sub PutIssue(ByVal issueNo As String)
        ' Deleting before inserting lets each test run again from two unmarked lines. Each
        ' @IssueNo occurrence uses the one parameter, and the batch returns no value.
        QueryIssue("DELETE FROM kit_issue_child WHERE issue_no = @IssueNo; DELETE FROM kit_issue WHERE issue_no = @IssueNo; " &
            "INSERT INTO kit_issue VALUES (@IssueNo, '2026-12-01 10:30', 'Main Theatre', 'Dressing Kit'); " &
            "INSERT INTO kit_issue_child VALUES (@IssueNo, 'KI', @IssueNo, 1, 'IT001', 1, 'Gauze Swab', 'Consumables', 'B12', '2027-06-30', 10, 2.50), " &
            "(@IssueNo, 'KI', @IssueNo, 2, 'IT002', 1, 'Crepe Bandage', 'Consumables', 'B77', '2028-01-15', 2, 45.00)", issueNo)
    End Sub

    ' The item codes of the issue's marked lines, comma-separated.
    Private Shared Function MarkedItems(ByVal issueNo As String) As String
        Return Convert.ToString(QueryIssue("SELECT string_agg(it_code, ',' ORDER BY it_code) FROM kit_issue_child WHERE issue_no = @IssueNo AND itc_marked", issueNo))
    End Function

    ' Runs the SQL on the site's database with @IssueNo set, and returns its first value.
    Private Shared Function QueryIssue(ByVal sql As String, ByVal issueNo As String) As Object
        Using con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Stores").ConnectionString)
            con.Open()
            Using cmd As New NpgsqlCommand(sql, con)
                cmd.Parameters.AddWithValue("IssueNo", issueNo)
                ' ExecuteScalar returns the first column of the first row, or Nothing when the SQL
                ' yields no rows.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Class
