Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control202() As LiteralControl
        ' Builds the whitespace literal that __BuildControl__control192 adds last, so it renders
        ' after all other content of the preferences item template.
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        ' TemplateControl is set to the page even though the literal ends up inside a template
        ' container, so it resolves against this page.
        literal.TemplateControl = Me
        ' As in the other control builders here, the finished control is passed with a fixed set
        ' of values to __PageInspector_SetTraceData before being returned to the caller that
        ' parents it.
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 110143, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Fills one instance of the preferences item template. Nothing calls it directly:
    ''' __BuildControl__control191 wraps it in a CompiledTemplateBuilder, so it runs when the menu
    ''' item instantiates its template, with that item's container as the argument.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control192(container As Control)
        ' Casting to IParserAccessor lets children be added through AddParsedSubObject, the same
        ' path a control uses for its declared child content.
        Dim parser As IParserAccessor = container
        ' Children render in the order they are added here. Each builder is called anew on every
        ' instantiation, so each instantiation gets its own fresh controls rather than shared
        ' ones.
        parser.AddParsedSubObject(__BuildControl__control193())
        parser.AddParsedSubObject(__BuildControl__control194())
        parser.AddParsedSubObject(__BuildControl__control196())
        parser.AddParsedSubObject(__BuildControl__control197())
        parser.AddParsedSubObject(__BuildControl__control199())
        parser.AddParsedSubObject(__BuildControl__control200())
        parser.AddParsedSubObject(__BuildControl__control202())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control191() As Telerik.Web.UI.RadMenuItem
        ' Builds the single child of the Preferences item: a 260-pixel-wide entry whose whole
        ' content comes from its ItemTemplate rather than from Text or ImageUrl.
        Dim menuItem As New Telerik.Web.UI.RadMenuItem()
        ' ApplyStyleSheetSkin runs before any property is set, so the values assigned afterwards
        ' override what the page's stylesheet theme supplies; calling it later would let the skin
        ' overwrite them.
        menuItem.ApplyStyleSheetSkin(Me)
        ' The template is only stored here; the menu item runs it later, calling
        ' __BuildControl__control192 with its own container.
        menuItem.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control192))
        menuItem.Width = New Unit(260.0R, UnitType.Pixel)
        ' "PreferencesTemplate" differs from the parent's value "Preferences", so a lookup by
        ' value can tell the panel entry apart from the top-level item.
        menuItem.Value = "PreferencesTemplate"
        __PageInspector_SetTraceData(New Object() {menuItem, Nothing, 108156, 2136, False})
        Return menuItem
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control190(items As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds exactly one entry, so the Preferences item's pop-out group holds only the templated
        ' panel.
        items.Add(__BuildControl__control191())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control188() As Telerik.Web.UI.RadMenuItem
        ' Builds the top-level Preferences item of RadMenu6: a 36 by 42 pixel icon tile whose
        ' group holds the templated panel from __BuildControl__control191.
        Dim menuItem As New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.Value = "Preferences"
        ' The offsets shift the opened group from its default position, 11 pixels up and 1 pixel
        ' to the right.
        menuItem.GroupSettings.OffsetY = -11
        menuItem.GroupSettings.OffsetX = 1
        menuItem.Width = New Unit(36.0R, UnitType.Pixel)
        ' 42 pixels matches the height in the style of PopOutMenu_Preferences, so the tile fills
        ' that bar's content height.
        menuItem.Height = New Unit(42.0R, UnitType.Pixel)
        ' The image path is site-root relative, so it resolves the same way from any page depth.
        menuItem.ImageUrl = "/images/white-preferences-16.png"
        ' Attributes set through IAttributeAccessor are rendered as given; the !important on the
        ' colour gives it precedence over ordinary colour rules from the skin's stylesheet.
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        ' The handler calls navMenuItemClicked with the item name and 'V_RadMenu', then returns
        ' false so the browser's default click handling on the item goes no further.
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;")
        ' __BuildControl__control189 receives the same GroupSettings object the offsets were just
        ' written to, before the child items are added.
        __BuildControl__control189(menuItem.GroupSettings)
        __BuildControl__control190(menuItem.Items)
        __PageInspector_SetTraceData(New Object() {menuItem, Nothing, 107630, 2788, False})
        Return menuItem
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control187(items As Telerik.Web.UI.RadMenuItemCollection)
        items.Add(__BuildControl__control188())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu6() As Telerik.Web.UI.RadMenu
        ' Builds RadMenu6, a vertical menu with one hover-opened item, and stores it in the page
        ' field of the same name.
        Dim menu As New Telerik.Web.UI.RadMenu()
        ' The field is assigned before configuration, so it refers to the same instance that is
        ' configured and returned below.
        RadMenu6 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu6"
        ' With embedded skins turned off, the "MetroTouch" skin name only selects CSS class names;
        ' the matching stylesheet has to come from the page itself.
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        ' Animations are off, so the only timing left is the 150-millisecond delay before a group
        ' opens and before it closes, which keeps a brief mouse pass from toggling the panel.
        menu.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = Telerik.Web.UI.ItemFlow.Vertical
        menu.EnableImagePreloading = True
        ' ClickToOpen False means hovering the Preferences item opens its group without a click.
        menu.ClickToOpen = False
        ' Absolute positioning with z-index 10 takes the menu out of normal flow, so its open
        ' group can overlap content below the bar.
        DirectCast(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control187(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 107241, 3283, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control203() As LiteralControl
        ' Trailing whitespace of PopOutMenu_Preferences, added after RadMenu6; unlike the template
        ' literals, it gets no TemplateControl.
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 110524, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Preferences() As HtmlGenericControl
        ' Builds the PopOutMenu_Preferences bar, a div holding a leading literal, RadMenu6 and a
        ' trailing literal.
        Dim container As New HtmlGenericControl("div")
        ' Stored in the page field before its properties are set, in the same way as RadMenu6.
        PopOutMenu_Preferences = container
        ' The div's ID is set before any children are added.
        container.ID = "PopOutMenu_Preferences"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        DirectCast(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim parser As IParserAccessor = container
        ' The order here is the render order, so the menu sits between the two literals; the menu
        ' is built only when this call reaches it.
        parser.AddParsedSubObject(__BuildControl__control186())
        parser.AddParsedSubObject(__BuildControlRadMenu6())
        parser.AddParsedSubObject(__BuildControl__control203())
        __PageInspector_SetTraceData(New Object() {container, Nothing, 107041, 3523, False})
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control204() As LiteralControl
        ' Its text starts with two line breaks, leaving a blank line in the output before the
        ' indentation.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 110564, 36, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control205() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 110753, 38, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control208(groupSettings As Telerik.Web.UI.RadMenuItemGroupSettings)
        ' Makes the group that receives these settings open to the right of its item.
        groupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control212() As LiteralControl
        ' Emits the Help header as fixed HTML: a 42-pixel-high div whose line-height equals its
        ' height, which vertically centres the single text line, followed by an image pulled 8
        ' pixels left and 25 pixels up. The empty alt text marks the image as decorative.
        Dim literal As New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   Help" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 111817, 538, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control214() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Browser Extension Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 112598, 160, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control213() As LinkButton
        ' Builds the Browser Extension Manual entry. Every LinkButton builder that follows takes
        ' the same steps and differs only in ID, label and the name passed to navMenuItemClicked.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        ' Skin first, then explicit properties, so CssClass and the style below are not
        ' overwritten by the theme.
        button.ApplyStyleSheetSkin(Me)
        ' IDs must be unique within the naming container, since ASP.NET rejects duplicate IDs
        ' among its controls.
        button.ID = "BrowserExtensionManualButton2"
        button.CssClass = "vPopOutMenuItem"
        ' CausesValidation False keeps the page's validators from running if this button ever
        ' posts back.
        button.CausesValidation = False
        ' The trailing return false cancels the link's own postback, so the click is handled in
        ' the browser by navMenuItemClicked and no server Click event comes from it.
        button.OnClientClick = "navMenuItemClicked('Browser Extension Manual', 'V_RadMenu');return false;"
        ' display block gives each link a line of its own in the pop-out list; !important keeps
        ' this ahead of vPopOutMenuItem rules.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control214()
        Dim parser As IParserAccessor = button
        ' A LinkButton given a lone literal child takes its text as the button's Text, so the
        ' label includes the surrounding newlines and spaces, which the browser collapses when
        ' rendering.
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 112355, 420, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control215() As LiteralControl
        ' Spacer between two menu entries: a line break, indentation, another line break and
        ' indentation.
        Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 112775, 128, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control217() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Guided Tour" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 113121, 147, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control216() As LinkButton
        ' Guided Tour entry; the name passed to navMenuItemClicked equals the label built by
        ' __BuildControl__control217.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GuidedTourButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Guided Tour', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control217()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 112903, 382, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control218() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 113285, 128, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control220() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Mobile Client Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 113648, 156, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control219() As LinkButton
        ' Mobile Client Manual entry; the client name matches the label from
        ' __BuildControl__control220.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MobileClientManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Mobile Client Manual', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control220()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 113413, 408, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control221() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 113821, 128, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control223() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Online Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114167, 147, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control222() As LinkButton
        ' Online Help entry; the client name matches the label from __BuildControl__control223.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "OnlineHelpButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Online Help', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control223()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 113949, 382, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control224() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114331, 128, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control226() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Password Reset Portal User Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114700, 169, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control225() As LinkButton
        ' Password Reset Portal User Manual entry. Its ID is shorter than its label, but the
        ' handler still receives the full label text as the item name.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ResetPortalButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password Reset Portal User Manual', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control226()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 114459, 427, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control227() As LiteralControl
        ' Spacer whose text begins with two line breaks, so it leaves a blank line between the
        ' entries around it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114886, 68, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control229() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Remote Site Agent Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115190, 160, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control228() As LinkButton
        ' Remote Site Agent Manual entry; the client name matches the label from
        ' __BuildControl__control229.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RemoteSiteAgentButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Remote Site Agent Manual', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control229()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 114954, 413, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control230() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115367, 68, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control232() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Security Administrators Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115681, 166, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control231() As LinkButton
        ' Security Administrators Manual entry; the client name matches the label from
        ' __BuildControl__control232.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SecurityAdminManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Security Administrators Manual', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control232()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 115435, 429, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control233() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115864, 128, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control235() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    User Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 116210, 147, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control234() As LinkButton
        ' User Manual entry; the client name matches the label from __BuildControl__control235.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Manual', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control235()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 115992, 382, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control236() As LiteralControl
        ' Spacer with a much longer run of spaces than the others; browsers collapse it to at most
        ' one space, so it does not widen the list.
        Dim literal As New LiteralControl(vbCrLf & "                                                                                                                        " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 116374, 188, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control238() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Web API Documentation" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 116799, 157, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control237() As LinkButton
        ' Web API Documentation entry, built the same way as the other entries; the client name
        ' matches the label from __BuildControl__control238.
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "WebAPIDocumentationButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Web API Documentation', 'V_RadMenu');return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control238()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 116562, 411, False})
        Return button
    End Function

End Class
End Namespace
