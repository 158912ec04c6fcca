' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Holds page views and shows the one at SelectedIndex; the others are rendered hidden so
    ''' their fields still post. A tab strip switches views in the browser (RadMultiPage_select);
    ''' the selected index is posted in a hidden field named by UniqueID.
    ''' </summary>
    Public Class RadMultiPage
        Inherits SelectedIndexControl

        Private Const Script As String =
            "function RadMultiPage_select(multiPageId, index) {" &
            " document.getElementById(multiPageId + '_state').value = index;" &
            " var views = document.getElementById(multiPageId).children, n = 0;" &
            " for (var i = 0; i < views.length; i++) if (views[i].hasAttribute('data-view')) views[i].style.display = (n++ == index) ? '' : 'none'; }"

        ''' <summary>Position of a view among the page views, or -1.</summary>
        Friend Function IndexOf(view As RadPageView) As Integer
            Return Controls.OfType(Of RadPageView)().ToList().IndexOf(view)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadMultiPage), "select", Script, True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            RenderStateField(writer)
            MyBase.RenderContents(writer)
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
