Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    ' This assembly carries no native string resource (Mono's own ReadStringResource throws), so the
    ' page's stored text is absent: Nothing makes WriteUTF8ResourceString write nothing for its slices.
    Protected Shadows Function ReadStringResource() As Object
        Return Nothing
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlform1() As HtmlForm
        Dim formControl As New HtmlForm()
        form1 = formControl
        formControl.ID = "form1"
        Dim literal13 As LiteralControl = __BuildControl__control13()
        Dim parser As IParserAccessor = formControl
        parser.AddParsedSubObject(literal13)
        Dim scriptManager As RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        Dim literal14 As LiteralControl = __BuildControl__control14()
        parser.AddParsedSubObject(literal14)
        Dim windowManager As RadWindowManager = __BuildControlPopupWindow()
        parser.AddParsedSubObject(windowManager)
        Dim literal15 As LiteralControl = __BuildControl__control15()
        parser.AddParsedSubObject(literal15)
        Dim ajaxManager As RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        Dim literal35 As LiteralControl = __BuildControl__control35()
        parser.AddParsedSubObject(literal35)
        Dim codeBlock2 As RadCodeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock2)
        Dim literal250 As LiteralControl = __BuildControl__control250()
        parser.AddParsedSubObject(literal250)
        Dim notificationPanelControl As RadAjaxPanel = __BuildControlNotificationPanel()
        parser.AddParsedSubObject(notificationPanelControl)
        Dim literal263 As LiteralControl = __BuildControl__control263()
        parser.AddParsedSubObject(literal263)
        Dim passwordGeneratorEnabledBox As TextBox = __BuildControlPasswordGeneratorEnabled()
        parser.AddParsedSubObject(passwordGeneratorEnabledBox)
        Dim literal264 As LiteralControl = __BuildControl__control264()
        parser.AddParsedSubObject(literal264)
        Dim hostsEnabledBox As TextBox = __BuildControlHostsEnabled()
        parser.AddParsedSubObject(hostsEnabledBox)
        Dim literal265 As LiteralControl = __BuildControl__control265()
        parser.AddParsedSubObject(literal265)
        Dim administrationEnabledBox As TextBox = __BuildControlAdministrationEnabled()
        parser.AddParsedSubObject(administrationEnabledBox)
        Dim literal266 As LiteralControl = __BuildControl__control266()
        parser.AddParsedSubObject(literal266)
        Dim browserExtensionUrlBox As TextBox = __BuildControlPasswordstateBrowserExtensionURL()
        parser.AddParsedSubObject(browserExtensionUrlBox)
        Dim literal267 As LiteralControl = __BuildControl__control267()
        parser.AddParsedSubObject(literal267)
        Dim notificationIdBox As TextBox = __BuildControlNotificationID()
        parser.AddParsedSubObject(notificationIdBox)
        Dim literal268 As LiteralControl = __BuildControl__control268()
        parser.AddParsedSubObject(literal268)
        Dim uniqueTabGuidField As HtmlInputHidden = __BuildControlhfldUniqueTabGuid()
        parser.AddParsedSubObject(uniqueTabGuidField)
        Dim literal269 As LiteralControl = __BuildControl__control269()
        parser.AddParsedSubObject(literal269)
        Dim clearNotificationsButton As LinkButton = __BuildControlProcessClearNotificationsButton()
        parser.AddParsedSubObject(clearNotificationsButton)
        Dim literal270 As LiteralControl = __BuildControl__control270()
        parser.AddParsedSubObject(literal270)
        Dim popUpMessageControl As HtmlGenericControl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpMessageControl)
        Dim literal271 As LiteralControl = __BuildControl__control271()
        parser.AddParsedSubObject(literal271)
        Dim codeBlock4 As RadCodeBlock = __BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(codeBlock4)
        Dim literal272 As LiteralControl = __BuildControl__control272()
        parser.AddParsedSubObject(literal272)
        Me.__PageInspector_SetTraceData(New Object() {formControl, Nothing, 76515, 49804, False})
        Return formControl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control273() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126319, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTrackCodeUsage3() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        TrackCodeUsage3 = codeBlock
        codeBlock.ID = "TrackCodeUsage3"
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 126329, 81, False})
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control274() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126410, 24, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControlTree(__ctrl As default_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim literal2 As LiteralControl = __BuildControl__control2()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal2)
        Dim headControl As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        Dim literal12 As LiteralControl = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        Dim formControl As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        Dim literal273 As LiteralControl = __BuildControl__control273()
        parser.AddParsedSubObject(literal273)
        Dim trackCodeBlock As RadCodeBlock = __BuildControlTrackCodeUsage3()
        parser.AddParsedSubObject(trackCodeBlock)
        Dim literal274 As LiteralControl = __BuildControl__control274()
        parser.AddParsedSubObject(literal274)
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1814619565
    End Function

    <DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_default_aspx_cdcab7d2

    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_default_aspx() As Object
        Return New ASP.default_aspx()
    End Function
End Class
End Namespace
