''' <summary>
''' Builds the criteria form for one report, chosen by the Report query string, and stores delivery
''' schedules for it. On the first request Page_Load reads that report's row from the Reports table
''' and shows only the sections whose columns are set. It copies the criterion names into labels and
''' hidden inputs, then fills each list and grid through Fill, which runs the row's own query
''' through Execute. ShowSection only ever reveals a section, so a section it leaves alone keeps the
''' markup's own style. Save inserts a ReportSchedules row for the same report through Execute and
''' answers with a startup script registered on the update panel.
''' </summary>
Public Class Laundry_Reports_ReportForm
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents ScriptManager1 As ScriptManager
    Protected WithEvents UpdatePanel As UpdatePanel
    Protected WithEvents txtScheduleTime As HtmlInputText
    Protected WithEvents txtRequestUrl As HtmlTextArea
    Protected WithEvents txtMailTo As HtmlInputText
    Protected WithEvents txtMailCc As HtmlInputText
    Protected WithEvents txtMailBcc As HtmlInputText
    Protected WithEvents btnSave As HtmlInputSubmit
    Protected WithEvents btnCancel As HtmlInputButton
    Protected WithEvents lblbaner As HtmlGenericControl
    Protected WithEvents lblTbl1 As Label
    Protected WithEvents ddlTbl1 As DropDownList
    Protected WithEvents lblText As Label
    Protected WithEvents txtValue As TextBox
    Protected WithEvents lblTbl2 As Label
    Protected WithEvents ddlTbl2 As DropDownList
    Protected WithEvents divCombo1 As HtmlGenericControl
    Protected WithEvents txtfrm As HtmlInputText
    Protected WithEvents txtto As HtmlInputText
    Protected WithEvents chkPending As HtmlInputCheckBox
    Protected WithEvents LBLPendingOnly As Label
    Protected WithEvents RowforPendingUI As HtmlTableRow
    Protected WithEvents divdate As HtmlGenericControl
    Protected WithEvents lblTextHide As Label
    Protected WithEvents txtValueHide As TextBox
    Protected WithEvents lblText1 As Label
    Protected WithEvents txtValue1 As TextBox
    Protected WithEvents divTextBox As HtmlGenericControl
    Protected WithEvents grdList As DataGrid
    Protected WithEvents criteria1 As HtmlGenericControl
    Protected WithEvents grdcriteria1 As HtmlGenericControl
    Protected WithEvents img2 As HtmlImage
    Protected WithEvents grdList1 As DataGrid
    Protected WithEvents criteria2 As HtmlGenericControl
    Protected WithEvents gridcriteria2 As HtmlGenericControl
    Protected WithEvents hidgridname2 As HtmlInputHidden
    Protected WithEvents hidgridname As HtmlInputHidden
    Protected WithEvents hidComboname1 As HtmlInputHidden
    Protected WithEvents hidComboname2 As HtmlInputHidden
    Protected WithEvents hidTextBox As HtmlInputHidden
    Protected WithEvents hidTextBox1 As HtmlInputHidden
    Protected WithEvents btnPreview As HtmlInputButton
    Protected WithEvents btnClose As HtmlInputButton
    Protected WithEvents form1 As HtmlForm

    ' Opens the form of the report that the query string names, with the criteria that it takes.
    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The form is built from the database once; postbacks such as Save skip all of it and rely
        ' on the controls' own state, so the queries are not run again.
        If IsPostBack Then Return
        ' Hands the date limits and the report server address from the app settings to the client
        ' script as global variables; the final True wraps the text in a script element.
        ClientScript.RegisterClientScriptBlock(Me.GetType(), "ReportSettings", String.Format("var MinDate = '{0}', MaxDate = '{1}', ReportServer = '{2}';",
            ConfigurationManager.AppSettings("ReportMinDate"), ConfigurationManager.AppSettings("ReportMaxDate"), ConfigurationManager.AppSettings("ReportServerUrl")), True)
        btnPreview.Attributes("onclick") = "Preview()"
        btnClose.Attributes("onclick") = "window.close()"
        ' The query string value is bound as a parameter; an id that matches no row gives an empty
        ' table, and the page keeps only what the markup shows, with empty lists and grids.
        Dim reports As DataTable = Execute("SELECT * FROM Reports WHERE ReportId = ?", Request.QueryString("Report"))
        If reports.Rows.Count = 0 Then Return
        Dim report As DataRow = reports.Rows(0)
        lblbaner.InnerText = report("Title")
        ' The flag columns are compared with 1, so any other number, 0 included, leaves the
        ' section as the markup has it.
        ShowSection(divdate, report("HasDateRange") = 1)
        ' Unlike the divs, this row is toggled with Visible, so when it is false the pending check
        ' box is not rendered at all.
        RowforPendingUI.Visible = report("HasPendingOnly") = 1
        ' A report with either list gets the combo section, and the text section then stays hidden
        ' even if a text name is set: a row with List1Name and TextName both set shows divCombo1
        ' only.
        Dim hasList As Boolean = Not IsDBNull(report("List1Name")) OrElse Not IsDBNull(report("List2Name"))
        ShowSection(divCombo1, hasList)
        ShowSection(divTextBox, Not hasList AndAlso (Not IsDBNull(report("TextName")) OrElse Not IsDBNull(report("Text1Name"))))
        ShowSection(grdcriteria1, Not IsDBNull(report("Grid1Name")))
        ShowSection(gridcriteria2, Not IsDBNull(report("Grid2Name")))
        ' A null column becomes an empty string here, so a report without that criterion leaves
        ' its hidden input empty.
        hidComboname1.Value = report("List1Name").ToString()
        hidTextBox.Value = report("TextName").ToString()
        hidComboname2.Value = report("List2Name").ToString()
        hidTextBox1.Value = report("Text1Name").ToString()
        hidgridname.Value = report("Grid1Name").ToString()
        hidgridname2.Value = report("Grid2Name").ToString()
        lblTbl1.Text = hidComboname1.Value
        lblText.Text = hidTextBox.Value
        lblTbl2.Text = hidComboname2.Value
        ' lblTextHide gets the same text name as lblText, so both text labels show one caption.
        lblTextHide.Text = hidTextBox.Value
        lblText1.Text = hidTextBox1.Value
        ' Any query column may be null, and Fill then leaves that control unbound.
        Fill(ddlTbl1, report("List1Query"))
        Fill(ddlTbl2, report("List2Query"))
        Fill(grdList, report("Grid1Query"))
        Fill(grdList1, report("Grid2Query"))
    End Sub

    ' Save in the schedule dialog: stores the schedule, tells the user and closes the dialog.
    Private Sub btnSave_ServerClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.ServerClick
        ' The report id comes from the page's query string and the five values are stored as
        ' typed; this handler does not check the time or the addresses.
        Execute("INSERT INTO ReportSchedules (ReportId, ScheduleTime, RequestUrl, MailTo, MailCc, MailBcc) VALUES (?, ?, ?, ?, ?, ?)",
            Request.QueryString("Report"), txtScheduleTime.Value, txtRequestUrl.Value, txtMailTo.Value, txtMailCc.Value, txtMailBcc.Value)
        ' Registered on the update panel so the script runs after the partial postback; it is
        ' registered only if the insert did not throw.
        ScriptManager.RegisterStartupScript(UpdatePanel, UpdatePanel.GetType(), "ScheduleSaved", "alertMessage('The schedule is saved.'); ShowSchedule(false);", True)
    End Sub

    ''' <summary>
    ''' With show False nothing changes, so a section is hidden only by its markup's own style.
    ''' </summary>
    Private Shared Sub ShowSection(ByVal section As HtmlGenericControl, ByVal show As Boolean)
        If show Then
            section.Style("display") = "block"
            section.Style("visibility") = "visible"
        End If
    End Sub

    ' Binds a list or a grid to the rows (valuefield, displayfield) of its query.
    Private Sub Fill(ByVal control As Object, ByVal query As Object)
        ' A null query means the report has no such list or grid, so the control stays empty.
        If IsDBNull(query) Then Return
        ' Only list controls take named text and value columns; a DataGrid gets the whole table,
        ' so the grid queries choose their own columns.
        If TypeOf control Is ListControl Then
            control.DataTextField = "displayfield"
            control.DataValueField = "valuefield"
        End If
        ' control is typed Object, so these members resolve at run time.
        control.DataSource = Execute(query)
        control.DataBind()
    End Sub

    ' Runs SQL on the reports' database, its values bound to its ? parameters in order.
    Private Shared Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' The adapter's Fill opens and closes the connection itself, and Using disposes both when
        ' the table is returned or an error is thrown.
        Using connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("Laundry").ConnectionString),
              adapter As New SqliteDataAdapter(sql, connection)
            ' Parameters have no names, so they bind by position: the first value to the first ?,
            ' and so on; a call with no values, as from Fill, runs the SQL as it stands.
            For Each value As Object In values
                adapter.SelectCommand.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>
    ''' Returns the first grid's name that Page_Load put in the hidden input, empty when the report
    ''' has no first grid.
    ''' </summary>
    Protected Function GrdHead() As String
        Return hidgridname.Value
    End Function

    ''' <summary>
    ''' Same as GrdHead, for the second grid.
    ''' </summary>
    Protected Function GrdHead2() As String
        Return hidgridname2.Value
    End Function

End Class
