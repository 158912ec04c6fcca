' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' HTML editor rendered as a &lt;textarea&gt; named by UniqueID holding the content's markup.
    ''' The content lives in view state and is replaced by the posted text.
    ''' </summary>
    <ValidationProperty("Content")>
    Public Class RadEditor
        Inherits WebControl
        Implements IPostBackDataHandler

        ''' <summary>Style sheets for the vendor's editing area; a textarea has no use for them.</summary>
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()
        ' Editing options of the vendor's editor; a textarea has no use for them.
        Public Property Skin As String
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property EditModes As EditModes
        Public Property EnableResize As Boolean
        Public Property NewLineMode As EditorNewLineModes
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions

        Public Property Content As String
            Get
                Return If(CStr(ViewState("Content")), "")
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Textarea
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            ' A textarea drops a first line break, so one is written ahead of the content.
            writer.Write(vbLf & HttpUtility.HtmlEncode(Content))
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits List(Of EditorCssFile)
    End Class

    Public Enum EditorToolbarMode
        ShowOnFocus
    End Enum

    Public Enum EditModes
        Design
    End Enum

    ''' <summary>Set by number only.</summary>
    Public Enum EditorNewLineModes
        None
    End Enum

    ''' <summary>Set by number only.</summary>
    <Flags>
    Public Enum EditorStripFormattingOptions
        None
    End Enum

End Namespace
