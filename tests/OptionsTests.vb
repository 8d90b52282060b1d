Imports System.Collections.Generic
Imports System.Net

Public Class OptionsTests
    <Fact>
    Public Sub ChangedOptionsAreSelectedWhenThePageIsOpenedAgain()
        ' Each list is set to the value it does not show now, so an earlier run's saved value can't pass.
        Dim chosen As New Dictionary(Of String, String)
        Dim browser As New Browser()
        browser.Open(Browser.FeatureAccess)
        ' Each entry is a tab index followed by the lists on that tab: 3 is Menu Access and 6 is
        ' Remote Sessions. A list appears in the page only while its tab is shown.
        For Each tab As String() In {New String() {"3", "DisableMenusWithNoAccess"}, New String() {"6", "HideRSLControls", "HideClientButtonsRemoteSites", "SessionRecordingWarning"}}
            browser.Post("RadTabStrip1", tab(0))
            For Each list As String In tab.Skip(1)
                ' The test picks the value the list does not show now, so the assertions cannot
                ' pass on an earlier run's saved value.
                chosen(list) = If(browser.Value(list) = "True", "False", "True")
                ' Choose posts the list's own postback target, which raises
                ' Option_SelectedIndexChanged and stores the choice.
                browser.Choose(list, chosen(list))
            Next
        Next

        ' A new browser has no cookies or view state of its own, so the values it sees can come
        ' only from the settings store.
        Dim again As New Browser()
        again.Open(Browser.FeatureAccess)
        again.Post("RadTabStrip1", "3")
        Assert.Equal(chosen("DisableMenusWithNoAccess"), again.Value("DisableMenusWithNoAccess"))
        again.Post("RadTabStrip1", "6")
        For Each list As String In {"HideRSLControls", "HideClientButtonsRemoteSites", "SessionRecordingWarning"}
            Assert.Equal(chosen(list), again.Value(list))
        Next
        ' ASP.NET does not serve files under App_Data, so the store is not readable over HTTP.
        Assert.Equal(HttpStatusCode.NotFound, again.StatusOf("App_Data/settings.xml"))
    End Sub
End Class
