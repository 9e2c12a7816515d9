''' <summary>
''' Shows one kit issue, picked by the IssueNo query-string value, as read-only header boxes above a
''' repeater of its child lines that are not yet marked, and lets the user tick lines and save them
''' as marked. The first request fills the header and binds the repeater, both through QueryIssue. A
''' Save postback reads the ticked rows and updates each one by the keys held in its hidden fields.
''' It then rebinds the repeater so the saved lines drop out, and reports the outcome through
''' ShowMessage.
''' </summary>
Public Class Indent_DeptIssueKitMarkingDetails
    Inherits Page

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents ScriptManager1 As ScriptManager
    Protected WithEvents divLoadMessage As UpdateProgress
    Protected WithEvents UpdatePanel1 As UpdatePanel
    Protected WithEvents txtIssueno As TextBox
    Protected WithEvents txtIssuedate As TextBox
    Protected WithEvents txtOutlet As TextBox
    Protected WithEvents txtKitname As TextBox
    Protected WithEvents RptChildItemDetails As Repeater
    Protected WithEvents BtnSave As Button

    Private ReadOnly Property ConnectionString As String
        Get
            ' Read from configuration on every access, so the page and the test helpers reach the
            ' same database through the "Stores" entry.
            Return ConfigurationManager.ConnectionStrings("Stores").ConnectionString
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Binding only on the first request keeps the repeater rows and their posted ticks in
        ' place for BtnSave_Click, because rebinding here on a postback would rebuild the rows
        ' first.
        If IsPostBack Then Return
        Dim issue As DataTable = QueryIssue("SELECT issue_no, to_char(issue_date, 'DD/MM/YYYY') AS issue_date, outlet, kit_name FROM kit_issue WHERE issue_no = @IssueNo")
        ' An unknown or missing issue returns no row, so the boxes stay empty; the child query
        ' then finds no lines either.
        If issue.Rows.Count > 0 Then
            txtIssueno.Text = issue.Rows(0)("issue_no")
            txtIssuedate.Text = issue.Rows(0)("issue_date")
            txtOutlet.Text = issue.Rows(0)("outlet")
            txtKitname.Text = issue.Rows(0)("kit_name")
        End If
        BindChildItems()
    End Sub

    Protected Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
        ' Every repeater item must contain a chkmarkchild checkbox, because CType of a missing
        ' control gives Nothing and reading Checked on it would throw.
        Dim checkedItems As List(Of RepeaterItem) = RptChildItemDetails.Items.Cast(Of RepeaterItem)().Where(Function(item) CType(item.FindControl("chkmarkchild"), HtmlInputCheckBox).Checked).ToList()
        If checkedItems.Count = 0 Then
            ShowMessage("Please select at least one item to mark.")
            Return
        End If
        ' One connection serves all the updates, which run in repeater order, one UPDATE per
        ' ticked row.
        Using con As New NpgsqlConnection(ConnectionString)
            con.Open()
            For Each item As RepeaterItem In checkedItems
                Using cmd As New NpgsqlCommand("UPDATE kit_issue_child SET itc_marked = true WHERE itc_doctype = @DocType AND itc_docno = @DocNo AND itc_slno = @ItcSlno AND it_code = @ItCode AND imc_slno = @SicSlno", con)
                    cmd.Parameters.AddWithValue("DocType", CType(item.FindControl("hidDocType"), HtmlInputHidden).Value)
                    cmd.Parameters.AddWithValue("DocNo", CType(item.FindControl("hidDocNo"), HtmlInputHidden).Value)
                    ' The two serial-number fields must hold integer text, or CInt throws before
                    ' the update runs.
                    cmd.Parameters.AddWithValue("ItcSlno", CInt(CType(item.FindControl("hidItcSlno"), HtmlInputHidden).Value))
                    cmd.Parameters.AddWithValue("ItCode", CType(item.FindControl("hidItCode"), HtmlInputHidden).Value)
                    cmd.Parameters.AddWithValue("SicSlno", CInt(CType(item.FindControl("hidSicSlno"), HtmlInputHidden).Value))
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        ' The rebind drops the lines just saved through NOT itc_marked and renumbers the rest. If
        ' two lines are shown and the first is saved, the remaining line gets Slno 1.
        BindChildItems()
        ' The count is of ticked rows, not of rows the UPDATEs actually changed.
        ShowMessage(checkedItems.Count & " item(s) marked and saved.")
    End Sub

    Private Sub BindChildItems()
        ' row_number gives a display serial 1..n over the unmarked lines only, in the same order
        ' as the final ORDER BY.
        RptChildItemDetails.DataSource = QueryIssue("SELECT row_number() OVER (ORDER BY itc_slno, imc_slno) AS Slno, itc_desc, it_code, imc_slno, mcc_desc, itc_batchno, to_char(itd_expdate, 'DD/MM/YYYY') AS itd_expdate, sin_qty, itn_mrp, itc_doctype, itc_docno, itc_slno FROM kit_issue_child WHERE issue_no = @IssueNo AND NOT itc_marked ORDER BY itc_slno, imc_slno")
        RptChildItemDetails.DataBind()
    End Sub

    ' Runs a query whose @IssueNo is the IssueNo of the page's query string ("" when it is missing).
    Private Function QueryIssue(ByVal sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New NpgsqlDataAdapter(sql, ConnectionString)
            adapter.SelectCommand.Parameters.AddWithValue("IssueNo", If(Request.QueryString("IssueNo"), ""))
            ' Fill opens and closes the adapter's own connection, and the table columns take the
            ' SELECT aliases that the repeater template binds to.
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' Shows the message in divMessage after a full postback or the UpdatePanel's partial one.
    Private Sub ShowMessage(ByVal message As String)
        ' The message is placed inside a single-quoted script string, and the fixed key "message"
        ' allows one such script per response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "message", "var div = document.getElementById('divMessage'); div.innerHTML = '" & message & "'; div.style.display = 'block';", True)
    End Sub

End Class
