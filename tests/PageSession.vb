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

    ''' <summary>Ticks the box of the repeater row whose hidden key field holds the key.</summary>
    Public Sub TickRow(keyField As String, key As String, box As String)
        Dim name As String = Fields.First(Function(f) f.Key.EndsWith("$" & keyField) AndAlso f.Value = key).Key
        Fields(name.Substring(0, name.Length - keyField.Length) & box) = "on"
    End Sub

    ''' <summary>The values of a hidden field in every row of a repeater, in page order.</summary>
    Public Function RowValues(repeater As String, field As String) As String()
        Return Regex.Matches(Html, "name=""" & repeater & "\$ctl\d+\$" & field & """[^>]* value=""([^""]*)""").
            Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>Posts the form with a submit button pressed, as a full postback.</summary>
    Public Function Click(button As String) As String
        Return Post(button, "")
    End Function

    ''' <summary>Posts the form through __doPostBack(target), as a full postback.</summary>
    Public Function Raise(target As String) As String
        Return Post(Nothing, target)
    End Function

    ''' <summary>
    ''' Posts the form through __doPostBack(target) as the page's script manager does for a
    ''' control in UpdatePanel1, and returns the partial response; the fields stay as they were.
    ''' </summary>
    Public Function RaiseAsync(target As String) As String
        Using client As New WebClient()
            client.Headers("X-MicrosoftAjax") = "Delta=true"
            Dim values As NameValueCollection = Form(Nothing, target)
            values("ScriptManager1") = "UpdatePanel1|" & target
            values("__ASYNCPOST") = "true"
            Return Text.Encoding.UTF8.GetString(client.UploadValues(Url, values))
        End Using
    End Function

    Private Function Post(button As String, target As String) As String
        Using client As New WebClient()
            Load(Text.Encoding.UTF8.GetString(client.UploadValues(Url, Form(button, target))))
        End Using
        Return Html
    End Function

    Private Function Form(button As String, target As String) As NameValueCollection
        Dim values As New NameValueCollection()
        For Each field In Fields
            values(field.Key) = field.Value
        Next
        values("__EVENTTARGET") = target
        values("__EVENTARGUMENT") = ""
        If button IsNot Nothing Then values(button) = "pressed"
        Return values
    End Function
End Class
