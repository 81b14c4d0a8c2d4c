' Test helper: opens the page and posts it back the way a browser submits form1.
Imports System.Net
Imports System.Net.Http
Imports System.Web

Public Class Browser
    Public Const Url As String = "http://localhost:8080/admin/auditing/Default.aspx"
    ''' <summary>
    ''' The cookie container keeps this instance's session across its requests; separate Browser
    ''' objects are separate sessions.
    ''' </summary>
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    ''' <summary>
    ''' Holds the latest response body, which Fields, Options and Rows parse.
    ''' </summary>
    Public Html As String
    Public Response As HttpResponseMessage

    Public Sub New()
        Html = Send(client.GetAsync(Url))
    End Sub

    Private Function Send(request As Threading.Tasks.Task(Of HttpResponseMessage)) As String
        ' Result blocks until the request completes. A failing status fails the test with the body
        ' as its message.
        Response = request.Result
        Dim body As String = Response.Content.ReadAsStringAsync().Result
        Assert.True(Response.IsSuccessStatusCode, body)
        Return body
    End Function

    ''' <summary>The values form1 submits: inputs, checked radios and each select's selected (or first) option.</summary>
    Public Function Fields() As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input [^>]*>")
            Dim type As String = Attribute(input.Value, "type")
            ' As a browser does, image inputs and unchecked radios are not submitted. A later
            ' input with the same name overwrites an earlier one.
            If type = "image" OrElse (type = "radio" AndAlso Not input.Value.Contains("checked=")) Then Continue For
            result(Attribute(input.Value, "name")) = Attribute(input.Value, "value")
        Next
        ' The pattern only matches selects whose name is the first attribute.
        For Each sel As Match In Regex.Matches(Html, "<select name=""([^""]+)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim options As String() = (From o As Match In Regex.Matches(sel.Groups(2).Value, "<option[^>]*>") Select o.Value).ToArray()
            ' If no option is marked selected, the first option's value is used.
            result(sel.Groups(1).Value) = Attribute(If(options.FirstOrDefault(Function(o) o.Contains("selected=")), options(0)), "value")
        Next
        Return result
    End Function

    Private Shared Function Attribute(tag As String, name As String) As String
        ' The leading space keeps, for example, "name" from matching inside a longer attribute
        ' name. A missing attribute gives "", since a failed match's group value is empty.
        Return HttpUtility.HtmlDecode(Regex.Match(tag, " " & name & "=""([^""]*)""").Groups(1).Value)
    End Function

    ''' <summary>Posts form1 back with the given event target and argument, after the given field changes.</summary>
    Public Function PostBack(target As String, argument As String, ParamArray changes As String()) As String
        Dim form As Dictionary(Of String, String) = Fields()
        ' The changes arrive as name/value pairs, so ("Sites", "2") sets Sites to 2. They override
        ' the scraped values, and a name not in the form is added.
        For i As Integer = 0 To changes.Length - 1 Step 2
            form(changes(i)) = changes(i + 1)
        Next
        ' These are the two hidden fields ASP.NET reads to tell which control raised the postback
        ' and with what argument.
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        Html = Send(client.PostAsync(Url, New FormUrlEncodedContent(form)))
        Return Html
    End Function

    ''' <summary>The option values of a select.</summary>
    Public Function Options(name As String) As String()
        Dim body As String = Regex.Match(Html, "<select name=""" & name & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        Return (From o As Match In Regex.Matches(body, " value=""([^""]*)""") Select HttpUtility.HtmlDecode(o.Groups(1).Value)).ToArray()
    End Function

    ''' <summary>The grid's data rows, each as the texts of its cells.</summary>
    Public Function Rows() As List(Of String())
        ' Only the first tbody is read, and only rows whose id starts with RadGrid1_i count as
        ' data rows.
        Dim body As String = Regex.Match(Html, "<tbody>(.*?)</tbody>", RegexOptions.Singleline).Groups(1).Value
        ' Markup inside a cell is stripped, entities are decoded and whitespace is trimmed,
        ' leaving each cell's visible text.
        Return (From row As Match In Regex.Matches(body, "<tr id=""RadGrid1_i.*?</tr>", RegexOptions.Singleline)
                Select (From cell As Match In Regex.Matches(row.Value, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline)
                        Select HttpUtility.HtmlDecode(Regex.Replace(cell.Groups(1).Value, "<[^>]+>", "")).Trim()).ToArray()).ToList()
    End Function

    ''' <summary>The UserID column of the grid's rows.</summary>
    Public Function Users() As String()
        ' Index 2 is the third cell, the one the tests treat as the UserID column.
        Return Rows().Select(Function(cells) cells(2)).ToArray()
    End Function
End Class
