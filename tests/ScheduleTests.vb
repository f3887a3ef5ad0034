' The schedule dialog, run in Chromium: its checks, and Save storing the schedule in the database.
Public Class ScheduleTests
    Implements IClassFixture(Of Browser)

    Private ReadOnly Browser As Browser

    Public Sub New(ByVal browser As Browser)
        Me.Browser = browser
    End Sub

    <Fact>
    Public Sub SaveStoresAValidScheduleWithPreviewsRequest()
        Browser.Open("CollectionReport")
        Browser.Find("txtfrm").SendKeys("06/01/2025")
        Browser.Find("txtto").SendKeys("06/10/2025")
        Browser.Find("btnSchedule").Click()
        Browser.Find("btnCancel").Click()
        Assert.False(Browser.Find("divSchedule").Displayed)
        Browser.Find("btnSchedule").Click()
        Assert.True(Browser.Find("divSchedule").Displayed)
        Browser.Find("txtScheduleTime").Click()
        Assert.Equal("", Browser.Find("txtScheduleTime").GetAttribute("value"))
        Browser.Find("txtMailTo").SendKeys("manager@laundry.example")
        Assert.Equal("HH:MM", Browser.Find("txtScheduleTime").GetAttribute("value"))
        Browser.Find("txtScheduleTime").SendKeys("25:00")
        Dim before As Long = Schedules().Rows.Count
        Assert.Equal("Enter the Schedule Time as HH:MM, from 00:00 to 23:59", Browser.MessageOf("btnSave"))
        Assert.Equal(before, Schedules().Rows.Count)

        Browser.Find("txtScheduleTime").Clear()
        Browser.Find("txtScheduleTime").SendKeys("07:30")
        Browser.Find("txtMailCc").SendKeys("desk@laundry.example")
        Assert.Equal("The schedule is saved.", Browser.MessageOf("btnSave"))
        Browser.WaitUntil(Function(d) Not d.FindElement(By.Id("divSchedule")).Displayed)
        Dim saved As DataRow = Schedules().Rows(before)
        Browser.Find("btnPreview").Click()
        Browser.WaitUntil(Function(d) d.WindowHandles.Count = 2)
        Assert.Equal({"CollectionReport", "07:30", Browser.Driver.SwitchTo().Window(Browser.Driver.WindowHandles(1)).Url, "manager@laundry.example", "desk@laundry.example", ""},
            saved.ItemArray.Skip(1).Select(Function(value) value.ToString()).ToArray())
    End Sub

    Private Shared Function Schedules() As DataTable
        Dim database As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../src/App_Data/Laundry.db")
        Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM ReportSchedules ORDER BY ScheduleId", "Data Source=" & database)
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function
End Class
