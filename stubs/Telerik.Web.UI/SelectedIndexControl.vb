' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' What the tab strip and the multi-page share: a selected index kept in view state, posted
    ''' back in a hidden field (id ClientID_state, named by UniqueID) that their browser script sets.
    ''' </summary>
    Public MustInherit Class SelectedIndexControl
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), -1)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Sub RenderStateField(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_state")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Integer.TryParse(postCollection(postDataKey), index) Then SelectedIndex = index
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

End Namespace
