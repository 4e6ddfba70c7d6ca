' Stand-in for the RadEditor of Telerik UI for ASP.NET AJAX (commercial, served by no registry):
' a plain <textarea> whose posted text is the Content.

Namespace Telerik.Web.UI

    Public Enum EditorNewLineModes
        P
    End Enum

    Public Enum EditorToolbarMode
        Floating
    End Enum

    Public Enum EditorStripFormattingOptions
        AllExceptNewLines
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits List(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property CssFiles As New EditorCssFileCollection
        Public Property AutoResizeHeight As Boolean
        Public Property EnableResize As Boolean
        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolbarMode As EditorToolbarMode
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        ''' <summary>
        ''' None of these settings changes the plain textarea in this stub, unlike Telerik, which
        ''' applies the CSS files, tools file, toolbar mode and resizing to its rich-text editor.
        ''' </summary>
        Public Property ToolsFile As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Textarea)
        End Sub

        Public Property Content As String
            Get
                Return If(CStr(ViewState("Content")), "")
            End Get
            Set(ByVal value As String)
                ViewState("Content") = value
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            writer.WriteEncodedText(Content)
        End Sub

        Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
