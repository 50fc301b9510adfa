''' <summary>
''' Loads the page once and checks the first render's markup. It looks for the search bar's captions
''' and fields, the button labels and access-key hints, and how the bar's table is wrapped. It also
''' checks that table tags pair up.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstRequestRendersSearchBarFooterAndResourceMarkup()
        Dim page As New PageSession()

        For Each caption In {"<strong>Type</strong>", "<strong>From</strong>", "Upto", "Patient ID", "Patient Name", "Nursing Station", "Doctor"}
            Assert.Contains(caption, page.Html)
        Next
        For Each field In {"ddlType", "chkFrom", "txtDateFrom", "txtFrom", "txtPatientID", "txtPatientName", "txtNursing", "txtdoctor"}
            ' Matches any attribute order before id, as long as the tag is input or select.
            Assert.Matches("<(input|select)[^>]* id=""" & field & """", page.Html)
        Next
        Assert.Contains("value="" Search [Alt+R]"" id=""btnSearch""", page.Html)
        Assert.Matches("<button [^>]*id=""btnClear""[^>]*>\s*Clear \[Alt\+C\]</button>", page.Html)
        Assert.Contains("value="" Process "" id=""btnProcess""", page.Html)
        Assert.Contains("value=""Close [Alt+O]"" id=""btnClose""", page.Html)
        ' The search bar's table is opened and closed by blocks of the page's string resource.
        Assert.Matches("<div class=""Dialogmainblock"">\s*<table>\s*<tr>\s*<td style=""width: 10%;"">\s*<strong>Type</strong>", page.Html)
        Assert.Matches("Clear \[Alt\+C\]</button>\s*</td>\s*</tr>\s*</table>\s*</div>\s*<div id=""divList""", page.Html)
        ' If a resource block opened a table it never closed, the counts of openings and closings
        ' would differ.
        Assert.Equal(Regex.Matches(page.Html, "<table\b").Count, Regex.Matches(page.Html, "</table>").Count)
    End Sub
End Class
