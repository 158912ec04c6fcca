' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Drop-down list rendered as a plain &lt;select&gt; named by UniqueID; the option values are
    ''' the item values. Items and selection live in view state; the posted value picks the
    ''' selection, and with AutoPostBack a change posts back through __doPostBack and raises
    ''' SelectedIndexChanged.
    ''' </summary>
    <ValidationProperty("SelectedValue")>
    Public Class RadComboBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Public Event SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public Property Sort As RadComboBoxSort
        ' Look and feel of the vendor's drop-down; a <select> has no use for them.
        Public Property Filter As RadComboBoxFilter
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property MarkFirstMatch As Boolean
        Public Property AllowCustomText As Boolean
        Public Property NoWrap As Boolean
        Public Property OnClientFocus As String
        Public Property OnClientDropDownClosing As String
        Public Property OnClientItemsRequested As String

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return Items.Where(Function(i) i.Selected).OrderBy(Function(i) i.SelectedAt).LastOrDefault()
            End Get
        End Property

        ' A value set before its item exists, selected by the next DataBind (as ListControl does).
        Private CachedSelectedValue As String

        Public Property SelectedValue As String
            Get
                Return If(SelectedItem?.Value, "")
            End Get
            Set(value As String)
                Dim match = Items.Find(Function(i) i.Value = value)
                For Each item In Items
                    item.Selected = item Is match
                Next
                CachedSelectedValue = If(match Is Nothing, value, Nothing)
            End Set
        End Property

        ''' <summary>
        ''' DataBind here adds no items from DataSource, because neither this class nor its base
        ''' turns rows into items. Telerik's combo box creates one item per row from DataTextField
        ''' and DataValueField. The only step after the base call is applying a cached selected
        ''' value.
        ''' </summary>
        Public Overrides Sub DataBind()
            MyBase.DataBind()
            If CachedSelectedValue IsNot Nothing Then SelectedValue = CachedSelectedValue
        End Sub

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Items.Find(Function(i) i.Text = text)
        End Function

        ''' <summary>Orders the items by their text.</summary>
        Public Sub SortItems()
            ' SortItems always orders ascending by text and ignores Sort, unlike Telerik, whose
            ' SortItems follows the Sort setting.
            Dim sorted = Items.OrderBy(Function(i) i.Text, StringComparer.CurrentCulture).ToList()
            Items.Clear()
            Items.AddRange(sorted)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack AndAlso Page IsNot Nothing Then
                Dim options As New PostBackOptions(Me, "") With {.PerformValidation = CausesValidation}
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(options, True))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected = SelectedItem
            For Each item In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item Is selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Not item.Enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                If item.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If item.ImageUrl <> "" Then
                    writer.AddAttribute("data-image", ResolveUrl(item.ImageUrl))
                    writer.AddStyleAttribute("background", "url('" & ResolveUrl(item.ImageUrl) & "') no-repeat left center")
                    writer.AddStyleAttribute("padding-left", "20px")
                End If
                If item.Font.Italic Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontStyle, "italic")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        ''' <summary>Saves every item (markup and code added alike) with its selection.</summary>
        Protected Overrides Function SaveViewState() As Object
            Dim selected = SelectedItem
            Dim saved = Items.Select(Function(i) New Object() {i.Text, i.Value, i.ToolTip, i.ImageUrl, i.Enabled, i Is selected}).ToArray()
            Return New Pair(MyBase.SaveViewState(), saved)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each s As Object() In CType(state.Second, Object())
                Items.Add(New RadComboBoxItem(s(0), s(1)) With {.ToolTip = s(2), .ImageUrl = s(3), .Enabled = s(4), .Selected = s(5)})
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            Dim current = SelectedItem
            If current IsNot Nothing AndAlso current.Value = posted Then Return False
            Dim match = Items.Find(Function(i) i.Value = posted)
            If match Is Nothing Then Return False
            For Each item In Items
                item.Selected = item Is match
            Next
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If AutoPostBack AndAlso CausesValidation Then Page.Validate()
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub

    End Class

    ''' <summary>One option of a combo box.</summary>
    Public Class RadComboBoxItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
        ''' <summary>When the item was last selected: selecting one item deselects the others, so the
        ''' combo's selection is the selected item set last.</summary>
        Friend SelectedAt As Long
        Private Shared LastSelectedAt As Long
        Private IsSelected As Boolean

        Public Property Selected As Boolean
            Get
                Return IsSelected
            End Get
            Set(value As Boolean)
                IsSelected = value
                SelectedAt = Threading.Interlocked.Increment(LastSelectedAt)
            End Set
        End Property
        Public Property ImageUrl As String = ""

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class

    ''' <summary>
    ''' These event args carry nothing, unlike Telerik's, which give the new and old text and value.
    ''' </summary>
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Enum RadComboBoxFilter
        Contains
    End Enum

    ''' <summary>
    ''' Only Ascending exists here, while Telerik's enum also has None and Descending.
    ''' </summary>
    Public Enum RadComboBoxSort
        Ascending
    End Enum

End Namespace
