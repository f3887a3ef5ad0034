' What the tests share: the started site's address and the page's markup.
Public Module Site
    ''' <summary>
    ''' SITE_URL replaces the local default and must end with a slash, since the page path is
    ''' appended to it.
    ''' </summary>
    Public ReadOnly Address As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080/")
    Public ReadOnly PageAddress As String = Address & "Laundry/Reports/ReportForm.aspx"
    Public ReadOnly Markup As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../src/Laundry/Reports/ReportForm.aspx")

    Public Function Fetch(ByVal query As String) As String
        Using client As New HttpClient()
            ' Carriage returns are stripped so PageTests can match lines by line feeds alone.
            Return client.GetStringAsync(PageAddress & query).Result.Replace(vbCr, "")
        End Using
    End Function
End Module
