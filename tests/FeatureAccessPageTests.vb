Imports System.Text.RegularExpressions

Public Class FeatureAccessPageTests
    <Fact>
    Public Sub PageOpensWithItsTabsOnTheApiPage()
        Dim html As String = New Browser().Open(Browser.FeatureAccess)
        Assert.Matches("<title>\s*Feature Access\s*</title>", html)
        ' Tab links are found by the postback href that the tab strip writes, with its quotes
        ' HTML-encoded as &#39;. The tab texts are collected in page order.
        Dim tabs = Regex.Matches(html, "__doPostBack\(&#39;RadTabStrip1&#39;,&#39;\d&#39;\)""[^>]*>([^<]*)</a>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Assert.Equal({"API", "Folder Options", "Hosts", "Menu Access", "Password List Options", "Password Reset Options", "Remote Sessions", "Restricted Features"}, tabs)
        ' The multi-page renders only the selected page view, which is index 0, the API page, on a
        ' first load.
        Assert.Contains("<div id=""APIKeyPage"">", html)
        Assert.DoesNotContain("<div id=""MenuAccessPage"">", html)
        ' Only the API page's two buttons appear, because the other page views are not rendered.
        Assert.Equal({"APIPermissionsButton", "WinAPIPermissionsButton"}, Regex.Matches(html, "<a id=""(\w+)""[^>]*>Set Permissions</a>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
    End Sub

    <Fact>
    Public Sub MenuAccessTabShowsItsPageViewWithItsRows()
        Dim browser As New Browser()
        browser.Open(Browser.FeatureAccess)
        ' Posting argument "3" to the tab strip selects index 3, Menu Access, and the page view
        ' with the same index.
        Dim html As String = browser.Post("RadTabStrip1", "3")
        Assert.Contains("<div id=""MenuAccessPage"">", html)
        Assert.DoesNotContain("<div id=""APIKeyPage"">", html)
        Assert.Matches("class=""selectedTab"">Menu Access<", html)
        Dim rows As String = Regex.Match(html, "<tbody>.*</tbody>", RegexOptions.Singleline).Value
        ' There is one row and one button for each LinkButtonN in the permissions editor's table,
        ' 32 in all.
        Assert.Equal(32, Regex.Matches(rows, "<tr").Count)
        Assert.Equal(32, Regex.Matches(rows, ">Set Permissions</a>").Count)
    End Sub
End Class
