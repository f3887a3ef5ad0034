''' <summary>
''' Checks the page as the running site serves it, fetched through Site.Fetch. Without a report, the
''' plain HTML lines of the markup file must all appear in the output in order. For two reports, the
''' title, the shown sections, the pending row and the filled lists and grids are checked.
''' </summary>
Public Class PageTests

    ' Every line of the markup that the page renders as it stands (its literal HTML, held in the
    ' string resource) comes back whole and in order.
    <Fact>
    Public Sub PageRendersTheWholeMarkupInOrder()
        Dim page As String = Fetch("")
        Dim lines As String() = File.ReadAllLines(Markup)
        Dim position As Integer = 0
        Dim inServerTag As Boolean = False
        Dim skipUntil As String = Nothing
        ' Starts after the last <link line, so the head is not compared.
        For index As Integer = Array.FindLastIndex(lines, Function(l) l.Contains("<link")) + 1 To lines.Length - 1
            Dim line As String = lines(index)
            If skipUntil Is Nothing AndAlso line.Contains("<asp:DataGrid") Then skipUntil = "</asp:DataGrid>"
            If skipUntil Is Nothing AndAlso line.Contains("<tr runat") Then skipUntil = "</tr>"
            ' Lines with server tags, code blocks or controls, and whole DataGrid or server tr
            ' blocks, render differently and are not compared; inServerTag carries a server tag
            ' over its following lines.
            Dim serverLine As Boolean = inServerTag OrElse skipUntil IsNot Nothing OrElse
                System.Text.RegularExpressions.Regex.IsMatch(line, "runat|asp:|<%|</?[A-Z]|</form>")
            If Not serverLine AndAlso line.Trim() <> "" Then
                ' Line feeds on both sides make it a whole-line match, and searching from position
                ' after the previous match makes the order count.
                Dim found As Integer = page.IndexOf(vbLf & line & vbLf, position)
                Assert.True(found >= 0, "not rendered whole, or out of order: " & line)
                position = found + line.Length + 1
            End If
            If skipUntil IsNot Nothing AndAlso line.Contains(skipUntil) Then skipUntil = Nothing
            ' A runat line without > keeps the following lines as server lines until one holds >;
            ' an input tag opened with runat on one line and closed with /> on the next skips
            ' both.
            inServerTag = If(inServerTag, Not line.Contains(">"), line.Contains("runat") AndAlso Not line.Substring(line.IndexOf("runat")).Contains(">"))
        Next
        Assert.Contains("function validate()", page)
        Assert.Contains("id=""btnClose""", page)
    End Sub

    ' Each report opens with its own title, only the sections that it takes, and its lists filled.
    <Fact>
    Public Sub EachReportOpensWithItsOwnCriteria()
        Dim collection As String = Fetch("?Report=CollectionReport")
        Assert.Contains("<label id=""lblbaner"">Collection Report</label>", collection)
        ' The booleans follow the order in Sections: combo, date, text box, first grid, second
        ' grid.
        Assert.Equal({True, True, False, False, False}, Sections(collection))
        Assert.Contains("id=""chkPending""", collection)
        Assert.Contains("<option value=""L02"">City Centre Store</option>", collection)
        Assert.Contains("id=""hidComboname2"" type=""hidden"" style=""width: 13px"" value=""Customer""", collection)
        Assert.Contains("var MinDate = '01/01/2020', MaxDate = '31/12/2030', ReportServer = '/ReportServer/';", collection)

        Dim garments As String = Fetch("?Report=GarmentStatusReport")
        Assert.Contains("<label id=""lblbaner"">Garment Status Report</label>", garments)
        Assert.Equal({False, False, True, True, True}, Sections(garments))
        Assert.DoesNotContain("id=""chkPending""", garments)
        Assert.Matches("<label id=""lblTitle"" style=""text-align: left"">\s*Garment Status</label>", garments)
        Assert.Matches("value=""In Wash""[^\n]*\n[^\n]*id=""grdList1_ctl02_hidden1_1""[^>]*value=""WSH""", garments)
        Assert.Contains("id=""hidTextBox1"" type=""hidden"" style=""width: 13px"" value=""Barcode""", garments)
    End Sub

    ' Which of divCombo1, divdate, divTextBox, grdcriteria1 and gridcriteria2 the page shows.
    Private Shared Function Sections(ByVal page As String) As Boolean()
        ' A section counts as shown only with the exact inline style that ShowSection renders;
        ' hidden ones lack it.
        Return Array.ConvertAll({"divCombo1", "divdate", "divTextBox", "grdcriteria1", "gridcriteria2"},
            Function(id) page.Contains("id=""" & id & """ style=""display:block;visibility:visible;"))
    End Function

End Class
