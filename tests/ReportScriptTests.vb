' The page's report script, run in Chromium: the date check, select all, Preview, Close, and the
' schedule dialog with Save storing the schedule in the database.
Public Class ReportScriptTests
    Implements IClassFixture(Of Browser)

    ''' <summary>
    ''' One Browser serves every test in the class, so each test begins with Open, which closes any
    ''' window that a previous test left open.
    ''' </summary>
    Private ReadOnly Browser As Browser

    Public Sub New(ByVal browser As Browser)
        Me.Browser = browser
    End Sub

    <Fact>
    Public Sub PreviewChecksTheDatesFirst()
        Browser.Open("CollectionReport")
        Assert.Equal("Select From Date", Browser.MessageOf("btnPreview"))
        ' The assertion below shows the field drops the non-digit x as it is typed.
        Browser.Find("txtfrm").SendKeys("06/1x0/2025")
        Assert.Equal("06/10/2025", Browser.Find("txtfrm").GetAttribute("value"))
        Browser.Find("txtto").SendKeys("06/01/2025")
        ' From 06/10 and To 06/01: the From date is later, so Preview shows the message and, as
        ' the last assertion checks, opens no window.
        Assert.Equal("From Date should be less than or equal To Date", Browser.MessageOf("btnPreview"))
        Assert.Single(Browser.Driver.WindowHandles)
    End Sub

    <Fact>
    Public Sub HeaderCheckBoxSelectsAndClearsItsGrid()
        Browser.Open("GarmentStatusReport")
        Browser.Driver.FindElement(By.CssSelector("#grdList #ChkSelect")).Click()
        ' Clicking grdList's header box checks its three rows and leaves grdList1's four alone;
        ' the two clicks below swap which grid is checked.
        Assert.Equal("True True True|False False False False", CheckedRows("grdList") & "|" & CheckedRows("grdList1"))
        Browser.Driver.FindElement(By.CssSelector("#grdList1 #ChkSelect")).Click()
        Browser.Driver.FindElement(By.CssSelector("#grdList #ChkSelect")).Click()
        Assert.Equal("False False False|True True True True", CheckedRows("grdList") & "|" & CheckedRows("grdList1"))
    End Sub

    ' Preview opens the report server with the report and the criteria that the user chose.
    <Fact>
    Public Sub PreviewSendsTheChosenCriteria()
        Browser.Open("CollectionReport")
        Browser.Find("txtfrm").SendKeys("06/01/2025")
        Browser.Find("txtto").SendKeys("06/10/2025")
        Browser.Find("chkPending").Click()
        Browser.Driver.FindElement(By.CssSelector("#ddlTbl1 option[value=L02]")).Click()
        Browser.Find("txtValue").SendKeys("B-1024")
        Browser.Driver.FindElement(By.CssSelector("#ddlTbl2 option[value=C002]")).Click()
        ' The report name comes first, then each criterion as label=value in the order the report
        ' server lists them.
        Assert.Equal("CollectionReport|FromDate=06/01/2025|ToDate=06/10/2025|PendingOnly=false|Location=L02|Booking No=B-1024|Customer=C002",
            Preview())

        Browser.Open("GarmentStatusReport")
        Browser.Find("txtValueHide").SendKeys("Grand Hotel")
        ' Row 1 of the grid is its header, so these are the first two data rows; their values are
        ' joined with a comma in row order.
        Browser.Driver.FindElement(By.CssSelector("#grdList1 tr:nth-child(3) input")).Click()
        Browser.Driver.FindElement(By.CssSelector("#grdList1 tr:nth-child(4) input")).Click()
        ' Criteria left untouched still appear, with empty values.
        Assert.Equal("GarmentStatusReport|Customer Name=Grand Hotel|Barcode=|Location=|Garment Status=WSH,RDY", Preview())
    End Sub

    <Fact>
    Public Sub CloseClosesTheWindow()
        Browser.Open("CollectionReport")
        ' A second window is needed because Close runs window.close in the window it is in; the
        ' wait ends once only the first remains.
        Browser.Driver.ExecuteScript("window.open(location.href)")
        Browser.Driver.SwitchTo().Window(Browser.Driver.WindowHandles(1))
        Browser.Find("btnClose").Click()
        Browser.WaitUntil(Function(d) d.WindowHandles.Count = 1)
    End Sub

    <Fact>
    Public Sub SaveStoresAValidScheduleWithPreviewsRequest()
        Browser.Open("CollectionReport")
        Browser.Find("txtfrm").SendKeys("06/01/2025")
        Browser.Find("txtto").SendKeys("06/10/2025")
        Browser.Find("btnSchedule").Click()
        ' Cancel must hide the dialog, and Schedule must show it again.
        Browser.Find("btnCancel").Click()
        Assert.False(Browser.Find("divSchedule").Displayed)
        Browser.Find("btnSchedule").Click()
        Assert.True(Browser.Find("divSchedule").Displayed)
        Browser.Find("txtScheduleTime").Click()
        ' Focusing the empty time field leaves it empty, while moving on to another field fills in
        ' the HH:MM hint as its value.
        Assert.Equal("", Browser.Find("txtScheduleTime").GetAttribute("value"))
        Browser.Find("txtMailTo").SendKeys("manager@laundry.example")
        Assert.Equal("HH:MM", Browser.Find("txtScheduleTime").GetAttribute("value"))
        Browser.Find("txtScheduleTime").SendKeys("25:00")
        ' The row count is taken before Save so the test can show that the invalid time adds no
        ' row.
        Dim before As Long = Schedules().Rows.Count
        Assert.Equal("Enter the Schedule Time as HH:MM, from 00:00 to 23:59", Browser.MessageOf("btnSave"))
        Assert.Equal(before, Schedules().Rows.Count)

        Browser.Find("txtScheduleTime").Clear()
        Browser.Find("txtScheduleTime").SendKeys("07:30")
        Browser.Find("txtMailCc").SendKeys("desk@laundry.example")
        Assert.Equal("The schedule is saved.", Browser.MessageOf("btnSave"))
        Browser.WaitUntil(Function(d) Not d.FindElement(By.Id("divSchedule")).Displayed)
        ' Rows are ordered by ScheduleId, so the new row sits at index before.
        Dim saved As DataRow = Schedules().Rows(before)
        Browser.Find("btnPreview").Click()
        Browser.WaitUntil(Function(d) d.WindowHandles.Count = 2)
        ' Skip(1) drops the row's first column; RequestUrl must equal the address that Preview
        ' then opens, and the empty Bcc is stored as an empty string.
        Assert.Equal({"CollectionReport", "07:30", Browser.Driver.SwitchTo().Window(Browser.Driver.WindowHandles(1)).Url, "manager@laundry.example", "desk@laundry.example", ""},
            saved.ItemArray.Skip(1).Select(Function(value) value.ToString()).ToArray())
    End Sub

    Private Function CheckedRows(ByVal grid As String) As String
        ' tr + tr skips the header row, and each box gives True or False.
        Return String.Join(" ", Browser.Driver.FindElements(By.CssSelector("#" & grid & " tr + tr input[type=checkbox]")).Select(Function(box) box.Selected))
    End Function

    ' Clicks Preview and reads what the report server received: the report, then each criterion.
    Private Function Preview() As String
        Browser.Find("btnPreview").Click()
        ' Waits for the window that Preview opens, then for the report server page to fill the
        ' report element before reading it; the driver is left on that window.
        Browser.WaitUntil(Function(d) d.WindowHandles.Count = 2)
        Browser.Driver.SwitchTo().Window(Browser.Driver.WindowHandles(1))
        Browser.WaitUntil(Function(d) d.FindElement(By.Id("report")).Text <> "")
        Dim rows = Browser.Driver.FindElements(By.CssSelector("#criteria tr")).Select(
            Function(row) String.Join("=", row.FindElements(By.TagName("td")).Select(Function(cell) cell.Text)))
        Return Browser.Find("report").Text & "|" & String.Join("|", rows)
    End Function

    Private Shared Function Schedules() As DataTable
        ' Reads the database file under src/App_Data, two folders above the test binaries,
        ' directly rather than through the site.
        Dim database As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../src/App_Data/Laundry.db")
        Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM ReportSchedules ORDER BY ScheduleId", "Data Source=" & database)
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function
End Class
