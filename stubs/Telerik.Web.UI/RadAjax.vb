' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>A &lt;div&gt; around its children; it posts back whole (no partial updates).</summary>
    Public Class RadAjaxPanel
        Inherits WebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds the page's ajax settings (kept, not acted on: postbacks are whole) and shows alerts
    ''' in the browser. Renders nothing.
    ''' </summary>
    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        ''' <summary>
        ''' Shows the message in a browser alert once the page has loaded. A "\n" the caller writes
        ''' in the text stays a JavaScript line break.
        ''' </summary>
        Public Sub Alert(message As String)
            Dim script = "alert(" & HttpUtility.JavaScriptStringEncode(message, True).Replace("\\n", "\n") & ");"
            ScriptManager.RegisterStartupScript(Page, GetType(RadAjaxManager), "alert" & script.GetHashCode(), script, True)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub

    End Class

    ''' <summary>A control that posts back, and the controls it updates.</summary>
    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    ''' <summary>Renders its children, code blocks included, through the page's render delegate.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

    ''' <summary>The page's script manager: ASP.NET's own, so ScriptManager.RegisterStartupScript works.</summary>
    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ''' <summary>Used only as a type, to name skin images.</summary>
    Public Class RadGrid
    End Class

End Namespace

Namespace Telerik.Web

    Public NotInheritable Class SkinRegistrar

        ''' <summary>
        ''' URL of the site's own copy of a skin image: "~/images/" and the image's file name
        ''' (the last two parts of the resource name, e.g. radActionsSprite.png).
        ''' </summary>
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, name As String) As String
            Dim parts = name.Split("."c)
            Return VirtualPathUtility.ToAbsolute("~/images/" & String.Join(".", parts, Math.Max(parts.Length - 2, 0), Math.Min(parts.Length, 2)))
        End Function

    End Class

End Namespace
