' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Row of tabs. Clicking a tab selects it in the browser and shows the page view of the same
    ''' index in the multi-page named by MultiPageID (RadTabStrip_select); the selected index is
    ''' posted in a hidden field named by UniqueID. Tab visibility and selection live in view state.
    ''' </summary>
    Public Class RadTabStrip
        Inherits SelectedIndexControl

        Private Const Script As String =
            "function RadTabStrip_select(stripId, multiPageId, index) {" &
            " document.getElementById(stripId + '_state').value = index;" &
            " var links = document.getElementById(stripId).getElementsByTagName('a');" &
            " for (var i = 0; i < links.length; i++) links[i].className = links[i].getAttribute('data-index') == index ? 'rtsLink rtsSelected' : 'rtsLink';" &
            " if (multiPageId && window.RadMultiPage_select) RadMultiPage_select(multiPageId, index);" &
            " return false; }"

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property MultiPageID As String = ""
        Public Property Skin As String
        Public Property CausesValidation As Boolean
        Public Property Orientation As TabStripOrientation
        Public Property ScrollChildren As Boolean
        Public Property ScrollButtonsPosition As TabStripScrollButtonsPosition

        Public Function FindTabByText(text As String) As RadTab
            Return Tabs.Find(Function(t) t.Text = text)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select", Script, True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim multiPage = If(MultiPageID = "", Nothing, NamingContainer.FindControl(MultiPageID))
            Dim multiPageClientId = If(multiPage Is Nothing, "", multiPage.ClientID)
            RenderStateField(writer)
            For i = 0 To Tabs.Count - 1
                If Not Tabs(i).Visible Then Continue For
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
                writer.AddAttribute("data-index", i.ToString())
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "return RadTabStrip_select('" & ClientID & "', '" & multiPageClientId & "', " & i & ");")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
            Next
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Tabs.Select(Function(t) t.Visible).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Dim visible = CType(state.Second, Boolean())
            For i = 0 To Math.Min(visible.Length, Tabs.Count) - 1
                Tabs(i).Visible = visible(i)
            Next
        End Sub

    End Class

    ''' <summary>One tab: its caption and whether it shows.</summary>
    Public Class RadTab
        Inherits Control

        Public Property Text As String = ""

    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Enum TabStripScrollButtonsPosition
        Right
    End Enum

End Namespace
