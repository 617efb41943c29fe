Imports System.Net

''' <summary>
''' What a browser does with the Inquiry page: keeps the session cookie, keeps the form's fields as
''' the page renders them (hidden state, text boxes, the checked radio button) and posts them back
''' with what the user typed or clicked.
''' </summary>
Public Class Browser

    ''' <summary>The prefix of the names of the page's controls inside the master page.</summary>
    Public Const Content As String = "ctl00$CPH_HelpDesk$"

    Private ReadOnly client As HttpClient
    Private action As Uri
    Public Html As String
    Private ReadOnly Fields As New Dictionary(Of String, String)

    Public Sub New(ByVal site As Site, ByVal path As String)
        client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer()})
        action = New Uri(New Uri(site.Address), path)
        Read(client.GetAsync(action).Result)
    End Sub

    ''' <summary>Types into the page's text box (a date picker: "picker$uxDate").</summary>
    Public Sub Type(ByVal id As String, ByVal text As String)
        Assert.True(Fields.ContainsKey(Content & id), id & " is not on the page")
        Fields(Content & id) = text
    End Sub

    Public Function Value(ByVal id As String) As String
        Return Fields(Content & id)
    End Function

    ''' <summary>Clicks a submit button.</summary>
    Public Sub Click(ByVal id As String)
        Post(New Dictionary(Of String, String) From {{Content & id, "x"}})
    End Sub

    ''' <summary>Checks a radio button of the Product group, which posts back by itself.</summary>
    Public Sub Choose(ByVal id As String)
        Fields(Content & "Product") = id
        Post(New Dictionary(Of String, String) From {{"__EVENTTARGET", Content & id}})
    End Sub

    ''' <summary>Clicks a page number under a grid.</summary>
    Public Sub Page(ByVal grid As String, ByVal number As Integer)
        Post(New Dictionary(Of String, String) From {{"__EVENTTARGET", Content & grid}, {"__EVENTARGUMENT", "Page$" & number}})
    End Sub

    ''' <summary>The messages that the page shows in an alert.</summary>
    Public Function Alerts() As List(Of String)
        Return (From m As Match In Regex.Matches(Html, "alert\('(.*?)'\);") Select m.Groups(1).Value).ToList()
    End Function

    ''' <summary>The system ids that the rows' buttons post to, in the order of the rows.</summary>
    Public Function Links(ByVal page As String, ByVal key As String) As List(Of String)
        Return (From m As Match In Regex.Matches(Html, Regex.Escape(page & "?" & key & "=") & "(\d+)") Select m.Groups(1).Value).ToList()
    End Function

    Private Sub Post(ByVal changes As Dictionary(Of String, String))
        Dim form As New Dictionary(Of String, String)(Fields)
        For Each change In changes
            form(change.Key) = change.Value
        Next
        Read(client.PostAsync(action, New FormUrlEncodedContent(form)).Result)
    End Sub

    Private Sub Read(ByVal response As HttpResponseMessage)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Html = response.Content.ReadAsStringAsync().Result
        action = New Uri(action, WebUtility.HtmlDecode(Regex.Match(Html, "<form[^>]* action=""([^""]*)""").Groups(1).Value))
        Fields.Clear()
        For Each input As Match In Regex.Matches(Html, "<input ([^>]*)>")
            Dim attributes = Regex.Matches(input.Groups(1).Value, "(\w+)=""([^""]*)""").Cast(Of Match)().ToDictionary(Function(a) a.Groups(1).Value, Function(a) WebUtility.HtmlDecode(a.Groups(2).Value))
            Dim type As String = attributes("type")
            If attributes.ContainsKey("name") AndAlso (type = "text" OrElse type = "hidden" OrElse (type = "radio" AndAlso attributes.ContainsKey("checked"))) Then
                Fields(attributes("name")) = If(attributes.ContainsKey("value"), attributes("value"), "")
            End If
        Next
    End Sub

End Class
