Imports System.Security.Cryptography
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

''' <summary>
''' Code-behind of ~/admin/featureaccess/Default.aspx: the controls that the compiled page assigns,
''' and the handlers of its buttons and lists, each attached with Handles.
''' </summary>
Partial Public Class admin_featureaccess_Default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The compiled page assigns each field from the control in the markup with the same ID.
    ''' Renaming a field without renaming its control leaves the field Nothing.
    ''' </summary>
    Protected litHead As Literal
    Protected Head1 As HtmlHead
    Protected RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected Image2 As Image
    Protected RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    ''' <summary>
    ''' Each "Set Permissions" button's ID is passed unchanged to Permissions.aspx. There it selects
    ''' both the readable feature name and the settings key, so an ID must match a key in that
    ''' page's FeatureNames table.
    ''' </summary>
    Protected WithEvents APIPermissionsButton As LinkButton
    Protected WithEvents WinAPIPermissionsButton As LinkButton
    Protected APIKeyPage As Telerik.Web.UI.RadPageView
    Protected WithEvents CreateFoldersInPasswordsHomeButton As LinkButton
    Protected FolderOptionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents HostsTabPermissionsButton As LinkButton
    Protected WithEvents HostsPermissionsButton As LinkButton
    Protected WithEvents HostsFolderPermissionsButton As LinkButton
    Protected WithEvents HostDocumentsLinkButton As LinkButton
    Protected HostsPage As Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' These four option lists are saved under their own IDs, so each list's ID is also its
    ''' settings key.
    ''' </summary>
    Protected WithEvents DisableMenusWithNoAccess As RadioButtonList
    Protected Image38 As Image
    Protected Image32 As Image
    Protected Image5 As Image
    ''' <summary>
    ''' The LinkButtonN buttons are the Menu Access rows. Their numbers do not follow row order, and
    ''' PermissionsButton_Click tells them apart only by ID.
    ''' </summary>
    Protected WithEvents LinkButton1 As LinkButton
    Protected Image6 As Image
    Protected WithEvents LinkButton2 As LinkButton
    Protected Image7 As Image
    Protected WithEvents LinkButton3 As LinkButton
    Protected Image1 As Image
    Protected WithEvents LinkButton4 As LinkButton
    Protected Image9 As Image
    Protected WithEvents LinkButton5 As LinkButton
    Protected Image10 As Image
    Protected WithEvents LinkButton6 As LinkButton
    Protected Image11 As Image
    Protected WithEvents LinkButton7 As LinkButton
    Protected Image12 As Image
    Protected WithEvents LinkButton8 As LinkButton
    Protected Image13 As Image
    Protected WithEvents LinkButton9 As LinkButton
    Protected Image33 As Image
    Protected WithEvents LinkButton26 As LinkButton
    Protected Image21 As Image
    Protected WithEvents LinkButton14 As LinkButton
    Protected Image3 As Image
    Protected WithEvents LinkButton10 As LinkButton
    Protected Image18 As Image
    Protected WithEvents LinkButton22 As LinkButton
    Protected Image17 As Image
    Protected WithEvents LinkButton12 As LinkButton
    Protected Image35 As Image
    Protected WithEvents LinkButton27 As LinkButton
    Protected Image23 As Image
    Protected WithEvents LinkButton16 As LinkButton
    Protected Image24 As Image
    Protected WithEvents LinkButton17 As LinkButton
    Protected Image25 As Image
    Protected WithEvents LinkButton18 As LinkButton
    Protected Image36 As Image
    Protected WithEvents LinkButton28 As LinkButton
    Protected Image26 As Image
    Protected WithEvents LinkButton30 As LinkButton
    Protected Image19 As Image
    Protected WithEvents LinkButton23 As LinkButton
    Protected Image37 As Image
    Protected WithEvents LinkButton29 As LinkButton
    Protected Image39 As Image
    Protected WithEvents LinkButton36 As LinkButton
    Protected Image28 As Image
    Protected WithEvents LinkButton32 As LinkButton
    Protected Image29 As Image
    Protected WithEvents LinkButton33 As LinkButton
    Protected Image30 As Image
    Protected WithEvents LinkButton34 As LinkButton
    Protected Image14 As Image
    Protected WithEvents LinkButton13 As LinkButton
    Protected Image15 As Image
    Protected WithEvents LinkButton11 As LinkButton
    Protected Image16 As Image
    Protected WithEvents LinkButton19 As LinkButton
    Protected Image27 As Image
    Protected WithEvents LinkButton31 As LinkButton
    Protected Image20 As Image
    Protected WithEvents LinkButton20 As LinkButton
    Protected Image31 As Image
    Protected WithEvents LinkButton35 As LinkButton
    Protected MenuAccessPage As Telerik.Web.UI.RadPageView
    Protected WithEvents CreateSharedPasswordListsInPasswordsHomeButton As LinkButton
    Protected WithEvents CreatePrivatePasswordListsInPasswordsHomeButton As LinkButton
    Protected WithEvents DragNDropButton As LinkButton
    Protected PasswordListOptionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents EnablePasswordResetButton As LinkButton
    Protected PasswordResetPage As Telerik.Web.UI.RadPageView
    Protected WithEvents ClientRSLLauncherButton As LinkButton
    Protected WithEvents WebRSLLauncherButton As LinkButton
    Protected WithEvents HideRSLControls As RadioButtonList
    Protected WithEvents HideClientButtonsRemoteSites As RadioButtonList
    Protected WithEvents RecordSesssionsButton As LinkButton
    Protected WithEvents SessionRecordingWarning As RadioButtonList
    Protected WithEvents RemoteSessioCredLinkButton As LinkButton
    Protected WithEvents MatchingPasswordPermissions As LinkButton
    Protected WithEvents ManualLaunchButtons As LinkButton
    Protected RemoteSessionsPage As Telerik.Web.UI.RadPageView
    Protected FIPSAlert As Label
    ''' <summary>
    ''' FeatureN, RequestCodeButtonN and CodeN are bound by the digit N. The request-code handler
    ''' takes N from the button ID and finds CodeN by name, so a new set needs all three IDs with
    ''' the same digit.
    ''' </summary>
    Protected Feature1 As RadioButtonList
    Protected WithEvents RequestCodeButton1 As LinkButton
    Protected Code1 As TextBox
    Protected Feature2 As RadioButtonList
    Protected WithEvents RequestCodeButton2 As LinkButton
    Protected Code2 As TextBox
    Protected Feature3 As RadioButtonList
    Protected WithEvents RequestCodeButton3 As LinkButton
    Protected Code3 As TextBox
    Protected Feature4 As RadioButtonList
    Protected WithEvents RequestCodeButton4 As LinkButton
    Protected Code4 As TextBox
    Protected Feature5 As RadioButtonList
    Protected WithEvents RequestCodeButton5 As LinkButton
    Protected Code5 As TextBox
    Protected WithEvents ClearButton As LinkButton
    Protected UnlockCode As TextBox
    Protected WithEvents UnlockButton As LinkButton
    ''' <summary>
    ''' This page view holds the Code boxes that RequestCodeButton_Click looks up by ID.
    ''' </summary>
    Protected RadPageView1 As Telerik.Web.UI.RadPageView
    Protected RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected form1 As HtmlForm

    ''' <summary>
    ''' Shows the saved options on a first load, and each restricted feature's state and the FIPS
    ''' notice on every load.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Page.Title = "Feature Access"
        ' Options are read from the store only on the first load. On a postback the lists keep the
        ' posted choice, which Option_SelectedIndexChanged has just saved.
        If Not IsPostBack Then
            For Each list As RadioButtonList In New RadioButtonList() {DisableMenusWithNoAccess, HideRSLControls, HideClientButtonsRemoteSites, SessionRecordingWarning}
                Dim saved As String = SettingsStore.GetValue(list.ID)
                ' "" means the option was never saved, so the markup's own selection stays. Saved
                ' values come from the list's own SelectedValue, so they match one of its items.
                If saved <> "" Then list.SelectedValue = saved
            Next
        End If
        ' Feature states are shown on every load, so any user change to a FeatureN list is
        ' replaced by the stored state.
        ShowFeatureStates()
        ' The notice shows only when .NET reports that only FIPS-compliant algorithms are allowed
        ' on this machine.
        FIPSAlert.Visible = CryptoConfig.AllowOnlyFipsAlgorithms
    End Sub

    ''' <summary>
    ''' Reads "Feature1" through "Feature5". Only the exact text "True" shows True. Anything else
    ''' shows False, including a key that was never saved (""), so a feature stays locked until
    ''' UnlockButton_Click stores "True".
    ''' </summary>
    Private Sub ShowFeatureStates()
        For Each feature As RadioButtonList In New RadioButtonList() {Feature1, Feature2, Feature3, Feature4, Feature5}
            feature.SelectedValue = If(SettingsStore.GetValue(feature.ID) = "True", "True", "False")
        Next
    End Sub

    ''' <summary>
    ''' Saves an option as soon as it changes, under the list's ID.
    ''' </summary>
    Protected Sub Option_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DisableMenusWithNoAccess.SelectedIndexChanged,
            HideRSLControls.SelectedIndexChanged, HideClientButtonsRemoteSites.SelectedIndexChanged, SessionRecordingWarning.SelectedIndexChanged
        ' Only the four option lists are attached to this handler, so the cast always receives a
        ' RadioButtonList.
        Dim list As RadioButtonList = CType(sender, RadioButtonList)
        ' The key is the list's ID, which is the same key Page_Load reads. For example, choosing
        ' "True" in HideRSLControls stores "True" under "HideRSLControls".
        SettingsStore.SetValue(list.ID, list.SelectedValue)
    End Sub

    ''' <summary>
    ''' Sends the browser to the permissions editor of the feature whose button was clicked. Many
    ''' buttons share one text, so they are told apart by ID.
    ''' </summary>
    Protected Sub PermissionsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles APIPermissionsButton.Click,
            WinAPIPermissionsButton.Click, CreateFoldersInPasswordsHomeButton.Click, HostsTabPermissionsButton.Click,
            HostsPermissionsButton.Click, HostsFolderPermissionsButton.Click, HostDocumentsLinkButton.Click,
            LinkButton1.Click, LinkButton2.Click, LinkButton3.Click, LinkButton4.Click, LinkButton5.Click,
            LinkButton6.Click, LinkButton7.Click, LinkButton8.Click, LinkButton9.Click, LinkButton26.Click,
            LinkButton14.Click, LinkButton10.Click, LinkButton22.Click, LinkButton12.Click,
            LinkButton27.Click, LinkButton16.Click, LinkButton17.Click, LinkButton18.Click,
            LinkButton28.Click, LinkButton30.Click, LinkButton23.Click, LinkButton29.Click,
            LinkButton36.Click, LinkButton32.Click, LinkButton33.Click, LinkButton34.Click,
            LinkButton13.Click, LinkButton11.Click, LinkButton19.Click, LinkButton31.Click,
            LinkButton20.Click, LinkButton35.Click, CreateSharedPasswordListsInPasswordsHomeButton.Click,
            CreatePrivatePasswordListsInPasswordsHomeButton.Click, DragNDropButton.Click,
            EnablePasswordResetButton.Click, ClientRSLLauncherButton.Click, WebRSLLauncherButton.Click,
            RecordSesssionsButton.Click, RemoteSessioCredLinkButton.Click,
            MatchingPasswordPermissions.Click, ManualLaunchButtons.Click
        ' The clicked button's ID becomes the Feature value. For example, LinkButton26 opens
        ' Permissions.aspx?Feature=LinkButton26, which is headed "Permissions: Tools Menu".
        Response.Redirect("~/admin/featureaccess/Permissions.aspx?Feature=" & CType(sender, Control).ID)
    End Sub

    ''' <summary>
    ''' Writes into CodeN the request code of feature N: the Base64 of "installation id:N". The
    ''' installation id is made once and kept in the settings store.
    ''' </summary>
    Protected Sub RequestCodeButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RequestCodeButton1.Click,
            RequestCodeButton2.Click, RequestCodeButton3.Click, RequestCodeButton4.Click, RequestCodeButton5.Click
        ' The feature number is whatever follows the prefix: RequestCodeButton3 gives "3".
        Dim feature As String = CType(sender, Control).ID.Substring("RequestCodeButton".Length)
        Dim installationId As String = SettingsStore.GetValue("InstallationId")
        ' The installation id is created on the first request and stored, so every later request
        ' from this installation reuses it and the same feature always gets the same code.
        If installationId = "" Then
            installationId = Guid.NewGuid().ToString()
            SettingsStore.SetValue("InstallationId", installationId)
        End If
        ' The code is the Base64 of the UTF-8 bytes of the id, a colon and N. For an id X and
        ' feature 3, that is the Base64 of "X:3". The code is written into Code3.
        CType(RadPageView1.FindControl("Code" & feature), TextBox).Text = Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(installationId & ":" & feature))
    End Sub

    ''' <summary>
    ''' This only empties the five boxes. Nothing in the store changes, so unlocked features stay
    ''' unlocked.
    ''' </summary>
    Protected Sub ClearButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearButton.Click
        For Each code As TextBox In New TextBox() {Code1, Code2, Code3, Code4, Code5}
            code.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Sends the unlock code with the request codes to the vendor's licence server. Each feature
    ''' whose box holds a request code is stored as unlocked only when the server accepts the code.
    ''' </summary>
    Protected Sub UnlockButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UnlockButton.Click
        ' Array position n-1 holds the box of feature n. Both the call to the server and the loop
        ' below depend on this order.
        Dim codes As TextBox() = {Code1, Code2, Code3, Code4, Code5}
        ' A blank or whitespace-only unlock code is refused here, before any call to the licence
        ' server.
        If UnlockCode.Text.Trim() = "" Then
            Alert("Please enter the unlock code.")
        ElseIf LicenseServer.Unlock(UnlockCode.Text, codes.Select(Function(code) code.Text).ToArray()) Then
            For n As Integer = 1 To codes.Length
                ' Only features whose box holds text are stored as "True". Empty boxes leave their
                ' stored state unchanged.
                If codes(n - 1).Text <> "" Then SettingsStore.SetValue("Feature" & n, "True")
            Next
            ' Page_Load has already shown the states before this click handler runs, so they are
            ' read again to show the newly stored ones.
            ShowFeatureStates()
        Else
            Alert("The unlock code is not valid.")
        End If
    End Sub

    ''' <summary>
    ''' The script runs when the returned page loads in the browser. The message is placed inside
    ''' single quotes, and the fixed key means at most one alert is registered per response.
    ''' </summary>
    Private Sub Alert(ByVal message As String)
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "unlock", "alert('" & message & "');", True)
    End Sub
End Class
