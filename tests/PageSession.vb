''' <summary>
''' One browser's visit to the running page at http://127.0.0.1:8080: it keeps the form's fields
''' as the page last rendered them and posts them back the way the browser does.
''' </summary>
Public Class PageSession
    Public Const Url As String = "http://127.0.0.1:8080/IP_ApproximateCalculation.aspx"

    Public Property Html As String
    Public ReadOnly Fields As New Dictionary(Of String, String)

    Public Sub New()
        Using client As New WebClient()
            Load(client.DownloadString(Url))
        End Using
    End Sub

    ''' <summary>Reads the fields that the browser posts: no buttons, no unticked or disabled boxes.</summary>
    Private Sub Load(page As String)
        Html = page
        Fields.Clear()
        For Each input As Match In Regex.Matches(page, "<input\b[^>]*>")
            Dim name As String = Attribute(input.Value, "name")
            Dim type As String = Attribute(input.Value, "type")
            If name Is Nothing OrElse type = "submit" OrElse type = "button" OrElse input.Value.Contains("disabled=") Then Continue For
            If type = "checkbox" AndAlso Not input.Value.Contains("checked=") Then Continue For
            Fields(name) = If(type = "checkbox", "on", If(Attribute(input.Value, "value"), ""))
        Next
    End Sub

    Private Shared Function Attribute(tag As String, name As String) As String
        Dim found As Match = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    ''' <summary>Posts the form with a submit button pressed, as a full postback.</summary>
    Public Function Click(button As String) As String
        Return Post(button, button, "")
    End Function

    ''' <summary>Posts the form through __doPostBack(target), as a full postback.</summary>
    Public Function Raise(target As String) As String
        Return Post(Nothing, target, "")
    End Function

    Private Function Post(button As String, target As String, asyncTarget As String) As String
        Dim form As New NameValueCollection()
        For Each field In Fields
            form(field.Key) = field.Value
        Next
        form("__EVENTTARGET") = If(button Is Nothing, target, "")
        form("__EVENTARGUMENT") = ""
        If button IsNot Nothing Then form(button) = "pressed"
        Using client As New WebClient()
            Load(Text.Encoding.UTF8.GetString(client.UploadValues(Url, form)))
        End Using
        Return Html
    End Function
End Class
