Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control239() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116973, 128, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control241 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control241() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Whats New" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117315, 145, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control240() As System.Web.UI.WebControls.LinkButton

        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WhatsNewButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Whats New', 'V_RadMenu');return false;"
        ctrl.Attributes("style") = "display: block !important;"

        '__control241
        Dim __ctrl As System.Web.UI.Control = Me.__BuildControl__control241()
        __parser = ctrl
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117101, 376, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control242() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("                                                                " & vbCrLf & "                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117477, 122, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control211(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl

        '__control212
        Dim __ctrl1 As System.Web.UI.Control = Me.__BuildControl__control212()
        __parser.AddParsedSubObject(__ctrl1)

        '__control213
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control213()
        __parser.AddParsedSubObject(__ctrl2)

        '__control215
        Dim __ctrl3 As System.Web.UI.Control = Me.__BuildControl__control215()
        __parser.AddParsedSubObject(__ctrl3)

        '__control216
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControl__control216()
        __parser.AddParsedSubObject(__ctrl4)

        '__control218
        Dim __ctrl5 As System.Web.UI.Control = Me.__BuildControl__control218()
        __parser.AddParsedSubObject(__ctrl5)

        '__control219
        Dim __ctrl6 As System.Web.UI.Control = Me.__BuildControl__control219()
        __parser.AddParsedSubObject(__ctrl6)

        '__control221
        Dim __ctrl7 As System.Web.UI.Control = Me.__BuildControl__control221()
        __parser.AddParsedSubObject(__ctrl7)

        '__control222
        Dim __ctrl8 As System.Web.UI.Control = Me.__BuildControl__control222()
        __parser.AddParsedSubObject(__ctrl8)

        '__control224
        Dim __ctrl9 As System.Web.UI.Control = Me.__BuildControl__control224()
        __parser.AddParsedSubObject(__ctrl9)

        '__control225
        Dim __ctrl10 As System.Web.UI.Control = Me.__BuildControl__control225()
        __parser.AddParsedSubObject(__ctrl10)

        '__control227
        Dim __ctrl11 As System.Web.UI.Control = Me.__BuildControl__control227()
        __parser.AddParsedSubObject(__ctrl11)

        '__control228
        Dim __ctrl12 As System.Web.UI.Control = Me.__BuildControl__control228()
        __parser.AddParsedSubObject(__ctrl12)

        '__control230
        Dim __ctrl13 As System.Web.UI.Control = Me.__BuildControl__control230()
        __parser.AddParsedSubObject(__ctrl13)

        '__control231
        Dim __ctrl14 As System.Web.UI.Control = Me.__BuildControl__control231()
        __parser.AddParsedSubObject(__ctrl14)

        '__control233
        Dim __ctrl15 As System.Web.UI.Control = Me.__BuildControl__control233()
        __parser.AddParsedSubObject(__ctrl15)

        '__control234
        Dim __ctrl16 As System.Web.UI.Control = Me.__BuildControl__control234()
        __parser.AddParsedSubObject(__ctrl16)

        '__control236
        Dim __ctrl17 As System.Web.UI.Control = Me.__BuildControl__control236()
        __parser.AddParsedSubObject(__ctrl17)

        '__control237
        Dim __ctrl18 As System.Web.UI.Control = Me.__BuildControl__control237()
        __parser.AddParsedSubObject(__ctrl18)

        '__control239
        Dim __ctrl19 As System.Web.UI.Control = Me.__BuildControl__control239()
        __parser.AddParsedSubObject(__ctrl19)

        '__control240
        Dim __ctrl20 As System.Web.UI.Control = Me.__BuildControl__control240()
        __parser.AddParsedSubObject(__ctrl20)

        '__control242
        Dim __ctrl21 As System.Web.UI.Control = Me.__BuildControl__control242()
        __parser.AddParsedSubObject(__ctrl21)

    End Sub

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control210() As Telerik.Web.UI.RadMenuItem

        Dim ctrl As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)

        'ItemTemplate
        ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control211))

        ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Value = "HelpTemplate"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111691, 5999, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control209(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        '__control210
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control210()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control207() As Telerik.Web.UI.RadMenuItem

        Dim ctrl As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Value = "Help"
        ctrl.GroupSettings.OffsetY = -11
        ctrl.GroupSettings.OffsetX = 1
        ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(42, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/white-help-16.png"
        ctrl.Attributes("Style") = "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;"
        ctrl.Attributes("onclick") = "navMenuItemClicked('User Manual', 'V_RadMenu');return false;"

        '__control208
        Me.__BuildControl__control208(ctrl.GroupSettings)

        '__control209
        Me.__BuildControl__control209(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111180, 6636, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control206(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        '__control207
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control207()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlRadMenu8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadMenu8() As Telerik.Web.UI.RadMenu

        Dim ctrl As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
        Me.RadMenu8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu8"
        ctrl.EnableEmbeddedSkins = False
        ctrl.Skin = "MetroTouch"
        ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        ctrl.ExpandDelay = 150
        ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        ctrl.CollapseDelay = 150
        ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical
        ctrl.EnableImagePreloading = True
        ctrl.ClickToOpen = False
        ctrl.Attributes("Style") = "z-index: 10; position: absolute;"

        '__control206
        Me.__BuildControl__control206(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110791, 7131, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control243() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117922, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlPopOutMenu_Help control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPopOutMenu_Help() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Help = ctrl
        ctrl.ID = "PopOutMenu_Help"
        ctrl.Attributes("class") = "vMenuBackground"
        ctrl.Attributes("style") = "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;"

        '__control205
        Dim __ctrl As System.Web.UI.Control = Me.__BuildControl__control205()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)

        'RadMenu8
        Dim __ctrl1 As Telerik.Web.UI.RadMenu = Me.__BuildControlRadMenu8()
        __parser.AddParsedSubObject(__ctrl1)

        '__control243
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control243()
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110600, 7362, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control244 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control244() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117962, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlVerticalMenu control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlVerticalMenu() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.VerticalMenu = ctrl
        ctrl.ID = "VerticalMenu"
        ctrl.Attributes("style") = "width: 36px; background-color: #35373d; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;"

        '__control101
        Dim __ctrl As System.Web.UI.Control = Me.__BuildControl__control101()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)

        'PopOutMenu_Passwords
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopOutMenu_Passwords()
        __parser.AddParsedSubObject(__ctrl1)

        '__control141
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control141()
        __parser.AddParsedSubObject(__ctrl2)

        'PopOutMenu_Tools
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopOutMenu_Tools()
        __parser.AddParsedSubObject(__ctrl3)

        '__control166
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControl__control166()
        __parser.AddParsedSubObject(__ctrl4)

        'PopOutMenu_Reports
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopOutMenu_Reports()
        __parser.AddParsedSubObject(__ctrl5)

        '__control185
        Dim __ctrl6 As System.Web.UI.Control = Me.__BuildControl__control185()
        __parser.AddParsedSubObject(__ctrl6)

        'PopOutMenu_Preferences
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopOutMenu_Preferences()
        __parser.AddParsedSubObject(__ctrl7)

        '__control204
        Dim __ctrl8 As System.Web.UI.Control = Me.__BuildControl__control204()
        __parser.AddParsedSubObject(__ctrl8)

        'PopOutMenu_Help
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopOutMenu_Help()
        __parser.AddParsedSubObject(__ctrl9)

        '__control244
        Dim __ctrl10 As System.Web.UI.Control = Me.__BuildControl__control244()
        __parser.AddParsedSubObject(__ctrl10)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91294, 26704, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control245() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(" <!-- End Of VerticalMenu -->" & vbCrLf & "                            " & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117998, 89, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control246() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                               ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118194, 33, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlshell_frame control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlshell_frame() As System.Web.UI.HtmlControls.HtmlIframe

        Dim ctrl As System.Web.UI.HtmlControls.HtmlIframe = New System.Web.UI.HtmlControls.HtmlIframe()
        Me.shell_frame = ctrl
        ctrl.ID = "shell_frame"
        ctrl.Attributes("name") = "shell_frame"
        ctrl.Attributes("style") = "width: 100%; height: 100%; border: none;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118227, 117, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control247() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118344, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControliframeDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControliframeDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.iframeDiv = ctrl
        ctrl.ID = "iframeDiv"
        ctrl.Attributes("style") = "margin-left:36px; height: 100%; border-left: 1px solid #4a4b51;"

        '__control246
        Dim __ctrl As System.Web.UI.Control = Me.__BuildControl__control246()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)

        'shell_frame
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlIframe = Me.__BuildControlshell_frame()
        __parser.AddParsedSubObject(__ctrl1)

        '__control247
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control247()
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118087, 293, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control248() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("     " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118380, 31, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlcontent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcontent() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.content = ctrl
        ctrl.ID = "content"

        '__control100
        Dim __ctrl As System.Web.UI.Control = Me.__BuildControl__control100()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)

        'VerticalMenu
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlVerticalMenu()
        __parser.AddParsedSubObject(__ctrl1)

        '__control245
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control245()
        __parser.AddParsedSubObject(__ctrl2)

        'iframeDiv
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControliframeDiv()
        __parser.AddParsedSubObject(__ctrl3)

        '__control248
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControl__control248()
        __parser.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91231, 27186, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control249() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                       " & vbCrLf & "                        <!-- iframe needs to be positioned here otherwise it can cause issues with nested documentation in the shell_frame iframe i.e. when clicking on the internal page links for Web API, it was causing the whole page to shift upwards -->" & vbCrLf & "                        <iframe id=""sessionstatus_frame"" name=""sessionstatus_frame"" src=""/sessionstatus.aspx"" style=""width: 100%; height: 0; border: none; BACKGROUND-COLOR:transparent""></iframe>" & vbCrLf & "                    </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118417, 520, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadCodeBlock2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock

        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"

        '__control36
        Dim __ctrl As System.Web.UI.Control = Me.__BuildControl__control36()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)

        'wrapper
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlwrapper()
        __parser.AddParsedSubObject(__ctrl1)

        '__control99
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control99()
        __parser.AddParsedSubObject(__ctrl2)

        'content
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlcontent()
        __parser.AddParsedSubObject(__ctrl3)

        '__control249
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControl__control249()
        __parser.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79447, 39513, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control250 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control250() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118960, 25, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control251 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control251() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl("        " & vbCrLf & "            <div class=""cd-panel from-right"">" & vbCrLf & vbTab & vbTab & "        <div class=""cd-panel-container"">" & vbCrLf & "                    <header class=""cd-panel-header"" style=""background: rgba(53, 55, 61, 1);"">" & vbCrLf & "                        <div style=""float: left; font-size: 1.0rem; color: #ffffff; padding-left: 5%; margin-top: 11px !important;"">NOTIFICATIONS</div>" & vbCrLf & "                        <div style=""float: right; margin-top: 13px !important; padding-right: 25px;"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119072, 480, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlClearAllButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlClearAllButton() As System.Web.UI.WebControls.LinkButton

        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        Me.ClearAllButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearAllButton"
        ctrl.Text = "Clear All"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "dismissNotificationClicked('0'); return false;"
        ctrl.Attributes("style") = "color: #ffffff;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119552, 197, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control252() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbTab & vbTab & vbTab & "            " & vbCrLf & vbTab & vbTab & "            </header>" & vbCrLf & "                    " & vbCrLf & vbTab & vbTab & vbTab & "        <div class=""cd-panel-content"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119749, 151, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control254() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""NotificationRow"">" & vbCrLf & "                            <table style=""padding: 0px; border: 0px; width: 100%;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""Notifications"" style=""vertical-align: top;"">" & vbCrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120072, 317, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control255() As System.Web.UI.WebControls.Image

        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotificationImage"

        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("style") = "margin-top: 3px; width: 16px; height: 16px; margin-right: 7px;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control255
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120389, 204, False})

        Return ctrl
    End Function

    Public Sub __DataBinding__control255(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.RadListViewDataItem = CType(ctrl.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
        ctrl.ImageUrl = System.Convert.ToString(Me.Eval("NotificationImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control256() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""Notifications"" style=""width: 100%;"">" & vbCrLf & "                                        ")
        ctrl.SetStaticString(1, vbCrLf & "                                        &nbsp;" & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control256
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120593, 197, False})

        Return ctrl
    End Function

    Public Sub __DataBind__control256(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.RadListViewDataItem = CType(ctrl.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(Me.Eval("Notification"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control257() As System.Web.UI.WebControls.LinkButton

        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotificationAction"
        ctrl.Text = "Click to Action"
        ctrl.CausesValidation = False
        ctrl.Attributes("style") = "color: #ffffff; text-decoration: underline;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control257
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120880, 281, False})

        Return ctrl
    End Function

End Class
End Namespace
