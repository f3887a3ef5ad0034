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
        For index As Integer = Array.FindLastIndex(lines, Function(l) l.Contains("<link")) + 1 To lines.Length - 1
            Dim line As String = lines(index)
            If skipUntil Is Nothing AndAlso line.Contains("<asp:DataGrid") Then skipUntil = "</asp:DataGrid>"
            If skipUntil Is Nothing AndAlso line.Contains("<tr runat") Then skipUntil = "</tr>"
            Dim serverLine As Boolean = inServerTag OrElse skipUntil IsNot Nothing OrElse
                System.Text.RegularExpressions.Regex.IsMatch(line, "runat|asp:|<%|</?[A-Z]|</form>")
            If Not serverLine AndAlso line.Trim() <> "" Then
                Dim found As Integer = page.IndexOf(vbLf & line & vbLf, position)
                Assert.True(found >= 0, "not rendered whole, or out of order: " & line)
                position = found + line.Length + 1
            End If
            If skipUntil IsNot Nothing AndAlso line.Contains(skipUntil) Then skipUntil = Nothing
            inServerTag = If(inServerTag, Not line.Contains(">"), line.Contains("runat") AndAlso Not line.Substring(line.IndexOf("runat")).Contains(">"))
        Next
        Assert.Contains("function validate()", page)
        Assert.Contains("id=""btnClose""", page)
    End Sub

End Class
