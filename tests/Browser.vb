Imports System.Net
Imports System.Net.Http
Imports AngleSharp.Html.Parser
Imports AngleSharp.Html.Dom

''' <summary>
''' A small browser: keeps the session cookie, reads the page's form and posts it back with its
''' view state, the event target and the fields a test changes, as a browser's __doPostBack does.
''' </summary>
Public Class Browser
    Private ReadOnly Client As HttpClient
    Private ReadOnly Site As SiteFixture
    Public Html As String = ""
    Public Document As IHtmlDocument
    Public Status As HttpStatusCode
    Public Location As String = ""
    Private Url As String = ""

    Public Sub New(site As SiteFixture)
        Me.Site = site
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False})
    End Sub

    Public Function Open(passwordID As Integer) As Browser
        Return [Get]("/passwords/shared/editpassword.aspx?PasswordID=" & passwordID)
    End Function

    Public Function [Get](path As String) As Browser
        Url = Site.BaseUrl & path
        Return Read(Client.GetAsync(Url).Result)
    End Function

    ''' <summary>The name the control posts under: its own ID, or a UniqueID that ends in it.</summary>
    Public Function FieldName(id As String) As String
        For Each el In Document.QuerySelectorAll("[name]")
            Dim n As String = el.GetAttribute("name")
            If n = id OrElse n.EndsWith("$" & id) Then Return n
        Next
        Return id
    End Function

    Public Function Value(id As String) As String
        Dim fields As Dictionary(Of String, String) = FormFields()
        Dim name As String = FieldName(id)
        Return If(fields.ContainsKey(name), fields(name), Nothing)
    End Function

    Public Function Element(id As String) As AngleSharp.Dom.IElement
        Return Document.GetElementById(id)
    End Function

    ''' <summary>What a browser would post now: inputs, ticked boxes, selected options and text areas.</summary>
    Public Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each el In Document.QuerySelectorAll("input[name], select[name], textarea[name]")
            Dim name As String = el.GetAttribute("name")
            Select Case el.TagName.ToLower()
                Case "input"
                    Dim type As String = If(el.GetAttribute("type"), "text").ToLower()
                    If type = "submit" OrElse type = "image" OrElse type = "button" Then Continue For
                    If (type = "checkbox" OrElse type = "radio") AndAlso Not el.HasAttribute("checked") Then Continue For
                    fields(name) = If(el.GetAttribute("value"), If(type = "checkbox" OrElse type = "radio", "on", ""))
                Case "select"
                    Dim selected = el.QuerySelector("option[selected]")
                    If selected Is Nothing Then selected = el.QuerySelector("option")
                    If selected IsNot Nothing Then fields(name) = If(selected.GetAttribute("value"), selected.TextContent)
                Case "textarea"
                    fields(name) = el.TextContent
            End Select
        Next
        Return fields
    End Function

    ''' <summary>
    ''' Posts the form back. changes: control ID (or name) to value, Nothing to leave a check box
    ''' unticked. imageButton: an image button's ID, posted with its click coordinates.
    ''' </summary>
    Public Function PostBack(Optional eventTarget As String = "", Optional changes As Dictionary(Of String, String) = Nothing, Optional button As String = Nothing, Optional imageButton As String = Nothing) As Browser
        Dim fields As Dictionary(Of String, String) = FormFields()
        If changes IsNot Nothing Then
            For Each c In changes
                Dim name As String = FieldName(c.Key)
                If c.Value Is Nothing Then fields.Remove(name) Else fields(name) = c.Value
            Next
        End If
        fields("__EVENTTARGET") = If(eventTarget = "", "", FieldName(eventTarget))
        fields("__EVENTARGUMENT") = ""
        If button IsNot Nothing Then fields(FieldName(button)) = If(Element(button)?.GetAttribute("value"), "")
        If imageButton IsNot Nothing Then
            fields(FieldName(imageButton) & ".x") = "1"
            fields(FieldName(imageButton) & ".y") = "1"
        End If
        Dim form = Document.QuerySelector("form")
        Dim action As String = If(form?.GetAttribute("action"), "")
        Dim target As String = If(action = "", Url, New Uri(New Uri(Url), action).ToString())
        Url = target
        Return Read(Client.PostAsync(target, New FormUrlEncodedContent(fields)).Result)
    End Function

    Private Function Read(response As HttpResponseMessage) As Browser
        Status = response.StatusCode
        Location = If(response.Headers.Location?.ToString(), "")
        Html = response.Content.ReadAsStringAsync().Result
        Document = New HtmlParser().ParseDocument(Html)
        Return Me
    End Function

    ''' <summary>True when the page's answer carries this text in a script, as an alert or startup script does.</summary>
    Public Function Says(text As String) As Boolean
        Return Document.QuerySelectorAll("script").Any(Function(s) s.TextContent.Contains(text))
    End Function
End Class
