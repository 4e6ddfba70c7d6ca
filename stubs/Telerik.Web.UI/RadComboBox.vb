' Stand-in for the RadComboBox of Telerik UI for ASP.NET AJAX (commercial, served by no registry):
' a plain HTML <select> that keeps its items and selection in view state and takes the posted value.

Namespace Telerik.Web.UI

    Public Enum RadComboBoxSort
        None
        Ascending
        Descending
    End Enum

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RadComboBoxItem
        Inherits WebControl

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String, ByVal value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        ''' <summary>
        ''' ImageUrl is kept in view state but never rendered in this stub, unlike Telerik, which
        ''' shows the image beside the item's text.
        ''' </summary>
        Public Property ImageUrl As String = ""
        Public Property Selected As Boolean
        Public Property IsSeparator As Boolean
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)

        Public Function FindItemByText(ByVal text As String) As RadComboBoxItem
            Return Find(Function(i) i.Text = text)
        End Function

        Public Function FindItemByValue(ByVal value As String) As RadComboBoxItem
            Return Find(Function(i) i.Value = value)
        End Function
    End Class

    Public Class RadComboBox
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Event SelectedIndexChanged(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs)

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        ''' <summary>
        ''' CausesValidation is ignored, and the onchange postback runs no validation, unlike
        ''' Telerik, which validates when this is true.
        ''' </summary>
        Public Property CausesValidation As Boolean
        Public Property Sort As RadComboBoxSort
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property NoWrap As Boolean
        ''' <summary>
        ''' MaxHeight, DropDownWidth, DropDownCssClass, NoWrap and OnClientSelectedIndexChanged are
        ''' only stored in this stub. Telerik sizes and styles the drop-down with them and calls the
        ''' named client function when the selection changes.
        ''' </summary>
        Public Property OnClientSelectedIndexChanged As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        ' The first item counts as chosen while none is, as the browser shows it.
        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim item As RadComboBoxItem = Items.Find(Function(i) i.Selected)
                If item Is Nothing AndAlso Items.Count > 0 Then item = Items(0)
                Return item
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Dim item As RadComboBoxItem = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(ByVal value As String)
                Dim item As RadComboBoxItem = Items.FindItemByValue(value)
                For Each i As RadComboBoxItem In Items
                    i.Selected = i Is item
                Next
            End Set
        End Property

        Public Function FindItemByText(ByVal text As String) As RadComboBoxItem
            Return Items.FindItemByText(text)
        End Function

        Public Sub SortItems()
            If Sort = RadComboBoxSort.None Then Return
            Dim sorted As List(Of RadComboBoxItem) = Items.OrderBy(Function(i) i.Text, StringComparer.Ordinal).ToList()
            If Sort = RadComboBoxSort.Descending Then sorted.Reverse()
            Items.Clear()
            Items.AddRange(sorted)
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Dim saved As New List(Of Object())
            For Each i As RadComboBoxItem In Items
                saved.Add(New Object() {i.Text, i.Value, i.ToolTip, i.ImageUrl, i.Selected, i.Enabled, i.Visible, i.IsSeparator})
            Next
            Return New Pair(MyBase.SaveViewState(), saved.ToArray())
        End Function

        Protected Overrides Sub LoadViewState(ByVal savedState As Object)
            Dim state As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each s As Object() In CType(state.Second, Object())
                Items.Add(New RadComboBoxItem(CStr(s(0)), CStr(s(1))) With {.ToolTip = CStr(s(2)), .ImageUrl = CStr(s(3)), .Selected = CBool(s(4)), .Enabled = CBool(s(5)), .Visible = CBool(s(6)), .IsSeparator = CBool(s(7))})
            Next
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then writer.AddAttribute("onchange", Page.ClientScript.GetPostBackEventReference(Me, ""))
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            Dim chosen As RadComboBoxItem = SelectedItem
            For Each i As RadComboBoxItem In Items
                If Not i.Visible Then Continue For
                writer.AddAttribute(HtmlTextWriterAttribute.Value, i.Value)
                If i Is chosen Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Not i.Enabled OrElse i.IsSeparator Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                If i.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, i.ToolTip)
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(i.Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As RadComboBoxItem = Items.FindItemByValue(postCollection(postDataKey))
            If posted Is Nothing OrElse posted Is SelectedItem Then Return False
            SelectedValue = posted.Value
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub
    End Class

End Namespace
