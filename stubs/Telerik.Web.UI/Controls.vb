' Stand-ins for the containers, tabs and AJAX helpers of Telerik UI for ASP.NET AJAX (commercial,
' served by no registry): plain HTML, with full postbacks in place of AJAX requests.

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadWebControl
        Inherits WebControl

        ''' <summary>
        ''' Skin is only stored and no skin is applied in this stub, unlike Telerik, which styles
        ''' the control with the named skin.
        ''' </summary>
        Public Property Skin As String

        Public Sub New(ByVal tag As HtmlTextWriterTag)
            MyBase.New(tag)
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Public Sub Alert(ByVal message As String)
            Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), "Alert", "alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");", True)
        End Sub

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    ' Renders one link per tab, to the page view of the same index in the multi-page it names.
    Public Class RadTabStrip
        Inherits RadWebControl

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property Orientation As TabStripOrientation
        ''' <summary>
        ''' SelectedIndex, Orientation and CausesValidation are only stored. No tab is marked as
        ''' selected in this stub, unlike Telerik, whose strip shows the selected tab.
        ''' </summary>
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property CausesValidation As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            Dim views As New List(Of Control)
            Dim multiPage As Control = NamingContainer.FindControl(MultiPageID)
            If multiPage IsNot Nothing Then views = multiPage.Controls.OfType(Of RadPageView)().Cast(Of Control)().ToList()
            For i As Integer = 0 To Tabs.Count - 1
                If i < views.Count Then writer.AddAttribute(HtmlTextWriterAttribute.Href, "#" & views(i).ClientID)
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
                writer.Write(" ")
            Next
        End Sub
    End Class

    ' Every view is rendered, so that each can be reached and each posts its fields.
    Public Class RadMultiPage
        Inherits RadWebControl

        Public Property SelectedIndex As Integer

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

End Namespace
