' Stand-in for the Telerik UI for ASP.NET AJAX controls that the Feature Access page uses, which no
' package registry serves: only the members the page calls, rendered as plain HTML. Postbacks are
' full postbacks; a tab strip switches its multi-page through an ordinary postback.
Imports System.Collections.Generic
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class RadScriptManager
    Inherits ScriptManager
End Class

''' <summary>
''' Takes no part in a full postback, so it renders nothing.
''' </summary>
Public Class RadAjaxManager
    Inherits WebControl

    Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
    End Sub
End Class

Public Class RadAjaxPanel
    Inherits Panel
End Class

Public Class RadPageView
    Inherits Panel
End Class

''' <summary>
''' Renders its literals and, of its page views, only the one at SelectedIndex.
''' </summary>
Public Class RadMultiPage
    Inherits Panel

    Public Property SelectedIndex As Integer
        Get
            Return If(ViewState("SelectedIndex"), 0)
        End Get
        Set(ByVal value As Integer)
            ViewState("SelectedIndex") = value
        End Set
    End Property

    Protected Overrides Sub RenderChildren(ByVal writer As HtmlTextWriter)
        Dim index As Integer = 0
        For Each child As Control In Controls
            If TypeOf child IsNot RadPageView OrElse index = SelectedIndex Then child.RenderControl(writer)
            If TypeOf child Is RadPageView Then index += 1
        Next
    End Sub
End Class

Public Enum TabStripOrientation
    HorizontalTop
End Enum

Public Class RadTab
    Inherits Control

    Public Property Text As String
End Class

Public Class RadTabCollection
    Inherits List(Of RadTab)
End Class

''' <summary>
''' Renders each tab as a postback link. A click selects that tab and the page view of the same index
''' in the RadMultiPage named by MultiPageID; the index is kept in view state across postbacks.
''' </summary>
Public Class RadTabStrip
    Inherits WebControl
    Implements IPostBackEventHandler

    Public ReadOnly Property Tabs As New RadTabCollection()
    Public Property Orientation As TabStripOrientation
    Public Property MultiPageID As String
    Public Property Skin As String
    Public Property CausesValidation As Boolean

    Public Property SelectedIndex As Integer
        Get
            Return If(ViewState("SelectedIndex"), 0)
        End Get
        Set(ByVal value As Integer)
            ViewState("SelectedIndex") = value
        End Set
    End Property

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property

    Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
        For i As Integer = 0 To Tabs.Count - 1
            writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, i.ToString()))
            If i = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "selectedTab")
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.WriteEncodedText(Tabs(i).Text)
            writer.RenderEndTag()
        Next
    End Sub

    Public Sub RaisePostBackEvent(ByVal eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
        SelectedIndex = CInt(eventArgument)
        CType(NamingContainer.FindControl(MultiPageID), RadMultiPage).SelectedIndex = SelectedIndex
    End Sub
End Class
