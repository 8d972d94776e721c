' Sets up the default page's per-type state and builds controls for its head section. The shared
' MethodInfo fields are resolved once, through reflection, against the Browser Link tracing
' assembly. The three __PageInspector_ wrappers that every builder calls invoke those methods only
' when they were found, so without that assembly tracing is skipped and building continues. Each
' head builder creates one control, configures it, reports it with a five-element trace array and
' returns it to its caller for insertion.
Imports System
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Shared by all instances, so the one-time setup in the constructor runs only for the first
    ''' page object created.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Shared initializers run once per type. Each resolves a helper by name and leaves Nothing
    ''' when the tracing type is unavailable.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
    Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
    Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

#Region " Web Site Configuration "

    ''' <summary>
    ''' With auto events off, handlers such as Page_Load are not wired up by name and must be
    ''' attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Sets the page's virtual path on every instance, then performs the string resource read and
    ''' file dependency setup only once per type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' New String(1) allocates two elements, one for the markup file and one for its
            ' code-behind.
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/Default.aspx"
            dependencies(1) = "~/Default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30,000,000 allows roughly 347 days per request. It is
        ' set on every construction.
        Server.ScriptTimeout = 30000000
    End Sub

#End Region

#Region " Page Inspector "

    ''' <summary>
    ''' Type.GetType is called with throwOnError False, so a missing assembly or type yields Nothing
    ''' instead of an exception. GetMethod likewise returns Nothing for an unknown name, and either
    ''' case ends with a Nothing result.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
        Dim helper As MethodInfo
        Dim helperType As Type = Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            helper = helperType.GetMethod(helperName)
        Else
            helper = Nothing
        End If
        Return helper
    End Function

    ''' <summary>
    ''' Invokes the static helper with a null target and passes the array as its arguments. The
    ''' element count must match the helper's parameters, or Invoke throws.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

#End Region

#Region " Auto-Generated Page ID Controls "

    ''' <summary>
    ''' Opening markup: doctype and the html element with the XHTML namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf & "    ")
        ' A five-slot array: the control, Nothing, two numbers, and a flag. Throughout both files
        ' the flag is True for literal markup and False for server controls or code expressions.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 188
        traceData(3) = 72
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Favicon link. The leading ~ in Href is resolved against the application root when the link
    ''' renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As HtmlLink = New HtmlLink()
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
        link.Href = "~/images/favicon.ico"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = link
        traceData(1) = Nothing
        traceData(2) = 302
        traceData(3) = 76
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return link
    End Function

    ''' <summary>
    ''' Stylesheet links are added in the order their builders are called. For rules of equal
    ''' specificity, a later sheet overrides an earlier one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim link As HtmlLink = New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-8000.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = link
        traceData(1) = Nothing
        traceData(2) = 388
        traceData(3) = 81
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlLink
        Dim link As HtmlLink = New HtmlLink()
        link.Href = "~/App_Themes/Menu.MetroTouch.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = link
        traceData(1) = Nothing
        traceData(2) = 479
        traceData(3) = 81
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlLink
        Dim link As HtmlLink = New HtmlLink()
        link.Href = "~/App_Themes/homepage-8215.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = link
        traceData(1) = Nothing
        traceData(2) = 570
        traceData(3) = 79
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return link
    End Function

    ''' <summary>
    ''' Script includes for jQuery and shared libraries, in load order. Later scripts that depend on
    ''' jQuery need it to load first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("        " & vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>        " & vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/cs_library-8692.min.js""></script>        " & vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script> ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 649
        traceData(3) = 293
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbTab & "    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 998
        traceData(3) = 7
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlLink
        Dim link As HtmlLink = New HtmlLink()
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        link.Href = "~/App_Themes/SlideInPanel/style.css"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = link
        traceData(1) = Nothing
        traceData(2) = 1005
        traceData(3) = 68
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return link
    End Function

    ''' <summary>
    ''' Comment text closing the style line, plus the Modernizr script include.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" <!-- Resource style -->" & vbCrLf & vbTab & "    <script src=""/App_JScript/SlideInPanel/modernizr.js""></script> <!-- Modernizr -->" & vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 1073
        traceData(3) = 122
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Title element with no text set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlTitle
        Dim title As HtmlTitle = New HtmlTitle()
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = title
        traceData(1) = Nothing
        traceData(2) = 1195
        traceData(3) = 15
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return title
    End Function

    ''' <summary>
    ''' Literal stored in litHead so page code can inject head content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim headLiteral As Literal = New Literal()
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = headLiteral
        traceData(1) = Nothing
        traceData(2) = 1220
        traceData(3) = 43
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return headLiteral
    End Function

    ''' <summary>
    ''' Code block stored in TrackCodeUsage1 with no render delegate, so it renders through its
    ''' normal child rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage1() As RadCodeBlock
        Dim codeBlock As RadCodeBlock = New RadCodeBlock()
        TrackCodeUsage1 = codeBlock
        codeBlock.ID = "TrackCodeUsage1"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = codeBlock
        traceData(1) = Nothing
        traceData(2) = 1283
        traceData(3) = 81
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return codeBlock
    End Function

    ''' <summary>
    ''' Code block whose output comes entirely from __RenderRadCodeBlock1 through the render
    ''' delegate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As RadCodeBlock = New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = codeBlock
        traceData(1) = Nothing
        traceData(2) = 1398
        traceData(3) = 74977
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return codeBlock
    End Function

#End Region

End Class
End Namespace
