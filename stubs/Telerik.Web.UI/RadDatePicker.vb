' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Date picker rendered as an &lt;input type="date"&gt; named by UniqueID (the browser posts
    ''' yyyy-MM-dd, or nothing when empty). The date lives in view state.
    ''' </summary>
    <ValidationProperty("SelectedDate")>
    Public Class RadDatePicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Private _dateInput As RadDateInput

        Public Property Skin As String
        ''' <summary>Culture of the date text; the browser's date input shows its own format.</summary>
        Public Property Culture As CultureInfo

        ''' <summary>The inner input; only its ID is set, and the rendered input carries it.</summary>
        Public ReadOnly Property DateInput As RadDateInput
            Get
                If _dateInput Is Nothing Then
                    _dateInput = New RadDateInput()
                    Controls.Add(_dateInput)
                End If
                Return _dateInput
            End Get
        End Property

        Public Property SelectedDate As Date?
            Get
                Return CType(ViewState("SelectedDate"), Date?)
            End Get
            Set(value As Date?)
                ViewState("SelectedDate") = value
            End Set
        End Property

        ''' <summary>SelectedDate as an object: a null or DBNull value clears it.</summary>
        Public Property DbSelectedDate As Object
            Get
                Return SelectedDate
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse Convert.ToString(value) = "" Then
                    SelectedDate = Nothing
                Else
                    SelectedDate = Convert.ToDateTime(value)
                End If
            End Set
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "date")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, DateInput.ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(SelectedDate.HasValue, SelectedDate.Value.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture), ""))
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            Dim parsed As Date
            If Date.TryParseExact(posted, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                SelectedDate = parsed
            Else
                SelectedDate = Nothing
            End If
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

    ''' <summary>The picker's inner date input (gives the rendered input its ID).</summary>
    Public Class RadDateInput
        Inherits Control
    End Class

End Namespace
