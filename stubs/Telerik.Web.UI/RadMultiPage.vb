' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Holds page views and shows the one at SelectedIndex; the others are rendered hidden so
    ''' their fields still post. A tab strip switches views in the browser (RadMultiPage_select);
    ''' the selected index is posted in a hidden field named by UniqueID.
    ''' </summary>
    Public Class RadMultiPage
        Inherits WebControl
        Implements IPostBackDataHandler

        Private Const Script As String =
            "function RadMultiPage_select(multiPageId, index) {" &
            " document.getElementById(multiPageId + '_state').value = index;" &
            " var views = document.getElementById(multiPageId).children, n = 0;" &
            " for (var i = 0; i < views.length; i++) if (views[i].hasAttribute('data-view')) views[i].style.display = (n++ == index) ? '' : 'none'; }"

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), -1)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        ''' <summary>Position of a view among the page views, or -1.</summary>
        Friend Function IndexOf(view As RadPageView) As Integer
            Return Controls.OfType(Of RadPageView)().ToList().IndexOf(view)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadMultiPage), "select", Script, True)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_state")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            MyBase.RenderContents(writer)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Integer.TryParse(postCollection(postDataKey), index) Then SelectedIndex = index
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

    ''' <summary>One view of a multi-page: a div around its content, hidden unless selected.</summary>
    Public Class RadPageView
        Inherits WebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute("data-view", "view")
            Dim multiPage = TryCast(Parent, RadMultiPage)
            If multiPage IsNot Nothing AndAlso multiPage.IndexOf(Me) <> multiPage.SelectedIndex Then
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            End If
        End Sub

    End Class

End Namespace
