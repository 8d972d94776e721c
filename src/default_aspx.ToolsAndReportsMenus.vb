Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Tools"
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        item.Width = New Unit(36, UnitType.Pixel)
        item.Height = New Unit(42, UnitType.Pixel)
        item.ImageUrl = "/images/white-tools-16.png"
        CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Account Discovery', 'V_RadMenu');return false;")
        __BuildControl__control145(item.GroupSettings)
        __BuildControl__control146(item.Items)
        __PageInspector_SetTraceData(New Object() {item, Nothing, 99478, 3727, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control143(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control144()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu3() As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        RadMenu3 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu3"
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        menu.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = Telerik.Web.UI.ItemFlow.Vertical
        menu.EnableImagePreloading = True
        menu.ClickToOpen = False
        CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control143(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 99089, 4222, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control165() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 103311, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Tools() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        PopOutMenu_Tools = container
        container.ID = "PopOutMenu_Tools"
        CType(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control142()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        menu = __BuildControlRadMenu3()
        parser.AddParsedSubObject(menu)
        trailingLiteral = __BuildControl__control165()
        parser.AddParsedSubObject(trailingLiteral)
        __PageInspector_SetTraceData(New Object() {container, Nothing, 98897, 4454, False})
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control166() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                               " & vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 103351, 99, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control167() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 103606, 38, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control170(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control174() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   Reports" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 104678, 541, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control176() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 105433, 144, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control175() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control176()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 105219, 375, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control177() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 105594, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control179() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing Graphs" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 105887, 151, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control178() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingGraphsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control179()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 105660, 395, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control180() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 106055, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control182() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Scheduled Reports" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 106352, 153, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control181() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ScheduledReportsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control182()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 106121, 401, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control183() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 106522, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control173(ByVal __ctrl As Control)
        Dim headerLiteral As LiteralControl = __BuildControl__control174()
        Dim auditingButton As LinkButton
        Dim auditingSpacer As LiteralControl
        Dim auditingGraphsButton As LinkButton
        Dim auditingGraphsSpacer As LiteralControl
        Dim scheduledReportsButton As LinkButton
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(headerLiteral)
        auditingButton = __BuildControl__control175()
        parser.AddParsedSubObject(auditingButton)
        auditingSpacer = __BuildControl__control177()
        parser.AddParsedSubObject(auditingSpacer)
        auditingGraphsButton = __BuildControl__control178()
        parser.AddParsedSubObject(auditingGraphsButton)
        auditingGraphsSpacer = __BuildControl__control180()
        parser.AddParsedSubObject(auditingGraphsSpacer)
        scheduledReportsButton = __BuildControl__control181()
        parser.AddParsedSubObject(scheduledReportsButton)
        closingLiteral = __BuildControl__control183()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control173))
        item.Width = New Unit(260, UnitType.Pixel)
        item.Value = "ReportsTemplate"
        __PageInspector_SetTraceData(New Object() {item, Nothing, 104549, 2122, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control171(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control172()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Reports"
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        item.Width = New Unit(36, UnitType.Pixel)
        item.Height = New Unit(42, UnitType.Pixel)
        item.ImageUrl = "/images/white-reporting-16.png"
        CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;")
        __BuildControl__control170(item.GroupSettings)
        __BuildControl__control171(item.Items)
        __PageInspector_SetTraceData(New Object() {item, Nothing, 104033, 2764, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control168(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control169()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu5() As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        RadMenu5 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu5"
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        menu.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = Telerik.Web.UI.ItemFlow.Vertical
        menu.EnableImagePreloading = True
        menu.ClickToOpen = False
        CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control168(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 103644, 3259, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control184() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 106903, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Reports() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        PopOutMenu_Reports = container
        container.ID = "PopOutMenu_Reports"
        CType(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control167()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        menu = __BuildControlRadMenu5()
        parser.AddParsedSubObject(menu)
        trailingLiteral = __BuildControl__control184()
        parser.AddParsedSubObject(trailingLiteral)
        __PageInspector_SetTraceData(New Object() {container, Nothing, 103450, 3493, False})
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control185() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                              " & vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 106943, 98, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control186() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 107201, 40, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control189(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control193() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   Preferences" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 108289, 545, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control195() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Address Book" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 109055, 148, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control194() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddressBookButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Address Book', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control195()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 108834, 386, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control196() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 109220, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control198() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Preferences" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 109506, 147, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control197() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PreferencesButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control198()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 109286, 384, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control199() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 109670, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control201() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Email Notifications" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 109971, 155, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control200() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EmailNotificationsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control201()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 109736, 407, False})
        Return button
    End Function
End Class
End Namespace
