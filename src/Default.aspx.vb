Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
''' <summary>
''' The page class builds its entire control tree in code. FrameworkInitialize calls
''' __BuildControlTree, which calls one builder per element, and each builder nests further builder
''' calls for its children. A builder creates its control, stores it in the matching field, sets its
''' ID and properties, and then adds children through IParserAccessor. The fields assigned here,
''' such as Head1, MainPanel and every button, are not declared in this class, so they come from the
''' base type, and code there works on the very controls built here. Render order is exactly the
''' order of the AddParsedSubObject calls.
''' </summary>
Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' This shared flag stays False until a constructor has stored both the string resource and the
    ''' dependency list. Every later construction of this page type reads it and skips that work.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' This field is shared across all instances and typed only as Object. It is never read here
    ''' except to be passed to SetStringResourcePointer, and every (offset, length) pair given to
    ''' CreateResourceBasedLiteralControl indexes into this one resource.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' This field holds the wrapped form returned by GetWrappedFileDependencies. It is filled once
    ''' in the constructor and handed unchanged to AddWrappedFileDependencies on every request, so
    ''' the two-file list is built only once for the application domain.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' The constructor does not build any controls; the control tree is built later, in
    ''' FrameworkInitialize. Here it only records the page's own path and, on the first construction
    ''' of this type, fills the two shared fields used by every later instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
        ' The base page constructor runs first, so inherited members used below, such as
        ' AppRelativeVirtualPath, ReadStringResource and GetWrappedFileDependencies, are ready
        ' before this class touches them.
        MyBase.New()
        ' The page records its own app-relative location so that relative references resolve
        ' against the admin/featureaccess folder. URLs that start with "~/", as most image and
        ' link paths below do, begin at the application root either way.
        Me.AppRelativeVirtualPath = "~/admin/featureaccess/Default.aspx"
        ' The string resource and the file dependency list are shared by every instance of this
        ' page type. The first instance to be constructed fills them, and later instances reuse
        ' them.
        If Not __initialized Then
            ' ReadStringResource loads the static markup kept with this page type. Reading it once
            ' is enough, because FrameworkInitialize on every later instance points at this same
            ' shared object with offset 0.
            __stringResource = Me.ReadStringResource()
            ' A VB array declared with upper bound 1 holds two items, at indexes 0 and 1: the
            ' markup file and its code-behind file.
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/featureaccess/Default.aspx"
            dependencies(1) = "~/admin/featureaccess/Default.aspx.vb"
            ' Both files are wrapped as dependencies, so a change to either one marks this page as
            ' out of date.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' The flag is set only after both shared fields are assigned. If ReadStringResource or
            ' GetWrappedFileDependencies throws, the flag stays False and the next construction
            ' repeats the whole block instead of running with half-filled shared state.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not wired up by name. Every event
    ''' handler must be attached explicitly, with Handles or AddHandler.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Builds the stylesheet link added first in the head.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        ' The link gets no ID and is stored in no field, so code-behind can reach it only through
        ' Head1.Controls, where it is the first child.
        Dim ctrl As New HtmlLink()
        ' The "~/" path is relative to the application and is resolved to a site path when the
        ' link renders.
        ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        ' HtmlLink has a typed property for href but none for rel or type, so these two go through
        ' IAttributeAccessor as raw name and value pairs and render on the link tag as given.
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    ''' <summary>
    ''' The title element gets no ID and no field. It is the third child of Head1, after the
    ''' stylesheet link and the first resource block, and before litHead.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        ' The title starts empty. Because it is the head's title control, setting Page.Title fills
        ' it in.
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the empty literal in the head that code-behind fills in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        ' The literal starts with no text, so until code-behind assigns its Text, it renders
        ' nothing inside the head.
        Dim ctrl As New Literal()
        ' The inherited field is set so code-behind can write into the head through litHead.
        Me.litHead = ctrl
        ' The ID is set after the field is assigned. With the ID in place, the literal can be
        ' found with FindControl as well as through the field.
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the head element. Its children are added in this order: stylesheet link, a resource
    ''' block, title, litHead, then a second resource block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        ' "head" is the tag name the element renders as.
        Dim ctrl As New HtmlHead("head")
        ' Storing the head in Head1 lets code-behind add controls to the head directly. The head
        ' is a server control here, which Page.Title relies on to fill the title element.
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        ' The stylesheet link is built and added before anything else, so it is the head's first
        ' child and renders ahead of the resource markup and the title.
        Dim ctlLink As HtmlLink = Me.__BuildControl__control2()
        Dim ctlTitle As HtmlTitle
        Dim ctlLitHead As Literal
        ' AddParsedSubObject on this interface appends each child to the head's Controls in call
        ' order, and that order is the render order. Every container builder in this class fills
        ' its children through the same pattern.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(ctlLink)
        ' Resource-based literals are read as (offset, length) slices of one shared string
        ' resource. The slices are contiguous and follow the order of the builder methods in this
        ' class: 0 + 312 = 312, then 312 + 799 = 1111, where the API page's first block starts.
        ' The last block, 26301 + 420, ends at 26721. Changing any length means shifting every
        ' later offset by the same amount.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 312, True))
        ctlTitle = Me.__BuildControl__control3()
        parser.AddParsedSubObject(ctlTitle)
        ' litHead sits after the title and before the second resource block, so anything
        ' code-behind writes into it lands between those two in the rendered head.
        ctlLitHead = Me.__BuildControllitHead()
        parser.AddParsedSubObject(ctlLitHead)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(312, 799, True))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AJAX script manager for the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        ' Unlike most controls in this class, the script manager gets no ApplyStyleSheetSkin call,
        ' so theme skins are not applied to it.
        Dim ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ' The AJAX postback timeout is 3600 seconds, one hour. A request slower than that is ended
        ' on the client side.
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AJAX manager. It is added to the form right after the script manager.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        ' The AJAX manager is stored in RadAjaxManager1. This builder gives it no AJAX settings of
        ' its own; besides the skin and ID it only gets the attribute below.
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ' The theme's stylesheet skin is applied before any property is set. Values set after it,
        ' such as ID, text and CSS class, take precedence over the skin. This order is the same in
        ' every builder that calls it.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' This is set as a plain attribute with the string "3600", not through a typed property,
        ' so no numeric check happens here.
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the icon shown in the page title.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        ' The title icon is the first control inside the "title" div, which MainPanel opens in its
        ' first literal, and the resource block at offset 26301 follows it.
        Dim ctrl As New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ' The "~/" URL is resolved from the application root when the image renders, so the icon
        ' path does not depend on this page's folder.
        ctrl.ImageUrl = "~/images/black-feature-access-16.png"
        ' Baseline alignment renders the icon aligned to the text baseline of the title line. The
        ' info icon on the Menu Access page uses AbsBottom instead.
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the API tab. The other tab builders below differ only by their text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.RadTab
        ' Tabs get no ID and no field, so code-behind reaches them only by index through
        ' RadTabStrip1.Tabs. This builder makes the tab at index 0, paired with APIKeyPage.
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The text is the only property telling the tabs apart, since none of the eight sets an ID
        ' or a value.
        ctrl.Text = "API"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 1, paired with FolderOptionsPage, the second page view added to
    ''' RadMultiPage1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Folder Options"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 2, paired with HostsPage, the third page view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hosts"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 3, paired with MenuAccessPage, the fourth page view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Menu Access"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 4, paired with PasswordListOptionsPage, the fifth page view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password List Options"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 5, paired with PasswordResetPage, the sixth page view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Reset Options"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 6, paired with RemoteSessionsPage, the seventh page view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Remote Sessions"
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the tab at index 7, the last, paired with RadPageView1. Its ID does not follow the
    ''' naming of the other seven page views, so pair them by position, not by name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Restricted Features"
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the eight tabs. Their order must match the page view order in RadMultiPage1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        ' The collection passed in is RadTabStrip1.Tabs. Add appends, so each tab's index is its
        ' place in this sequence, from API at 0 to Restricted Features at 7.
        Dim tab1 As Telerik.Web.UI.RadTab = Me.__BuildControl__control5()
        __ctrl.Add(tab1)
        Dim tab2 As Telerik.Web.UI.RadTab = Me.__BuildControl__control6()
        __ctrl.Add(tab2)
        Dim tab3 As Telerik.Web.UI.RadTab = Me.__BuildControl__control7()
        __ctrl.Add(tab3)
        Dim tab4 As Telerik.Web.UI.RadTab = Me.__BuildControl__control8()
        __ctrl.Add(tab4)
        Dim tab5 As Telerik.Web.UI.RadTab = Me.__BuildControl__control9()
        __ctrl.Add(tab5)
        Dim tab6 As Telerik.Web.UI.RadTab = Me.__BuildControl__control10()
        __ctrl.Add(tab6)
        Dim tab7 As Telerik.Web.UI.RadTab = Me.__BuildControl__control11()
        __ctrl.Add(tab7)
        Dim tab8 As Telerik.Web.UI.RadTab = Me.__BuildControl__control12()
        ' There are eight tabs here and eight page views in __BuildControlRadMultiPage1. Adding a
        ' tab without a page view at the same position leaves that tab with no page to show.
        __ctrl.Add(tab8)
    End Sub

    ''' <summary>
    ''' Builds the horizontal tab strip that switches the pages of RadMultiPage1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        ' The tab strip is built before RadMultiPage1 and added ahead of it in MainPanel. It
        ' refers to the multipage only through the ID string below, so that string is the whole
        ' link between the two controls.
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ' HorizontalTop places the tabs in one row above the page content, which is why the strip
        ' sits directly before the multipage in MainPanel.
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ' Index 0 must match the SelectedIndex of RadMultiPage1, so the API tab and the API page
        ' are shown together on first load.
        ctrl.SelectedIndex = 0
        ' Tab i shows page view i of "RadMultiPage1". The eight tabs added below must stay in the
        ' same order as the eight page views added in __BuildControlRadMultiPage1, and this ID
        ' must match the ID set there.
        ctrl.MultiPageID = "RadMultiPage1"
        ' Skin picks one of the library's named visual skins. It is separate from
        ' ApplyStyleSheetSkin above, which applies the ASP.NET theme's skin for this control type.
        ctrl.Skin = "Metro"
        ' Switching tabs does not run page validators, so an incomplete field on one tab does not
        ' block moving to another.
        ctrl.CausesValidation = False
        ' This width matches the 993 px of RadMultiPage1, so the tab strip and its pages line up.
        ctrl.Width = New Unit(993.0R, UnitType.Pixel)
        ' The tabs are added only after every strip property is set, through the strip's own Tabs
        ' collection.
        Me.__BuildControl__control4(ctrl.Tabs)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the first API permissions button. Its inline style floats it left with a 5 px right
    ''' margin so the text after it wraps beside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIPermissionsButton() As LinkButton
        ' This is the first of the two buttons on the API page. Both share the same text, class
        ' and inline style and differ only by ID and field.
        Dim ctrl As New LinkButton()
        Me.APIPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APIPermissionsButton"
        ' The stLink2 class is used by every LinkButton on every page view except Menu Access,
        ' whose row buttons use stLink.
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ' With validation off, a click posts back without running page validators, so its Click
        ' handler runs even when an input elsewhere on the page would fail validation.
        ctrl.CausesValidation = False
        ' Setting style as an attribute puts the float and the right margin on the rendered
        ' anchor. The text after the button can then wrap beside it.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the second API permissions button on the API page, with the same text and style as
    ''' APIPermissionsButton. Code-behind must tell the two apart by ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlWinAPIPermissionsButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.WinAPIPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WinAPIPermissionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the API page with two permission buttons placed between resource-based blocks of
    ''' markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As Telerik.Web.UI.RadPageView
        ' APIKeyPage is the first page view built and the first added to RadMultiPage1, so with
        ' SelectedIndex 0 it is the page shown on first load.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.APIKeyPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APIKeyPage"
        Dim ctlApiButton As LinkButton
        Dim ctlWinApiButton As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' This is the first API block: 1111 + 774 = 1885, exactly where the next block starts, and
        ' APIPermissionsButton renders between the two.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1111, 774, True))
        ctlApiButton = Me.__BuildControlAPIPermissionsButton()
        parser.AddParsedSubObject(ctlApiButton)
        ' 1885 + 533 = 2418, the offset where FolderOptionsPage's first block starts, so this is
        ' the last resource slice belonging to the API page.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1885, 533, True))
        ctlWinApiButton = Me.__BuildControlWinAPIPermissionsButton()
        parser.AddParsedSubObject(ctlWinApiButton)
        ' The closing fieldset and div tags here pair with opening tags earlier in this page view.
        ' Adding or removing a block above must keep them balanced.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                                  " & vbCrLf & vbCrLf & "                            </fieldset>                       " & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the permission button for creating folders in the passwords home.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCreateFoldersInPasswordsHomeButton() As LinkButton
        ' This is the only control on Folder Options. Its text and class match the API buttons,
        ' but it has no inline style, so it does not float.
        Dim ctrl As New LinkButton()
        Me.CreateFoldersInPasswordsHomeButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreateFoldersInPasswordsHomeButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Folder Options page, which has a single permission button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderOptionsPage() As Telerik.Web.UI.RadPageView
        ' This page view has three children: one resource block, the button, and a plain closing
        ' literal.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.FolderOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FolderOptionsPage"
        Dim ctlFoldersButton As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' 2418 + 635 = 3053, where HostsPage's first block starts. This one block holds all of the
        ' page's markup ahead of the button.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2418, 635, True))
        ctlFoldersButton = Me.__BuildControlCreateFoldersInPasswordsHomeButton()
        parser.AddParsedSubObject(ctlFoldersButton)
        ' This closing literal ends the fieldset and div opened by the resource block above, the
        ' only markup before the button. The two have to be edited together.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the button that sets permissions for the Hosts tab itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsTabPermissionsButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.HostsTabPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsTabPermissionsButton"
        ctrl.CssClass = "stLink2"
        ' Unlike the many "Set Permissions" buttons, each Hosts button has its own text, so a user
        ' can tell the four apart on screen.
        ctrl.Text = "Hosts Tab Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsPermissionsButton() As LinkButton
        ' This is the second Hosts button, placed between the blocks at offsets 3767 and 4099.
        Dim ctrl As New LinkButton()
        Me.HostsPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsPermissionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Host Record Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsFolderPermissionsButton() As LinkButton
        ' This is the third Hosts button, placed between the blocks at offsets 4099 and 4409.
        Dim ctrl As New LinkButton()
        Me.HostsFolderPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsFolderPermissionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Hosts Folder Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostDocumentsLinkButton() As LinkButton
        ' This is the fourth and last Hosts button. Only the final resource block at offset 4697
        ' follows it.
        Dim ctrl As New LinkButton()
        Me.HostDocumentsLinkButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostDocumentsLinkButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Host Document and External Link Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Hosts page with four permission buttons, each placed after its own resource-based
    ''' block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As Telerik.Web.UI.RadPageView
        ' Hosts and Menu Access are the two page views that end with a resource block rather than
        ' a plain closing literal, so their closing tags live in the resource text.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.HostsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsPage"
        Dim ctlTabButton As LinkButton
        Dim ctlRecordButton As LinkButton
        Dim ctlFolderButton As LinkButton
        Dim ctlDocumentsButton As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' The five Hosts blocks run 3053 + 714 = 3767, + 332 = 4099, + 310 = 4409, + 288 = 4697, +
        ' 297 = 4994. 4994 is where MenuAccessPage's first block starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3053, 714, True))
        ctlTabButton = Me.__BuildControlHostsTabPermissionsButton()
        parser.AddParsedSubObject(ctlTabButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3767, 332, True))
        ctlRecordButton = Me.__BuildControlHostsPermissionsButton()
        parser.AddParsedSubObject(ctlRecordButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4099, 310, True))
        ctlFolderButton = Me.__BuildControlHostsFolderPermissionsButton()
        parser.AddParsedSubObject(ctlFolderButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4409, 288, True))
        ctlDocumentsButton = Me.__BuildControlHostDocumentsLinkButton()
        parser.AddParsedSubObject(ctlDocumentsButton)
        ' This last block holds all of the markup after HostDocumentsLinkButton, including
        ' whatever closes this page view.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4697, 297, True))
        Return ctrl
    End Function

    ''' <summary>
    ''' This builds the first of the two DisableMenusWithNoAccess choices, shown on the left.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As ListItem
        Dim item As New ListItem()
        ' The item values are the strings "True" and "False". Code reading SelectedValue gets
        ' text, not a Boolean.
        item.Value = "True"
        item.Text = "Disable it for them"
        Return item
    End Function

    ''' <summary>
    ''' This builds the second choice. It is the only ListItem in this class built with Selected
    ''' already True.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        ' "Hide it from them" (value "False") is the preselected choice. If code-behind sets
        ' nothing, menus without access are hidden rather than disabled.
        item.Selected = True
        item.Text = "Hide it from them"
        Return item
    End Function

    ''' <summary>
    ''' Adds the two choices in display order, "disable" first and "hide" second.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As ListItemCollection)
        ' The items are added in display order. With RepeatDirection set to Horizontal, the first
        ' one added renders leftmost.
        Dim item1 As ListItem = Me.__BuildControl__control14()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control15()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds the choice between disabling and hiding menu items a user has no access to.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDisableMenusWithNoAccess() As RadioButtonList
        ' This list is the first control on the Menu Access page, right after the 4994 block and
        ' before the red info icon.
        Dim ctrl As New RadioButtonList()
        Me.DisableMenusWithNoAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableMenusWithNoAccess"
        ' Horizontal puts the two choices side by side on one line instead of stacking them.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Changing the choice posts back immediately. No save button is involved.
        ctrl.AutoPostBack = True
        ' The left float lets the following content sit beside the list. The small negative top
        ' margin lifts the list to line up with the text next to it.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: -3px;")
        ' The items are added last, after the properties, through the list's Items collection.
        Me.__BuildControl__control13(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the red info icon placed above the menu permission table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage38() As Image
        ' Image38 sits between the break literal after DisableMenusWithNoAccess and the 5414
        ' block, ahead of the permission table.
        Dim ctrl As New Image()
        Me.Image38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image38"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage32() As Image
        ' Image32 has no row label or button of its own. It sits between the blocks at offsets
        ' 5414 and 5786.
        Dim ctrl As New Image()
        Me.Image32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image32"
        ctrl.ImageUrl = "~/images/nav-osc.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Image
        ' Image5 is the icon of the Add Folder row, the first table row. Its label literal follows
        ' it directly in MenuAccessPage.
        Dim ctrl As New Image()
        Me.Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/black-password-folders-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the "Set Permissions" button for the Add Folder row. The other numbered LinkButton
    ''' builders below differ only by ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton1() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        ' LinkButton stores a literal added as its first child as its Text, so this ends up the
        ' same as setting Text to "Set Permissions". Every numbered LinkButton below is built the
        ' same way.
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Add Private Password List row. Image7 uses the same file for the
    ''' Add Shared row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim ctrl As New Image()
        Me.Image6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image6"
        ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Add Private Password List row, whose button cell uses the
    ''' alternateRow class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton2() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton2"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Add Shared Password List row, using the same file as Image6.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As Image
        Dim ctrl As New Image()
        Me.Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Add Shared Password List row, which uses a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton3() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton3"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Administer Bulk Permissions row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim ctrl As New Image()
        Me.Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Administer Bulk Permissions row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton4() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton4"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Expiring Passwords Calendar row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As Image
        Dim ctrl As New Image()
        Me.Image9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ctrl.ImageUrl = "~/images/black-calendar-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Expiring Passwords Calendar row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton5() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton5"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Password List Templates row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage10() As Image
        Dim ctrl As New Image()
        Me.Image10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image10"
        ctrl.ImageUrl = "~/images/black-password-list-templates-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Password List Templates row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton6() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton6"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Request Access to Password Lists row. Image12 uses the same file
    ''' for the next row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As Image
        Dim ctrl As New Image()
        Me.Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/black-request-access-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Request Access to Password Lists row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton7() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton7"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Request Access to Passwords row, using the same file as Image11.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage12() As Image
        Dim ctrl As New Image()
        Me.Image12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image12"
        ctrl.ImageUrl = "~/images/black-request-access-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Request Access to Passwords row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton8() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton8"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Toggle All Password Lists Visibility row, the last item row before
    ''' the Tools Menu heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage13() As Image
        Dim ctrl As New Image()
        Me.Image13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image13"
        ctrl.ImageUrl = "~/images/black-toggle-visibility-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Toggle All Password Lists Visibility row. The 387-character block
    ''' before the Tools heading follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton9() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton9"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Tools Menu heading row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage33() As Image
        Dim ctrl As New Image()
        Me.Image33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image33"
        ctrl.ImageUrl = "~/images/black-tools-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Tools Menu heading, placed in the 125 px heading cell rather than
    ''' a centered one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton26() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton26"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Account Discovery row, the first item under the Tools heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage21() As Image
        Dim ctrl As New Image()
        Me.Image21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image21"
        ctrl.ImageUrl = "~/images/black-discover-hosts-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Account Discovery row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton14() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton14"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Password Generator row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Image
        Dim ctrl As New Image()
        Me.Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Password Generator row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton10() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton10"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Password Resets In Progress row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage18() As Image
        Dim ctrl As New Image()
        Me.Image18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image18"
        ctrl.ImageUrl = "~/images/black-pending-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Password Resets In Progress row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton22() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton22"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Self Destruct Message row, the last item under the Tools heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage17() As Image
        Dim ctrl As New Image()
        Me.Image17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image17"
        ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Self Destruct Message row. The block before the Reports heading
    ''' follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton12() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton12"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Reports Menu heading. It uses the same file as Image24 on the
    ''' Auditing Graphs row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage35() As Image
        Dim ctrl As New Image()
        Me.Image35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image35"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Reports Menu heading, in the 125 px heading cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton27() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton27 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton27"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Auditing row, the first item under the Reports heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage23() As Image
        Dim ctrl As New Image()
        Me.Image23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image23"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Auditing row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton16() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton16"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Auditing Graphs row, using the same file as Image35.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage24() As Image
        Dim ctrl As New Image()
        Me.Image24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image24"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Auditing Graphs row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton17() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton17"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Scheduled Reports row, the last item under the Reports heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage25() As Image
        Dim ctrl As New Image()
        Me.Image25 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image25"
        ctrl.ImageUrl = "~/images/black-history-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Scheduled Reports row. The block before the Preferences heading
    ''' follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton18() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton18"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Preferences Menu heading. It uses the same file as Image26 on the
    ''' Preferences row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage36() As Image
        Dim ctrl As New Image()
        Me.Image36 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image36"
        ctrl.ImageUrl = "~/images/black-preferences-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Preferences Menu heading, in the 125 px heading cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton28() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton28"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Preferences item row, using the same file as Image36.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage26() As Image
        Dim ctrl As New Image()
        Me.Image26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image26"
        ctrl.ImageUrl = "~/images/black-preferences-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Preferences item row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton30() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton30"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Email Notifications row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage19() As Image
        Dim ctrl As New Image()
        Me.Image19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image19"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Email Notifications row, in an alternateRow cell. The block
    ''' before the Help heading follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton23() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton23"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Help Menu heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage37() As Image
        Dim ctrl As New Image()
        Me.Image37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image37"
        ctrl.ImageUrl = "~/images/black-help-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Help Menu heading, in the 125 px heading cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton29() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton29"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Browser Extension Manual row, the first item under the Help
    ''' heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage39() As Image
        Dim ctrl As New Image()
        Me.Image39 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image39"
        ctrl.ImageUrl = "~/images/black-chrome-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Browser Extension Manual row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton36() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton36 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton36"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Guided Tour row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage28() As Image
        Dim ctrl As New Image()
        Me.Image28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image28"
        ctrl.ImageUrl = "~/images/black-guided-tour-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Guided Tour row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton32() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton32"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Mobile Client Manual row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage29() As Image
        Dim ctrl As New Image()
        Me.Image29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image29"
        ctrl.ImageUrl = "~/images/black-mobile-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Mobile Client Manual row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton33() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton33"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Online Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage30() As Image
        Dim ctrl As New Image()
        Me.Image30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image30"
        ctrl.ImageUrl = "~/images/black-web-servers-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Online Help row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton34() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton34"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Password Reset Portal User Manual row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage14() As Image
        Dim ctrl As New Image()
        Me.Image14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image14"
        ctrl.ImageUrl = "~/images/black-reset-portal-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Password Reset Portal User Manual row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton13() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton13"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Remote Site Agent Manual row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage15() As Image
        Dim ctrl As New Image()
        Me.Image15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image15"
        ctrl.ImageUrl = "~/images/black-building-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Remote Site Agent Manual row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton11() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton11"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Security Administrators Manual row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage16() As Image
        Dim ctrl As New Image()
        Me.Image16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image16"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Security Administrators Manual row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton19() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton19"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the User Manual row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage27() As Image
        Dim ctrl As New Image()
        Me.Image27 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image27"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the User Manual row, in a plain cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton31() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton31"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Web API Documentation row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage20() As Image
        Dim ctrl As New Image()
        Me.Image20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image20"
        ctrl.ImageUrl = "~/images/black-web-api-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Web API Documentation row, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton20() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton20"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the icon for the Whats New row, the last row of the table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage31() As Image
        Dim ctrl As New Image()
        Me.Image31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image31"
        ctrl.ImageUrl = "~/images/black-new-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the button for the Whats New row and the last control on the Menu Access page. Only
    ''' the final block at offset 13200 follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton35() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton35"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Menu Access page. Each row is an icon, a label literal and a "Set Permissions"
    ''' link button. All these buttons share the same text, so only their IDs tell them apart. The
    ''' ID numbers do not follow row order, for example LinkButton26 sits on the Tools Menu row, so
    ''' find a row by its label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMenuAccessPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.MenuAccessPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MenuAccessPage"
        Dim parser As IParserAccessor = ctrl
        ' 4994 + 420 = 5414, the start of the next block. This first slice is all the markup ahead
        ' of the radio list.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4994, 420, True))
        Dim ctlDisableMenus As RadioButtonList = Me.__BuildControlDisableMenusWithNoAccess()
        parser.AddParsedSubObject(ctlDisableMenus)
        ' This plain literal, with two line breaks, separates the radio list from the info icon.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        "))
        ' This red info icon uses AbsBottom alignment, unlike the Baseline icons in the rows
        ' below.
        Dim ctlImage38 As Image = Me.__BuildControlImage38()
        parser.AddParsedSubObject(ctlImage38)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5414, 372, True))
        Dim ctlImage32 As Image = Me.__BuildControlImage32()
        parser.AddParsedSubObject(ctlImage32)
        ' 5786 + 516 = 6302. The literal after the next icon closes that icon's cell, so the
        ' markup opening the Add Folder row has to come from the resource text up to this point.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5786, 516, True))
        Dim ctlImage5 As Image = Me.__BuildControlImage5()
        parser.AddParsedSubObject(ctlImage5)
        ' The label text follows the icon directly, so it shares the icon's cell.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Add Folder</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton1 As LinkButton = Me.__BuildControlLinkButton1()
        parser.AddParsedSubObject(ctlLinkButton1)
        ' Each 265-character block here sits after a plain-cell button and before the next icon,
        ' and the row that follows always uses an alternateRow cell. For example, 6302 + 265 =
        ' 6567.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6302, 265, True))
        Dim ctlImage6 As Image = Me.__BuildControlImage6()
        parser.AddParsedSubObject(ctlImage6)
        ' Rows alternate between plain cells and cells with the "alternateRow" class. A row added
        ' or removed here shifts that striping for every row after it.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Add Private Password List</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton2 As LinkButton = Me.__BuildControlLinkButton2()
        parser.AddParsedSubObject(ctlLinkButton2)
        ' After an alternateRow button, a plain literal closes that cell and row and opens the
        ' next row and its first cell, so no resource block is needed there.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage7 As Image = Me.__BuildControlImage7()
        parser.AddParsedSubObject(ctlImage7)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Add Shared Password List</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton3 As LinkButton = Me.__BuildControlLinkButton3()
        parser.AddParsedSubObject(ctlLinkButton3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6567, 265, True))
        Dim ctlImage1 As Image = Me.__BuildControlImage1()
        parser.AddParsedSubObject(ctlImage1)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Administer Bulk Permissions</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton4 As LinkButton = Me.__BuildControlLinkButton4()
        parser.AddParsedSubObject(ctlLinkButton4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage9 As Image = Me.__BuildControlImage9()
        parser.AddParsedSubObject(ctlImage9)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Expiring Passwords Calendar</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton5 As LinkButton = Me.__BuildControlLinkButton5()
        parser.AddParsedSubObject(ctlLinkButton5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6832, 265, True))
        Dim ctlImage10 As Image = Me.__BuildControlImage10()
        parser.AddParsedSubObject(ctlImage10)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Password List Templates</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton6 As LinkButton = Me.__BuildControlLinkButton6()
        parser.AddParsedSubObject(ctlLinkButton6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage11 As Image = Me.__BuildControlImage11()
        parser.AddParsedSubObject(ctlImage11)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Request Access to Password Lists</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton7 As LinkButton = Me.__BuildControlLinkButton7()
        parser.AddParsedSubObject(ctlLinkButton7)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7097, 265, True))
        Dim ctlImage12 As Image = Me.__BuildControlImage12()
        parser.AddParsedSubObject(ctlImage12)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Request Access to Passwords</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton8 As LinkButton = Me.__BuildControlLinkButton8()
        parser.AddParsedSubObject(ctlLinkButton8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage13 As Image = Me.__BuildControlImage13()
        parser.AddParsedSubObject(ctlImage13)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Toggle All Password Lists Visibility</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton9 As LinkButton = Me.__BuildControlLinkButton9()
        parser.AddParsedSubObject(ctlLinkButton9)
        ' The 387-character blocks come just before each menu heading icon: Tools here, then
        ' Reports, Preferences and Help. Here, 7362 + 387 = 7749.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7362, 387, True))
        Dim ctlImage33 As Image = Me.__BuildControlImage33()
        parser.AddParsedSubObject(ctlImage33)
        ' Menu headings such as Tools, Reports, Preferences and Help close a div in their cell and
        ' put their button in a 125 px cell, unlike the item rows.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Tools Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton26 As LinkButton = Me.__BuildControlLinkButton26()
        parser.AddParsedSubObject(ctlLinkButton26)
        ' After each heading button comes a longer block (647 here, then 591, 589 and 589) that
        ' leads into the heading's first item row. Here, 7749 + 647 = 8396.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7749, 647, True))
        Dim ctlImage21 As Image = Me.__BuildControlImage21()
        parser.AddParsedSubObject(ctlImage21)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Account Discovery</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton14 As LinkButton = Me.__BuildControlLinkButton14()
        parser.AddParsedSubObject(ctlLinkButton14)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage3 As Image = Me.__BuildControlImage3()
        parser.AddParsedSubObject(ctlImage3)
        ' Password Generator, Password Resets In Progress and Self Destruct Message use plain
        ' cells one after another, with no alternateRow row between them.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Generator</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton10 As LinkButton = Me.__BuildControlLinkButton10()
        parser.AddParsedSubObject(ctlLinkButton10)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage18 As Image = Me.__BuildControlImage18()
        parser.AddParsedSubObject(ctlImage18)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Resets In Progress</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton22 As LinkButton = Me.__BuildControlLinkButton22()
        parser.AddParsedSubObject(ctlLinkButton22)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage17 As Image = Me.__BuildControlImage17()
        parser.AddParsedSubObject(ctlImage17)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Self Destruct Message</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton12 As LinkButton = Me.__BuildControlLinkButton12()
        parser.AddParsedSubObject(ctlLinkButton12)
        ' 8396 + 387 = 8783, which leads into the Reports Menu heading.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8396, 387, True))
        Dim ctlImage35 As Image = Me.__BuildControlImage35()
        parser.AddParsedSubObject(ctlImage35)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Reports Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton27 As LinkButton = Me.__BuildControlLinkButton27()
        parser.AddParsedSubObject(ctlLinkButton27)
        ' 8783 + 591 = 9374, which leads into the Auditing row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8783, 591, True))
        Dim ctlImage23 As Image = Me.__BuildControlImage23()
        parser.AddParsedSubObject(ctlImage23)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Auditing</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton16 As LinkButton = Me.__BuildControlLinkButton16()
        parser.AddParsedSubObject(ctlLinkButton16)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9374, 265, True))
        Dim ctlImage24 As Image = Me.__BuildControlImage24()
        parser.AddParsedSubObject(ctlImage24)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Auditing Graphs</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton17 As LinkButton = Me.__BuildControlLinkButton17()
        parser.AddParsedSubObject(ctlLinkButton17)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage25 As Image = Me.__BuildControlImage25()
        parser.AddParsedSubObject(ctlImage25)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Scheduled Reports</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton18 As LinkButton = Me.__BuildControlLinkButton18()
        parser.AddParsedSubObject(ctlLinkButton18)
        ' 9639 + 387 = 10026, before the Preferences Menu heading.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9639, 387, True))
        Dim ctlImage36 As Image = Me.__BuildControlImage36()
        parser.AddParsedSubObject(ctlImage36)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Preferences Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton28 As LinkButton = Me.__BuildControlLinkButton28()
        parser.AddParsedSubObject(ctlLinkButton28)
        ' 10026 + 589 = 10615, before the Preferences item row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10026, 589, True))
        Dim ctlImage26 As Image = Me.__BuildControlImage26()
        parser.AddParsedSubObject(ctlImage26)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Preferences</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton30 As LinkButton = Me.__BuildControlLinkButton30()
        parser.AddParsedSubObject(ctlLinkButton30)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10615, 265, True))
        Dim ctlImage19 As Image = Me.__BuildControlImage19()
        parser.AddParsedSubObject(ctlImage19)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Email Notifications</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton23 As LinkButton = Me.__BuildControlLinkButton23()
        parser.AddParsedSubObject(ctlLinkButton23)
        ' 10880 + 387 = 11267, before the Help Menu heading.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10880, 387, True))
        Dim ctlImage37 As Image = Me.__BuildControlImage37()
        parser.AddParsedSubObject(ctlImage37)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Help Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton29 As LinkButton = Me.__BuildControlLinkButton29()
        parser.AddParsedSubObject(ctlLinkButton29)
        ' 11267 + 589 = 11856, before the Browser Extension Manual row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11267, 589, True))
        Dim ctlImage39 As Image = Me.__BuildControlImage39()
        parser.AddParsedSubObject(ctlImage39)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Browser Extension Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton36 As LinkButton = Me.__BuildControlLinkButton36()
        parser.AddParsedSubObject(ctlLinkButton36)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11856, 265, True))
        Dim ctlImage28 As Image = Me.__BuildControlImage28()
        parser.AddParsedSubObject(ctlImage28)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Guided Tour</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton32 As LinkButton = Me.__BuildControlLinkButton32()
        parser.AddParsedSubObject(ctlLinkButton32)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage29 As Image = Me.__BuildControlImage29()
        parser.AddParsedSubObject(ctlImage29)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Mobile Client Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton33 As LinkButton = Me.__BuildControlLinkButton33()
        parser.AddParsedSubObject(ctlLinkButton33)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12121, 265, True))
        Dim ctlImage30 As Image = Me.__BuildControlImage30()
        parser.AddParsedSubObject(ctlImage30)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Online Help</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton34 As LinkButton = Me.__BuildControlLinkButton34()
        parser.AddParsedSubObject(ctlLinkButton34)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage14 As Image = Me.__BuildControlImage14()
        parser.AddParsedSubObject(ctlImage14)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Reset Portal User Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton13 As LinkButton = Me.__BuildControlLinkButton13()
        parser.AddParsedSubObject(ctlLinkButton13)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage15 As Image = Me.__BuildControlImage15()
        parser.AddParsedSubObject(ctlImage15)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Remote Site Agent Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton11 As LinkButton = Me.__BuildControlLinkButton11()
        parser.AddParsedSubObject(ctlLinkButton11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12386, 265, True))
        Dim ctlImage16 As Image = Me.__BuildControlImage16()
        parser.AddParsedSubObject(ctlImage16)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Security Administrators Manual</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton19 As LinkButton = Me.__BuildControlLinkButton19()
        parser.AddParsedSubObject(ctlLinkButton19)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage27 As Image = Me.__BuildControlImage27()
        parser.AddParsedSubObject(ctlImage27)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;User Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton31 As LinkButton = Me.__BuildControlLinkButton31()
        parser.AddParsedSubObject(ctlLinkButton31)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12651, 265, True))
        Dim ctlImage20 As Image = Me.__BuildControlImage20()
        parser.AddParsedSubObject(ctlImage20)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Web API Documentation</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton20 As LinkButton = Me.__BuildControlLinkButton20()
        parser.AddParsedSubObject(ctlLinkButton20)
        ' This block is 284 characters instead of the usual 265, and the Whats New row after it
        ' uses a plain cell rather than an alternateRow one. 12916 + 284 = 13200.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12916, 284, True))
        Dim ctlImage31 As Image = Me.__BuildControlImage31()
        parser.AddParsedSubObject(ctlImage31)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Whats New</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton35 As LinkButton = Me.__BuildControlLinkButton35()
        parser.AddParsedSubObject(ctlLinkButton35)
        ' 13200 + 320 = 13520, where PasswordListOptionsPage's first block starts. This final
        ' slice holds all of the markup after the last row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13200, 320, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCreateSharedPasswordListsInPasswordsHomeButton() As LinkButton
        ' This is the first of three Password List Options buttons, placed between the blocks at
        ' offsets 13520 and 14197.
        Dim ctrl As New LinkButton()
        Me.CreateSharedPasswordListsInPasswordsHomeButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreateSharedPasswordListsInPasswordsHomeButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton() As LinkButton
        ' This is the second Password List Options button, placed between the blocks at offsets
        ' 14197 and 14530. Its text and class match the first button, so only the ID tells them
        ' apart.
        Dim ctrl As New LinkButton()
        Me.CreatePrivatePasswordListsInPasswordsHomeButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreatePrivatePasswordListsInPasswordsHomeButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDragNDropButton() As LinkButton
        ' This is the third button on the page. Its text differs from the two "Set Permissions"
        ' buttons, and the closing literal follows it directly.
        Dim ctrl As New LinkButton()
        Me.DragNDropButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DragNDropButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Drag-N-Drop Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Password List Options page with buttons for shared lists, private lists and
    ''' drag-and-drop.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListOptionsPage() As Telerik.Web.UI.RadPageView
        ' This page view alternates four resource blocks with three buttons and ends with a plain
        ' closing literal.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PasswordListOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListOptionsPage"
        Dim ctlSharedButton As LinkButton
        Dim ctlPrivateButton As LinkButton
        Dim ctlDragDropButton As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' The slices run 13520 + 677 = 14197, + 333 = 14530, + 363 = 14893, and 14893 is where
        ' PasswordResetPage's block starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13520, 677, True))
        ctlSharedButton = Me.__BuildControlCreateSharedPasswordListsInPasswordsHomeButton()
        parser.AddParsedSubObject(ctlSharedButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14197, 333, True))
        ctlPrivateButton = Me.__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton()
        parser.AddParsedSubObject(ctlPrivateButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14530, 363, True))
        ctlDragDropButton = Me.__BuildControlDragNDropButton()
        parser.AddParsedSubObject(ctlDragDropButton)
        ' This closing literal ends the fieldset and div that were opened in this page view's
        ' resource blocks.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                              <br /><br />" & vbCrLf & "                        </fieldset>                      " & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the button for enabling password reset. It floats left like the API permission
    ''' buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlEnablePasswordResetButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.EnablePasswordResetButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnablePasswordResetButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Set Permissions"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Password Reset Options page. Its single button is preceded by the largest
    ''' resource block on the page, 1068 characters.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetPage() As Telerik.Web.UI.RadPageView
        ' This page view has three children: one resource block, EnablePasswordResetButton, and a
        ' closing literal.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PasswordResetPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetPage"
        Dim ctlResetButton As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' 14893 + 1068 = 15961, the offset where RemoteSessionsPage's first block starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14893, 1068, True))
        ctlResetButton = Me.__BuildControlEnablePasswordResetButton()
        parser.AddParsedSubObject(ctlResetButton)
        ' This literal closes an inner div, then the fieldset, then the outer div, all opened in
        ' the resource block above. RemoteSessionsPage ends with a literal of the same shape.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                 <br /><br />" & vbCrLf & "                              </div>" & vbCrLf & vbCrLf & "                            </fieldset>" & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the permission button for the client-based remote session launcher.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlClientRSLLauncherButton() As LinkButton
        ' This is the first control on the Remote Sessions page, after the block at offset 15961.
        Dim ctrl As New LinkButton()
        Me.ClientRSLLauncherButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClientRSLLauncherButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Client Based Remote Session Launcher Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the permission button for the browser-based remote session launcher.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlWebRSLLauncherButton() As LinkButton
        ' This button sits between the blocks at offsets 16675 and 16950. Its text differs from
        ' the client launcher button only in the word "Browser".
        Dim ctrl As New LinkButton()
        Me.WebRSLLauncherButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WebRSLLauncherButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Browser Based Remote Session Launcher Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of HideRSLControls, with the string value "True".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of HideRSLControls, with the string value "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes ("True") first and No ("False") second. The other Yes/No lists on this page use the
    ''' same values and order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control17()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control18()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds a Yes/No list that posts back as soon as it changes and skips validation. No item is
    ''' preselected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideRSLControls() As RadioButtonList
        ' This list sits between the blocks at offsets 16950 and 17306. Neither item is selected,
        ' so SelectedValue is empty until code-behind picks one.
        Dim ctrl As New RadioButtonList()
        Me.HideRSLControls = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideRSLControls"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ' With AutoPostBack on and validation off, choosing Yes or No posts back at once and the
        ' change event fires without running validators.
        ctrl.AutoPostBack = True
        Me.__BuildControl__control16(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of HideClientButtonsRemoteSites. Each list gets its own ListItem
    ''' objects, so selecting in one list never changes another.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of HideClientButtonsRemoteSites, with the string value "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills HideClientButtonsRemoteSites with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control20()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control21()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds a Yes/No list that posts back on change, in the same form as HideRSLControls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideClientButtonsRemoteSites() As RadioButtonList
        ' This list sits between the blocks at offsets 17306 and 17594.
        Dim ctrl As New RadioButtonList()
        Me.HideClientButtonsRemoteSites = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideClientButtonsRemoteSites"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        Me.__BuildControl__control19(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the button that selects users whose sessions are recorded.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRecordSesssionsButton() As LinkButton
        ' This button sits between the blocks at offsets 17594 and 17933.
        Dim ctrl As New LinkButton()
        Me.RecordSesssionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RecordSesssionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Record Sessions For Selected Users"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of SessionRecordingWarning.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of SessionRecordingWarning.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills SessionRecordingWarning with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control23()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control24()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds a Yes/No list that posts back on change, in the same form as HideRSLControls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSessionRecordingWarning() As RadioButtonList
        ' This list sits between the blocks at offsets 17933 and 18194, right after
        ' RecordSesssionsButton's slice.
        Dim ctrl As New RadioButtonList()
        Me.SessionRecordingWarning = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SessionRecordingWarning"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        Me.__BuildControl__control22(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the permission button for remote session credentials.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessioCredLinkButton() As LinkButton
        ' This button sits between the blocks at offsets 18194 and 18511.
        Dim ctrl As New LinkButton()
        Me.RemoteSessioCredLinkButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteSessioCredLinkButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Remote Session Credential Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the permission button for matching password records.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMatchingPasswordPermissions() As LinkButton
        ' This button sits between the blocks at offsets 18511 and 19022.
        Dim ctrl As New LinkButton()
        Me.MatchingPasswordPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MatchingPasswordPermissions"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Matching Password Record Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the permission button for manual launch buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlManualLaunchButtons() As LinkButton
        ' This is the last control on the Remote Sessions page. The closing literal follows it
        ' directly.
        Dim ctrl As New LinkButton()
        Me.ManualLaunchButtons = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ManualLaunchButtons"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Manual Launch Button Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Remote Sessions page. Buttons and Yes/No lists alternate with resource-based
    ''' blocks, and their order here is the order they render in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionsPage() As Telerik.Web.UI.RadPageView
        ' This page view holds nine controls: six LinkButtons and three AutoPostBack Yes/No lists.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.RemoteSessionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteSessionsPage"
        Dim ctlClientLauncher As LinkButton
        Dim ctlWebLauncher As LinkButton
        Dim ctlHideRsl As RadioButtonList
        Dim ctlHideClientButtons As RadioButtonList
        Dim ctlRecordSessions As LinkButton
        Dim ctlRecordingWarning As RadioButtonList
        Dim ctlCredentialButton As LinkButton
        Dim ctlMatchingButton As LinkButton
        Dim ctlManualLaunch As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' The slices run 15961 + 714 = 16675, + 275 = 16950, + 356 = 17306, + 288 = 17594, + 339 =
        ' 17933, + 261 = 18194, + 317 = 18511, + 511 = 19022, + 312 = 19334, where RadPageView1
        ' begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15961, 714, True))
        ctlClientLauncher = Me.__BuildControlClientRSLLauncherButton()
        parser.AddParsedSubObject(ctlClientLauncher)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16675, 275, True))
        ctlWebLauncher = Me.__BuildControlWebRSLLauncherButton()
        parser.AddParsedSubObject(ctlWebLauncher)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16950, 356, True))
        ctlHideRsl = Me.__BuildControlHideRSLControls()
        parser.AddParsedSubObject(ctlHideRsl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17306, 288, True))
        ctlHideClientButtons = Me.__BuildControlHideClientButtonsRemoteSites()
        parser.AddParsedSubObject(ctlHideClientButtons)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17594, 339, True))
        ctlRecordSessions = Me.__BuildControlRecordSesssionsButton()
        parser.AddParsedSubObject(ctlRecordSessions)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17933, 261, True))
        ctlRecordingWarning = Me.__BuildControlSessionRecordingWarning()
        parser.AddParsedSubObject(ctlRecordingWarning)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18194, 317, True))
        ctlCredentialButton = Me.__BuildControlRemoteSessioCredLinkButton()
        parser.AddParsedSubObject(ctlCredentialButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18511, 511, True))
        ctlMatchingButton = Me.__BuildControlMatchingPasswordPermissions()
        parser.AddParsedSubObject(ctlMatchingButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19022, 312, True))
        ctlManualLaunch = Me.__BuildControlManualLaunchButtons()
        parser.AddParsedSubObject(ctlManualLaunch)
        ' This literal closes the inner div, the fieldset and the outer div, in the same shape as
        ' PasswordResetPage's closing literal.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                 <br />" & vbCrLf & "                              </div>" & vbCrLf & vbCrLf & "                            </fieldset>" & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the hidden notice label shown on the Restricted Features page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFIPSAlert() As Label
        ' The label sits between the blocks at offsets 19334 and 19957, above the five feature
        ' rows.
        Dim ctrl As New Label()
        Me.FIPSAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FIPSAlert"
        ' The label is hidden by default and renders nothing until code-behind sets Visible to
        ' True.
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        ' Label takes a lone literal child as its Text, so this markup becomes the label's text
        ' and renders as HTML, with the strong tags intact, once the label is visible.
        parser.AddParsedSubObject(New LiteralControl("<strong>(Please let CybeNex know you are using FIPS Encryption)</strong>"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of Feature1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of Feature1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills Feature1 with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control26()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control27()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list for the first restricted feature. It has no item preselected, so
    ''' SelectedValue stays empty until code-behind sets it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFeature1() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.Feature1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Feature1"
        ' Horizontal lays out Yes and No on one line.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The list is disabled, so the user cannot change it. Browsers do not submit disabled
        ' inputs, so its selection does not come back in a postback.
        ctrl.Enabled = False
        Me.__BuildControl__control25(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the request-code button for feature 1. RequestCodeButton2 to 5 differ from it only by
    ''' ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton1() As LinkButton
        Dim ctrl As New LinkButton()
        Me.RequestCodeButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestCodeButton1"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Generate Request Code"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the request-code text box for feature 1. Code2 to Code5 below are identical except
    ''' for their IDs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCode1() As TextBox
        Dim ctrl As New TextBox()
        Me.Code1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Code1"
        ' The box is 300 px wide. The UnlockCode box further down is 700 px wide.
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ' MaxLength is rendered as the input's maxlength, so the 300-character limit applies in
        ' the browser. It does not limit what a post can carry.
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of Feature2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of Feature2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills Feature2 with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control29()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control30()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Feature2 has the same form as Feature1: horizontal, disabled, and with no item preselected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFeature2() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.Feature2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Feature2"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.Enabled = False
        Me.__BuildControl__control28(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' This button belongs with Feature2 and Code2, and renders between them on the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton2() As LinkButton
        Dim ctrl As New LinkButton()
        Me.RequestCodeButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestCodeButton2"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Generate Request Code"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the request-code box of feature 2, the last control of that group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCode2() As TextBox
        Dim ctrl As New TextBox()
        Me.Code2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Code2"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of Feature3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of Feature3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills Feature3 with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control32()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control33()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Feature3 is disabled and horizontal like the other four feature lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFeature3() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.Feature3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Feature3"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.Enabled = False
        Me.__BuildControl__control31(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' This button belongs with Feature3 and Code3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton3() As LinkButton
        Dim ctrl As New LinkButton()
        Me.RequestCodeButton3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestCodeButton3"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Generate Request Code"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the request-code box of feature 3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCode3() As TextBox
        Dim ctrl As New TextBox()
        Me.Code3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Code3"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of Feature4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of Feature4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills Feature4 with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control35()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control36()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Feature4 is disabled and horizontal like the other feature lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFeature4() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.Feature4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Feature4"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.Enabled = False
        Me.__BuildControl__control34(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' This button belongs with Feature4 and Code4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton4() As LinkButton
        Dim ctrl As New LinkButton()
        Me.RequestCodeButton4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestCodeButton4"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Generate Request Code"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the request-code box of feature 4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCode4() As TextBox
        Dim ctrl As New TextBox()
        Me.Code4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Code4"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the "Yes" item of Feature5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This is the "No" item of Feature5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' This fills Feature5 with Yes first, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = Me.__BuildControl__control38()
        __ctrl.Add(item1)
        Dim item2 As ListItem = Me.__BuildControl__control39()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Feature5 is the last feature list and is built like the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlFeature5() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.Feature5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Feature5"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.Enabled = False
        Me.__BuildControl__control37(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' This button belongs with Feature5 and Code5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequestCodeButton5() As LinkButton
        Dim ctrl As New LinkButton()
        Me.RequestCodeButton5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestCodeButton5"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Generate Request Code"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the request-code box of feature 5, the last of the five.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCode5() As TextBox
        Dim ctrl As New TextBox()
        Me.Code5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Code5"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the button that clears the request codes. It skips validation like the other buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlClearButton() As LinkButton
        ' The button comes after Code5, between the blocks at offsets 25567 and 25889. Nothing in
        ' this builder ties it to the code boxes; whatever it clears is decided in its Click
        ' handler.
        Dim ctrl As New LinkButton()
        Me.ClearButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Clear Request Codes"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the single text box where an unlock code is entered for the restricted features.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUnlockCode() As TextBox
        Dim ctrl As New TextBox()
        Me.UnlockCode = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UnlockCode"
        ' At 700 px, this box is more than twice as wide as each 300 px request-code box.
        ctrl.Width = New Unit(700.0R, UnitType.Pixel)
        ' The unlock code box allows 700 characters, more than the 300 allowed in each
        ' request-code box. The limit applies in the browser only.
        ctrl.MaxLength = 700
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Unlock button that submits the code in UnlockCode.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUnlockButton() As LinkButton
        ' This is the final control of the Restricted Features page view. It comes right after
        ' UnlockCode and before the closing literal.
        Dim ctrl As New LinkButton()
        Me.UnlockButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UnlockButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Unlock"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Restricted Features page. For each of features 1 to 5 it adds a disabled Yes/No
    ''' list, a request-code button and a code box, then the clear button, the unlock code box and
    ''' the Unlock button. Numbered controls must keep the same number across all three kinds:
    ''' Feature3, RequestCodeButton3 and Code3 belong together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView
        ' This is the eighth page view. It holds the notice label, five feature groups, the clear
        ' button, the unlock box and the Unlock button.
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"
        Dim ctlFipsAlert As Label
        Dim ctlFeature1 As RadioButtonList
        Dim ctlRequest1 As LinkButton
        Dim ctlCode1 As TextBox
        Dim ctlFeature2 As RadioButtonList
        Dim ctlRequest2 As LinkButton
        Dim ctlCode2 As TextBox
        Dim ctlFeature3 As RadioButtonList
        Dim ctlRequest3 As LinkButton
        Dim ctlCode3 As TextBox
        Dim ctlFeature4 As RadioButtonList
        Dim ctlRequest4 As LinkButton
        Dim ctlCode4 As TextBox
        Dim ctlFeature5 As RadioButtonList
        Dim ctlRequest5 As LinkButton
        Dim ctlCode5 As TextBox
        Dim ctlClear As LinkButton
        Dim ctlUnlockCode As TextBox
        Dim ctlUnlock As LinkButton
        Dim parser As IParserAccessor = ctrl
        ' 19334 + 623 = 19957. This first slice precedes the FIPSAlert label.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19334, 623, True))
        ctlFipsAlert = Me.__BuildControlFIPSAlert()
        parser.AddParsedSubObject(ctlFipsAlert)
        ' Each feature group has the same slice shape: a long block before FeatureN (771, 578,
        ' 535, 539 and 582 characters), then 261 before the request button and 260 before the code
        ' box.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19957, 771, True))
        ctlFeature1 = Me.__BuildControlFeature1()
        parser.AddParsedSubObject(ctlFeature1)
        ' For feature 1 the slices run 19957 + 771 = 20728, + 261 = 20989, + 260 = 21249.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20728, 261, True))
        ctlRequest1 = Me.__BuildControlRequestCodeButton1()
        parser.AddParsedSubObject(ctlRequest1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20989, 260, True))
        ctlCode1 = Me.__BuildControlCode1()
        parser.AddParsedSubObject(ctlCode1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21249, 578, True))
        ctlFeature2 = Me.__BuildControlFeature2()
        parser.AddParsedSubObject(ctlFeature2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21827, 261, True))
        ctlRequest2 = Me.__BuildControlRequestCodeButton2()
        parser.AddParsedSubObject(ctlRequest2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22088, 260, True))
        ctlCode2 = Me.__BuildControlCode2()
        parser.AddParsedSubObject(ctlCode2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22348, 535, True))
        ctlFeature3 = Me.__BuildControlFeature3()
        parser.AddParsedSubObject(ctlFeature3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22883, 261, True))
        ctlRequest3 = Me.__BuildControlRequestCodeButton3()
        parser.AddParsedSubObject(ctlRequest3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23144, 260, True))
        ctlCode3 = Me.__BuildControlCode3()
        parser.AddParsedSubObject(ctlCode3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23404, 539, True))
        ctlFeature4 = Me.__BuildControlFeature4()
        parser.AddParsedSubObject(ctlFeature4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23943, 261, True))
        ctlRequest4 = Me.__BuildControlRequestCodeButton4()
        parser.AddParsedSubObject(ctlRequest4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24204, 260, True))
        ctlCode4 = Me.__BuildControlCode4()
        parser.AddParsedSubObject(ctlCode4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24464, 582, True))
        ctlFeature5 = Me.__BuildControlFeature5()
        parser.AddParsedSubObject(ctlFeature5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25046, 261, True))
        ctlRequest5 = Me.__BuildControlRequestCodeButton5()
        parser.AddParsedSubObject(ctlRequest5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25307, 260, True))
        ctlCode5 = Me.__BuildControlCode5()
        parser.AddParsedSubObject(ctlCode5)
        ' 25567 + 322 = 25889 and 25889 + 412 = 26301. The next slice starting at 26301 belongs to
        ' MainPanel, so this page view holds the last offsets before it.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25567, 322, True))
        ctlClear = Me.__BuildControlClearButton()
        parser.AddParsedSubObject(ctlClear)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25889, 412, True))
        ctlUnlockCode = Me.__BuildControlUnlockCode()
        parser.AddParsedSubObject(ctlUnlockCode)
        ' This literal is the only separator between the unlock code box and the Unlock button.
        parser.AddParsedSubObject(New LiteralControl(" "))
        ctlUnlock = Me.__BuildControlUnlockButton()
        parser.AddParsedSubObject(ctlUnlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                             <br /><br />" & vbCrLf & "                             </fieldset>                         " & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the page container for the tab strip. The page views are added in tab order: API,
    ''' Folder Options, Hosts, Menu Access, Password List Options, Password Reset Options, Remote
    ''' Sessions, Restricted Features.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        ' The multipage holds the eight page views, in the same order as the tabs.
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ' This must equal the tab strip's SelectedIndex. If only one of them changes, the
        ' highlighted tab and the visible page disagree.
        ctrl.SelectedIndex = 0
        Dim ctlApiPage As Telerik.Web.UI.RadPageView
        Dim ctlFolderPage As Telerik.Web.UI.RadPageView
        Dim ctlHostsPage As Telerik.Web.UI.RadPageView
        Dim ctlMenuPage As Telerik.Web.UI.RadPageView
        Dim ctlListOptionsPage As Telerik.Web.UI.RadPageView
        Dim ctlResetPage As Telerik.Web.UI.RadPageView
        Dim ctlRemotePage As Telerik.Web.UI.RadPageView
        Dim ctlRestrictedPage As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(993.0R, UnitType.Pixel)
        ' The multiPage class styles the container that wraps all eight page views.
        ctrl.CssClass = "multiPage"
        ' Children are added through this parser only after the width and class are set.
        parser = ctrl
        ' The HTML comments in these literals are sent to the browser as part of the page.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "                <!-- Beginning of API Tab -->" & vbCrLf & "                "))
        ctlApiPage = Me.__BuildControlAPIKeyPage()
        parser.AddParsedSubObject(ctlApiPage)
        ' Each literal between two page views ends one pair of HTML comments and starts the next.
        ' It adds no visible markup.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of API Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                "))
        ctlFolderPage = Me.__BuildControlFolderOptionsPage()
        parser.AddParsedSubObject(ctlFolderPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                "))
        ctlHostsPage = Me.__BuildControlHostsPage()
        parser.AddParsedSubObject(ctlHostsPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Menu Access Tab -->" & vbCrLf & "                "))
        ctlMenuPage = Me.__BuildControlMenuAccessPage()
        parser.AddParsedSubObject(ctlMenuPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Menu Access Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                "))
        ctlListOptionsPage = Me.__BuildControlPasswordListOptionsPage()
        parser.AddParsedSubObject(ctlListOptionsPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & "                               " & vbCrLf & "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf & "                "))
        ctlResetPage = Me.__BuildControlPasswordResetPage()
        parser.AddParsedSubObject(ctlResetPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Password Reset Options Tab -->" & vbCrLf & vbCrLf & "                  <!-- Beginning of Remote Sessions Tab -->" & vbCrLf & "                "))
        ctlRemotePage = Me.__BuildControlRemoteSessionsPage()
        parser.AddParsedSubObject(ctlRemotePage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Remote Sessions tab -->" & vbCrLf & vbCrLf & "                  <!-- Beginning of Restricted Features Tab -->" & vbCrLf & "                "))
        ' RadPageView1 is the eighth page view, so it pairs with the eighth tab, "Restricted
        ' Features".
        ctlRestrictedPage = Me.__BuildControlRadPageView1()
        parser.AddParsedSubObject(ctlRestrictedPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Restricted Features Tab -->               " & vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the main AJAX panel holding the title icon, the tab strip and the page container,
    ''' sized to fill its parent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        ' MainPanel is the one AJAX panel. It wraps the title, the tab strip and the multipage.
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim ctlTitleImage As Image
        Dim ctlTabStrip As Telerik.Web.UI.RadTabStrip
        Dim ctlMultiPage As Telerik.Web.UI.RadMultiPage
        Dim parser As IParserAccessor
        ' Postbacks from controls inside this panel, such as the AutoPostBack radio lists, are
        ' sent as AJAX requests and fall under the one-hour timeout.
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ' The mainPanel class styles the panel, which is sized to fill its parent in both
        ' directions.
        ctrl.CssClass = "mainPanel"
        parser = ctrl
        ' Three divs open here, and this builder's last literal closes only two, so the title div
        ' has to close inside the resource block that follows the icon.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        ctlTitleImage = Me.__BuildControlImage2()
        parser.AddParsedSubObject(ctlTitleImage)
        ' 26301 + 420 = 26721, the end of the last slice used anywhere in this class.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26301, 420, True))
        ctlTabStrip = Me.__BuildControlRadTabStrip1()
        ' The tab strip is added right before the multipage it controls, with only a comment
        ' literal between them.
        parser.AddParsedSubObject(ctlTabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            "))
        ctlMultiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(ctlMultiPage)
        ' This literal closes paddingContainer and innerPageContainer, which were opened in this
        ' builder's first literal.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "       " & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "       "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the server form that holds the script manager, AJAX manager and main panel. All
    ''' postback controls on the page sit inside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        ' The form is the only HtmlForm built here. Every button and list in the page views is
        ' nested inside it through MainPanel.
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim ctlScriptManager As Telerik.Web.UI.RadScriptManager
        Dim ctlAjaxManager As Telerik.Web.UI.RadAjaxManager
        Dim ctlMainPanel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor = ctrl
        ' This leading whitespace literal is the form's first child, before the script manager.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        ' The script manager is added first in the form, ahead of the AJAX manager and panel that
        ' depend on it.
        ctlScriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(ctlScriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ctlAjaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ctlAjaxManager)
        ' This opens outerPageContainer, which the form's last literal closes around MainPanel.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        ctlMainPanel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(ctlMainPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      " & vbCrLf & vbCrLf & "       </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whole page in document order: doctype and html opening, head, body with the form,
    ''' then the closing tags.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_featureaccess_default_aspx)
        ' View state for this page is always encrypted, whatever the controls request. It is set
        ' before any control is added so it applies to the whole tree.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is set up before any control is built, so text and formatting created during the
        ' build use the request's culture.
        Me.InitializeCulture()
        ' The page's own child list holds only five children: the doctype literal, the head, the
        ' body-opening literal, the form, and the closing literal.
        Dim ctlHead As HtmlHead
        Dim ctlForm As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        ' This doctype literal is the first child of the page itself, so nothing renders before
        ' it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        ctlHead = Me.__BuildControlHead1()
        parser.AddParsedSubObject(ctlHead)
        ' The body tag is plain text in this literal, so the body is not a server control; the
        ' form is the body's only server child.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        ctlForm = Me.__BuildControlform1()
        parser.AddParsedSubObject(ctlForm)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base FrameworkInitialize runs first, before the resource pointer is set or any
        ' control is built.
        MyBase.FrameworkInitialize()
        ' The string resource pointer has to be set before the control tree is built. Every
        ' CreateResourceBasedLiteralControl call in the builders reads its text from this
        ' resource, so these two lines cannot be swapped.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Passing Me makes the page itself the root of the tree. Every builder in this class is
        ' reached from this call, directly or through nested builders.
        Me.__BuildControlTree(Me)
        ' This registers the two files gathered in the constructor as dependencies of this
        ' response.
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' This marks the request's form, query string and cookie values for request validation.
        ' Input that looks like markup raises an exception when those collections are read, not
        ' here.
        Me.Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' This override replaces the base hash with a constant, so the value never depends on anything
    ''' built during a request.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value so every instance of this page type reports the same hash.
        Return 162750191
    End Function

    ''' <summary>
    ''' ProcessRequest is the page's handler entry point. The base call runs the page life cycle,
    ''' including FrameworkInitialize and with it the control-tree build.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        ' This adds nothing to the base handling of the request.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
