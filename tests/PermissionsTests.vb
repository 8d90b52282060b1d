Imports System.Text.RegularExpressions

Public Class PermissionsTests
    ''' <summary>
    ''' Splitting on CR and LF and dropping empty entries turns "a\r\nb" into {"a", "b"} with no
    ''' blank entries.
    ''' </summary>
    Private Shared Function Users(ByVal html As String) As String()
        Return Regex.Match(html, "<textarea[^>]*>([^<]*)</textarea>").Groups(1).Value.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub EachButtonOpensTheEditorOfItsOwnFeatureWhichKeepsTheSavedList()
        Dim browser As New Browser()
        browser.Open(Browser.FeatureAccess)
        Dim menu As String = browser.Post("RadTabStrip1", "3")
        ' The Tools Menu button's ID is read from its row in the page instead of being written
        ' into the test.
        Dim toolsMenu As String = Regex.Match(menu, "Tools Menu</div></td>\s*<td[^>]*><a id=""(\w+)""").Groups(1).Value
        Assert.Contains("<h1>Permissions: Tools Menu</h1>", browser.Post(toolsMenu, ""))
        ' A user name unique to this run keeps an earlier run's saved list from satisfying the
        ' test.
        Dim user As String = "user" & DateTime.Now.Ticks
        ' An empty event target is used because the click comes from the submit button's name and
        ' value pair, "SaveButton" = "Save".
        Dim saved As String = browser.Post("", "", "Users", user & vbCrLf & "Help Desk", "SaveButton", "Save")
        ' After saving, the redirect lands on Feature Access, which contains the tab strip.
        Assert.Contains("<div id=""RadTabStrip1""", saved)

        ' A fresh browser reads the editor for the same feature, so the list must come from the
        ' store.
        Dim html As String = New Browser().Open("admin/featureaccess/Permissions.aspx?Feature=" & toolsMenu)
        Assert.Equal({user, "Help Desk"}, Users(html))

        browser.Open(Browser.FeatureAccess)
        html = browser.Post("APIPermissionsButton", "")
        Assert.Contains("<h1>Permissions: API</h1>", html)
        ' The API editor reads a different key, so the Tools Menu list must not appear in it.
        Assert.DoesNotContain(user, Users(html))
    End Sub

    <Fact>
    Public Sub EditorWithoutFeatureShowsAMessageAndNoBox()
        ' With no Feature value the editor shows only its message and the link back.
        Dim html As String = New Browser().Open("admin/featureaccess/Permissions.aspx")
        Assert.Contains("No feature of Feature Access is named here.", html)
        Assert.DoesNotContain("<textarea", html)
    End Sub
End Class
