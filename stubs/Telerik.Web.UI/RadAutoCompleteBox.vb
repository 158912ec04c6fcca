' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Single-entry autocomplete: a text input named by UniqueID offering the data source's texts
    ''' through a &lt;datalist&gt;, and a hidden input named UniqueID &amp; "_Value" that the browser
    ''' fills with the chosen row's value (RadAutoCompleteBox_sync). The entries live in view
    ''' state and are replaced by the posted ones.
    ''' </summary>
    Public Class RadAutoCompleteBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Private Const Script As String =
            "function RadAutoCompleteBox_sync(input) {" &
            " var value = '', options = document.getElementById(input.id + '_list').options;" &
            " for (var i = 0; i < options.length; i++) if (options[i].value == input.value) { value = options[i].getAttribute('data-value'); break; }" &
            " document.getElementById(input.id + '_Value').value = value; }"

        Public ReadOnly Property Entries As New AutoCompleteBoxEntryCollection()
        Public Property AllowCustomEntry As Boolean
        Public Property Filter As RadAutoCompleteFilter
        Public Property InputType As RadAutoCompleteInputType
        Public ReadOnly Property TextSettings As New AutoCompleteTextSettings()
        ' Look and feel of the vendor's drop-down; a datalist has no use for them.
        Public Property DropDownItemTemplate As ITemplate
        Public Property DropDownWidth As Unit
        Public Property MaxResultCount As Integer
        Public Property ShowLoadingIcon As Boolean
        Public Property OnClientLoad As String

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadAutoCompleteBox), "sync", Script, True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim entry = Entries.FirstOrDefault()
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_Input")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(entry?.Text, ""))
            writer.AddAttribute("list", ClientID & "_Input_list")
            writer.AddAttribute("oninput", "RadAutoCompleteBox_sync(this)")
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()

            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_Input_Value")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID & "_Value")
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(entry?.Value, ""))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()

            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_Input_list")
            writer.RenderBeginTag("datalist")
            For Each row In DataRows()
                writer.AddAttribute(HtmlTextWriterAttribute.Value, FieldOf(row, DataTextField))
                writer.AddAttribute("data-value", FieldOf(row, DataValueField))
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Entries.Select(Function(en) New String() {en.Text, en.Value}).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Entries.Clear()
            For Each s As String() In CType(state.Second, String()())
                Entries.Add(New AutoCompleteBoxEntry(s(0), s(1)))
            Next
        End Sub

        ''' <summary>The posted text and value become the only entry; a text with no value counts only when custom entries are allowed.</summary>
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim text = If(postCollection(postDataKey), "").Trim()
            Dim value = If(postCollection(postDataKey & "_Value"), "")
            Entries.Clear()
            If text <> "" AndAlso (value <> "" OrElse AllowCustomEntry) Then Entries.Add(New AutoCompleteBoxEntry(text, value))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

    ''' <summary>One chosen entry: the row's text and value.</summary>
    Public Class AutoCompleteBoxEntry

        Public Property Text As String
        Public Property Value As String

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

    End Class

    Public Class AutoCompleteBoxEntryCollection
        Inherits List(Of AutoCompleteBoxEntry)
    End Class

    Public Class AutoCompleteTextSettings
        Public Property SelectionMode As RadAutoCompleteSelectionMode
    End Class

    Public Enum RadAutoCompleteFilter
        Contains
    End Enum

    Public Enum RadAutoCompleteInputType
        Token
    End Enum

    Public Enum RadAutoCompleteSelectionMode
        [Single]
    End Enum

End Namespace

Namespace Telerik.Web.UI.AutoCompleteBox

    ''' <summary>Binding container of the drop-down item template: the row being shown.</summary>
    Public Class DropDownItem
        Inherits Control

        Public Property DataItem As Object

    End Class

End Namespace
