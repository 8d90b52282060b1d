Imports System.Collections.Generic
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>
''' One user's browser on the started site (SITE, default http://127.0.0.1:8080/): opens a page and
''' posts its form back as a browser does, with the fields it holds and the ones given.
''' </summary>
Public Class Browser
    Public Const FeatureAccess As String = "admin/featureaccess/Default.aspx"

    Private ReadOnly Client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {
        .BaseAddress = New Uri(If(Environment.GetEnvironmentVariable("SITE"), "http://127.0.0.1:8080/"))}
    Private Address As Uri
    Public Property Html As String

    Public Function Open(ByVal path As String) As String
        Return Read(Client.GetAsync(path).Result)
    End Function

    Public Function StatusOf(ByVal path As String) As HttpStatusCode
        Return Client.GetAsync(path).Result.StatusCode
    End Function

    ''' <summary>
    ''' Posts the form as __doPostBack(target, argument) does, with each text box's value and each
    ''' enabled list's checked value, then the given name and value pairs.
    ''' </summary>
    Public Function Post(ByVal target As String, ByVal argument As String, ParamArray ByVal fields As String()) As String
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input[^>]*>")
            Dim type As String = Attribute(input.Value, "type")
            If type = "hidden" OrElse type = "text" OrElse (type = "radio" AndAlso input.Value.Contains("checked=") AndAlso Not input.Value.Contains("disabled=")) Then
                form(Attribute(input.Value, "name")) = Attribute(input.Value, "value")
            End If
        Next
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        For i As Integer = 0 To fields.Length - 1 Step 2
            form(fields(i)) = fields(i + 1)
        Next
        Return Read(Client.PostAsync(Address, New FormUrlEncodedContent(form)).Result)
    End Function

    ''' <summary>
    ''' Clicks the radio button of a list that posts back when it changes.
    ''' </summary>
    Public Function Choose(ByVal list As String, ByVal value As String) As String
        Dim radio As String = Regex.Match(Html, "<input[^>]*name=""" & list & """ value=""" & value & """[^>]*>").Value
        Return Post(Regex.Match(WebUtility.HtmlDecode(radio), "__doPostBack\(\\'([^\\]*)").Groups(1).Value, "", list, value)
    End Function

    ''' <summary>
    ''' The value of a text box, or the checked value of a list, as the page shows it.
    ''' </summary>
    Public Function Value(ByVal name As String) As String
        For Each input As Match In Regex.Matches(Html, "<input[^>]*name=""" & name & """[^>]*>")
            If Attribute(input.Value, "type") = "text" OrElse input.Value.Contains("checked=") Then Return Attribute(input.Value, "value")
        Next
        Return Nothing
    End Function

    Private Function Read(ByVal response As HttpResponseMessage) As String
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Address = response.RequestMessage.RequestUri
        Html = response.Content.ReadAsStringAsync().Result
        Return Html
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Return WebUtility.HtmlDecode(Regex.Match(tag, " " & name & "=""([^""]*)""").Groups(1).Value)
    End Function
End Class
