' Builds the head section of the shared password-edit page as server controls, one builder
' function per control, each returning its new control to the caller. The first constructor call
' loads the page's string resource and file dependencies into shared fields, and later instances
' reuse them. Each built control and each rendered piece is also reported to an optional
' page-inspector tracing helper, which is found by reflection when the class is first used. When
' that helper assembly cannot be loaded, every tracing call does nothing, so output is the same
' with or without it.
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Shared by all instances of the page. It becomes True after the first constructor fills
        ''' the shared resource and dependency fields, so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Shared initializers run before the first instance exists, so the three MethodInfo fields
        ''' are resolved once. A field stays Nothing when the helper type or method is not found,
        ''' which turns its wrapper into a no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/editpassword.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives a two-element array: the markup file and its code
                ' file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/editpassword.aspx"
                dependencies(1) = "~/passwords/shared/editpassword.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' This runs for every instance, outside the __initialized guard. ScriptTimeout is
            ' measured in seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False means page events are not bound to handlers by method name, so
                ' handlers must be attached explicitly.
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' Literal text is written out verbatim, so the doctype and the opening html tag appear
            ' exactly as given.
            Dim docTypeLiteral As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The array is passed unchanged as the argument list of the helper's SetTraceData.
            ' Nothing is recorded when the helper was not loaded.
            Me.__PageInspector_SetTraceData(New Object() {docTypeLiteral, Nothing, 340, 68, True})
            Return docTypeLiteral
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
            ' With throwOnError and ignoreCase both False, a missing assembly or type returns
            ' Nothing instead of throwing.
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing when no public method has this name, and the wrappers
                ' treat that the same as a missing helper.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' Passing Nothing as the target invokes the helper as a static method, with the
                ' parameters array as its arguments.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Paired with __PageInspector_EndRenderTracing, this brackets each individual write in the
        ''' render methods below.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal ParamArray parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal ParamArray parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim styleLink As HtmlLink = New HtmlLink()
            ' The "~/" prefix is resolved against the application root when the link renders.
            styleLink.Href = "~/App_Themes/stylesheet-8000.css"
            ' Through IAttributeAccessor, these attributes are stored as raw name/value pairs and
            ' rendered as written.
            CType(styleLink, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(styleLink, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {styleLink, Nothing, 442, 81, False})
            Return styleLink
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            ' These script paths are plain text inside a literal, so they stay rooted at the site
            ' root and are not rewritten to the application path.
            Dim scriptsLiteral As LiteralControl = New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8136.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/pwned.js""></script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {scriptsLiteral, Nothing, 523, 319, True})
            Return scriptsLiteral
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            ' The title is created empty, with no text set here.
            Dim pageTitle As HtmlTitle = New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {pageTitle, Nothing, 842, 15, False})
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As Literal = New Literal()
            ' Storing the control in the litHead field lets page code set its text through that
            ' name.
            litHead = headLiteral
            headLiteral.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 859, 43, False})
            Return headLiteral
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            ' With a render delegate set, the block's output comes from __Render__control6 instead
            ' of the usual rendering of its children.
            DirectCast(codeBlock, Control).SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control6))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 904, 1331, False})
            Return codeBlock
        End Function

        Private Sub __Render__control6(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 941, 349, True})
            ' Writes the first 349 units of the page's UTF-8 string resource. The next slice
            ' starts at 349 (0 + 349), so the two slices join with no gap.
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 1290, 131, False})
            ' Writes the URL of an image embedded in the Telerik assembly, located through the
            ' RadGrid type. It sits between two resource slices in the output.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 1421, 630, True})
            ' Writes the second slice, covering 630 units from offset 349 and ending at 979.
            Me.WriteUTF8ResourceString(__w, 349, 630, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 2051, 132, False})
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Simple.TabStrip.TabStripStates.png"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 2183, 29, True})
            ' Ends the rule and closes the style element that the preceding output opened.
            __w.Write(");" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            ' This inline style overrides the stylesheet's overflow for body, form and html, and
            ' fixes their height at 100%.
            Dim bodyStyleLiteral As LiteralControl = New LiteralControl(vbCrLf &
                "     <style type=""text/css"">" & vbCrLf &
                "        body, form, html" & vbCrLf &
                "        { " & vbCrLf &
                "        " & vbTab & "/* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
                "               To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
                vbTab & "        overflow: hidden !important; /* Disabling overflow so there is not such a large white space at the bottom of the page underneath the buttons*/" & vbCrLf &
                vbTab & "        height: 100%;" & vbCrLf &
                "            margin: 0;" & vbCrLf &
                "            padding: 0;" & vbCrLf &
                "        } " & vbCrLf &
                "    </style>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {bodyStyleLiteral, Nothing, 2235, 607, True})
            Return bodyStyleLiteral
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            ' Unlike the earlier code block, this one gets a field and an ID so page code can
            ' reach it. Its output comes from __RenderRadCodeBlock1.
            RadCodeBlock1 = codeBlock
            DirectCast(codeBlock, Control).ID = "RadCodeBlock1"
            DirectCast(codeBlock, Control).SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 2842, 34900, False})
            Return codeBlock
        End Function

    End Class

End Namespace
