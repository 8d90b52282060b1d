Imports System.Collections.Generic
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
''' <summary>
''' The permissions editor, ~/admin/featureaccess/Permissions.aspx?Feature=(button ID): the users and
''' security groups allowed to use the feature of one Feature Access button, one a line, kept in the
''' settings store. It has no markup file, so its controls are built here.
''' </summary>
Public Class admin_featureaccess_permissions_aspx
    Inherits Page

    ''' <summary>
    ''' The readable name of each button's feature: the row label on Menu Access, else the feature
    ''' that the text beside the button names.
    ''' </summary>
    Private Shared ReadOnly FeatureNames As New Dictionary(Of String, String) From {
        {"APIPermissionsButton", "API"},
        {"WinAPIPermissionsButton", "WinAPI"},
        {"CreateFoldersInPasswordsHomeButton", "Create Folders in Passwords Home"},
        {"HostsTabPermissionsButton", "Hosts Tab"},
        {"HostsPermissionsButton", "Host Records"},
        {"HostsFolderPermissionsButton", "Hosts Folders"},
        {"HostDocumentsLinkButton", "Host Documents and External Links"},
        {"LinkButton1", "Add Folder"},
        {"LinkButton2", "Add Private Password List"},
        {"LinkButton3", "Add Shared Password List"},
        {"LinkButton4", "Administer Bulk Permissions"},
        {"LinkButton5", "Expiring Passwords Calendar"},
        {"LinkButton6", "Password List Templates"},
        {"LinkButton7", "Request Access to Password Lists"},
        {"LinkButton8", "Request Access to Passwords"},
        {"LinkButton9", "Toggle All Password Lists Visibility"},
        {"LinkButton26", "Tools Menu"},
        {"LinkButton14", "Account Discovery"},
        {"LinkButton10", "Password Generator"},
        {"LinkButton22", "Password Resets In Progress"},
        {"LinkButton12", "Self Destruct Message"},
        {"LinkButton27", "Reports Menu"},
        {"LinkButton16", "Auditing"},
        {"LinkButton17", "Auditing Graphs"},
        {"LinkButton18", "Scheduled Reports"},
        {"LinkButton28", "Preferences Menu"},
        {"LinkButton30", "Preferences"},
        {"LinkButton23", "Email Notifications"},
        {"LinkButton29", "Help Menu"},
        {"LinkButton36", "Browser Extension Manual"},
        {"LinkButton32", "Guided Tour"},
        {"LinkButton33", "Mobile Client Manual"},
        {"LinkButton34", "Online Help"},
        {"LinkButton13", "Password Reset Portal User Manual"},
        {"LinkButton11", "Remote Site Agent Manual"},
        {"LinkButton19", "Security Administrators Manual"},
        {"LinkButton31", "User Manual"},
        {"LinkButton20", "Web API Documentation"},
        {"LinkButton35", "Whats New"},
        {"CreateSharedPasswordListsInPasswordsHomeButton", "Create Shared Password Lists in Passwords Home"},
        {"CreatePrivatePasswordListsInPasswordsHomeButton", "Create Private Password Lists in Passwords Home"},
        {"DragNDropButton", "Drag-N-Drop"},
        {"EnablePasswordResetButton", "Password Reset"},
        {"ClientRSLLauncherButton", "Client Based Remote Session Launcher"},
        {"WebRSLLauncherButton", "Browser Based Remote Session Launcher"},
        {"RecordSesssionsButton", "Session Recording"},
        {"RemoteSessioCredLinkButton", "Remote Session Credentials"},
        {"MatchingPasswordPermissions", "Matching Password Records"},
        {"ManualLaunchButtons", "Manual Launch Buttons"}
    }

    ''' <summary>
    ''' The box holding the feature's list, which renders as a textarea. Its ID is the form field
    ''' name that the posted list arrives under. It is added to the form only when the Feature value
    ''' names a known button, so a page for an unknown feature has no textarea.
    ''' </summary>
    Private ReadOnly Users As New TextBox With {.ID = "Users", .TextMode = TextBoxMode.MultiLine, .Rows = 10, .Columns = 60}
    ''' <summary>
    ''' WithEvents lets the Handles clause on SaveButton_Click attach when the field is created. The
    ''' button is placed in the control tree only for a known feature, so only then can a click be
    ''' raised and a list saved.
    ''' </summary>
    Private WithEvents SaveButton As New Button With {.ID = "SaveButton", .Text = "Save"}

    ''' <summary>
    ''' Each button gets its own key in the settings store. For example, Feature=LinkButton26 gives
    ''' "Permissions:LinkButton26", so saving one feature's list leaves every other feature's list
    ''' untouched.
    ''' </summary>
    Private ReadOnly Property SettingKey As String
        Get
            Return "Permissions:" & Request.QueryString("Feature")
        End Get
    End Property

    ''' <summary>
    ''' The whole control tree is built here, before Init and before post data is loaded. This way
    ''' the box receives its posted text and the button can raise its click on a postback.
    ''' </summary>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Dim featureName As String = Nothing
        Dim form As New HtmlForm With {.ID = "form1"}
        ' The literals write the document shell around the single server form. The head control
        ' goes in before Title is set.
        Controls.Add(New LiteralControl("<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf))
        Controls.Add(New HtmlHead("head"))
        Controls.Add(New LiteralControl(vbCrLf & "<body>" & vbCrLf))
        Controls.Add(form)
        Controls.Add(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        ' A missing Feature becomes "", which matches no key and keeps Nothing out of TryGetValue.
        ' For example, Feature=LinkButton26 finds "Tools Menu", while Feature=Anything finds
        ' nothing and falls to the message branch.
        If FeatureNames.TryGetValue(If(Request.QueryString("Feature"), ""), featureName) Then
            Title = "Permissions: " & featureName
            ' The heading and the page title use the name from the table, not the raw query value.
            form.Controls.Add(New LiteralControl("<h1>Permissions: " & featureName & "</h1>" & vbCrLf & "<p>Users and security groups allowed to use it, one a line:</p>" & vbCrLf))
            form.Controls.Add(Users)
            form.Controls.Add(New LiteralControl("<br />" & vbCrLf))
            form.Controls.Add(SaveButton)
            form.Controls.Add(New LiteralControl(" "))
        Else
            ' An unknown or missing feature gets only the message and the link back: no box and no
            ' Save button.
            Title = "Permissions"
            form.Controls.Add(New LiteralControl("<p>No feature of Feature Access is named here.</p>" & vbCrLf))
        End If
        form.Controls.Add(New HyperLink With {.NavigateUrl = "~/admin/featureaccess/Default.aspx", .Text = "Back to Feature Access"})
    End Sub

    ''' <summary>
    ''' On the first GET the box shows the saved list, or is empty if the key was never saved. On a
    ''' postback the posted text is left in place, so SaveButton_Click stores what the user typed
    ''' rather than the old value.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Not IsPostBack Then Users.Text = SettingsStore.GetValue(SettingKey)
    End Sub

    ''' <summary>
    ''' Stores the list and returns to Feature Access.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        ' The text is stored exactly as typed, line breaks included. Nothing is split or trimmed,
        ' and it replaces any earlier value under the same key.
        SettingsStore.SetValue(SettingKey, Users.Text)
        ' The browser returns to Feature Access, and the save is already written by this point.
        Response.Redirect("~/admin/featureaccess/Default.aspx")
    End Sub
End Class
End Namespace
