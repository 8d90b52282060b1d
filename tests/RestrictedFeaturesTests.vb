Imports System.Text

Public Class RestrictedFeaturesTests
    ''' <summary>
    ''' Each test starts from a fresh Browser that opens the feature access page and posts "7" to
    ''' RadTabStrip1, so no request codes or unlocks carry over between tests.
    ''' </summary>
    Private Shared Function RestrictedFeatures() As Browser
        Dim browser As New Browser()
        browser.Open(Browser.FeatureAccess)
        browser.Post("RadTabStrip1", "7")
        Return browser
    End Function

    <Fact>
    Public Sub RequestCodesNameTheInstallationAndTheFeature()
        Dim browser As Browser = RestrictedFeatures()
        browser.Post("RequestCodeButton1", "")
        browser.Post("RequestCodeButton2", "")
        ' Each code is Base64 over UTF-8 text: 36 hex digits or hyphens, a colon, then the
        ' button's number, so Code2 must equal Code1 with ":1" turned into ":2".
        Dim first As String = Encoding.UTF8.GetString(Convert.FromBase64String(browser.Value("Code1")))
        Dim second As String = Encoding.UTF8.GetString(Convert.FromBase64String(browser.Value("Code2")))
        Assert.Matches("^[0-9a-f-]{36}:1$", first)
        Assert.Equal(first.Replace(":1", ":2"), second)

        ' A second, separate session must produce the same codes, so they cannot depend on
        ' per-session state.
        Dim again As Browser = RestrictedFeatures()
        again.Post("RequestCodeButton1", "")
        again.Post("RequestCodeButton2", "")
        Assert.Equal(browser.Value("Code1"), again.Value("Code1"))
        Assert.Equal(browser.Value("Code2"), again.Value("Code2"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheRequestCodes()
        Dim browser As Browser = RestrictedFeatures()
        browser.Post("RequestCodeButton3", "")
        Assert.NotEqual("", browser.Value("Code3"))
        ' Only Code3 was filled, yet Clear must leave all five code fields empty.
        browser.Post("ClearButton", "")
        For n As Integer = 1 To 5
            Assert.Equal("", browser.Value("Code" & n))
        Next
    End Sub

    <Fact>
    Public Sub UnlockAsksForACodeAndRefusesOneTheLicenceServerDoesNotAccept()
        Dim browser As Browser = RestrictedFeatures()
        ' A single space counts as no code entered.
        Assert.Contains("alert('Please enter the unlock code.');", browser.Post("UnlockButton", "", "UnlockCode", " "))
        browser.Post("RequestCodeButton1", "")
        Assert.Contains("alert('The unlock code is not valid.');", browser.Post("UnlockButton", "", "UnlockCode", "MADE-UP-UNLOCK-CODE"))
        ' A refused code must leave every Feature1 to Feature5 value "False".
        For n As Integer = 1 To 5
            Assert.Equal("False", browser.Value("Feature" & n))
        Next
    End Sub
End Class
