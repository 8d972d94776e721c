Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlA5() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        Me.A5 = ctrl
        ctrl.ID = "A5"
        ctrl.HRef = "#"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "viewAdminAreaForMaintenanceMode(); return false;")
        ctrl.Title = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        Dim literal As LiteralControl = Me.__BuildControl__control50()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81467, 173, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control51() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(")")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81640, 1, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMaintenanceModeDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.MaintenanceModeDiv = ctrl
        ctrl.ID = "MaintenanceModeDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; width: 150px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; display:none;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control49()
        Dim anchor As HtmlAnchor
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        anchor = Me.__BuildControlA5()
        parser.AddParsedSubObject(anchor)
        literal2 = Me.__BuildControl__control51()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81293, 354, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control52() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(36))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81647, 38, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHeaderColumn() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Me.HeaderColumn = ctrl
        ctrl.ID = "HeaderColumn"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: bottom !important;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control43()
        Dim buildDivControl As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim passiveNodeControl As HtmlGenericControl
        Dim literal3 As LiteralControl
        Dim maintenanceControl As HtmlGenericControl
        Dim literal4 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        buildDivControl = Me.__BuildControlBuildDiv()
        parser.AddParsedSubObject(buildDivControl)
        literal2 = Me.__BuildControl__control46()
        parser.AddParsedSubObject(literal2)
        passiveNodeControl = Me.__BuildControlPassiveNodeMessage()
        parser.AddParsedSubObject(passiveNodeControl)
        literal3 = Me.__BuildControl__control48()
        parser.AddParsedSubObject(literal3)
        maintenanceControl = Me.__BuildControlMaintenanceModeDiv()
        parser.AddParsedSubObject(maintenanceControl)
        literal4 = Me.__BuildControl__control52()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80485, 1205, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control53() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & Space(40) & "<table style=""border: 0px; padding: 0px; height: 100% !important;"">" & vbCrLf & Space(44) & "<tr>" & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81877, 211, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control54() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(53))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82213, 55, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control55() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82404, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSearchbox() As Global.Telerik.Web.UI.RadSearchBox
        Dim ctrl As Global.Telerik.Web.UI.RadSearchBox = New Global.Telerik.Web.UI.RadSearchBox()
        Me.Searchbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Searchbox"
        ctrl.Width = New Unit(280.0R, UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.SearchBoxFilter.Contains
        ctrl.Skin = "Metro"
        CType(ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "false")
        ctrl.EnableAutoComplete = False
        ctrl.TabIndex = 0S
        ctrl.OnClientSearch = "searchPasswordOrHost"
        ctrl.ToolTip = "Append P or H to specifically search for Passwords or Hosts"
        ctrl.EmptyMessage = "Search Passwords or Hosts ..."
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: relative !important;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82462, 371, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control56() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82833, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSpellButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        Me.SpellButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpellButton"
        ctrl.ImageUrl = "~/images/spell.png"
        ctrl.ToolTip = "Click to spell out the password"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "SpellButtonClicked(); return false;"
        ctrl.ImageAlign = ImageAlign.TextTop
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "-webkit-user-select: none; -khtml-user-select: none; -moz-user-select: none; -o-user-select: none; user-select: none; position: relative; z-index: 999999999; float: right; margin-top: -22px !important; margin-right: 50px !important;  display: none; ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82891, 494, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control57() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83385, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEraseButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        Me.EraseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EraseButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-clean-16.png"
        ctrl.OnClientClick = "EraseButtonClicked(); return false;"
        ctrl.Width = New Unit(16.0R, UnitType.Pixel)
        ctrl.Height = New Unit(16.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "-webkit-user-select: none; -khtml-user-select: none; -moz-user-select: none; -o-user-select: none; user-select: none; position: relative; z-index: 999999999; float: right; margin-top: -22px !important; margin-right: 30px !important; display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83443, 456, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(Space(45) & vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83899, 99, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGlobalSearchDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GlobalSearchDiv = ctrl
        ctrl.ID = "GlobalSearchDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 10px !important; position: relative !important; width: 284px !important;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control55()
        Dim searchControl As Global.Telerik.Web.UI.RadSearchBox
        Dim literal2 As LiteralControl
        Dim spellControl As ImageButton
        Dim literal3 As LiteralControl
        Dim eraseControl As ImageButton
        Dim literal4 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        searchControl = Me.__BuildControlSearchbox()
        parser.AddParsedSubObject(searchControl)
        literal2 = Me.__BuildControl__control56()
        parser.AddParsedSubObject(literal2)
        spellControl = Me.__BuildControlSpellButton()
        parser.AddParsedSubObject(spellControl)
        literal3 = Me.__BuildControl__control57()
        parser.AddParsedSubObject(literal3)
        eraseControl = Me.__BuildControlEraseButton()
        parser.AddParsedSubObject(eraseControl)
        literal4 = Me.__BuildControl__control58()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82268, 1736, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control59() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84004, 50, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGlobalSearchTD() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Me.GlobalSearchTD = ctrl
        ctrl.ID = "GlobalSearchTD"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control54()
        Dim searchDivControl As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        searchDivControl = Me.__BuildControlGlobalSearchDiv()
        parser.AddParsedSubObject(searchDivControl)
        literal2 = Me.__BuildControl__control59()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82088, 1971, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control60() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84059, 52, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control61() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84241, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordGeneratorDIV() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordGeneratorDIV = ctrl
        ctrl.ID = "PasswordGeneratorDIV"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px !important; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-calculator-16.png) no-repeat center;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "GeneratePassword(); return false;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84295, 241, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control62() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(Space(42) & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84536, 92, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordGeneratorTD() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Me.PasswordGeneratorTD = ctrl
        ctrl.ID = "PasswordGeneratorTD"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control61()
        Dim generatorControl As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        generatorControl = Me.__BuildControlPasswordGeneratorDIV()
        parser.AddParsedSubObject(generatorControl)
        literal2 = Me.__BuildControl__control62()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84111, 522, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84633, 52, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control64() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(52) & "<a href=""#0"" class=""cd-btn"">" & vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84855, 136, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control65() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85161, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNotificationCount() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.NotificationCount = ctrl
        ctrl.ID = "NotificationCount"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "badge")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: relative !important; float: right; margin-right: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85219, 137, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control66() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85356, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNotificationsButtonDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.NotificationsButtonDiv = ctrl
        ctrl.ID = "NotificationsButtonDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px; height: 200px !important; background: url(/images/white-notifications-fill-16.png) no-repeat center;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control65()
        Dim countControl As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        countControl = Me.__BuildControlNotificationCount()
        parser.AddParsedSubObject(countControl)
        literal2 = Me.__BuildControl__control66()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84991, 425, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control67() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("  " & vbCrLf & Space(52) & "</a>" & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85416, 110, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNotificationsTD() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Me.NotificationsTD = ctrl
        ctrl.ID = "NotificationsTD"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100% !important; padding: 0px; margin: 0px; border: 0px; border-left: 1px solid #9ebfd8; ")
        Dim literal1 As LiteralControl = Me.__BuildControl__control64()
        Dim buttonControl As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        buttonControl = Me.__BuildControlNotificationsButtonDiv()
        parser.AddParsedSubObject(buttonControl)
        literal2 = Me.__BuildControl__control67()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84685, 846, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control68() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85531, 52, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control69() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85704, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control70() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & Space(56) & "<img  src=""/images/white-preferences-16.png"" alt="""" style=""padding-left: 15px; padding-right: 7px; margin-top: -3px;"" />")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85942, 179, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUserName() As Label
        Dim ctrl As Label = New Label()
        Me.UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 25px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86121, 81, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control71() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86202, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUserNameButtonDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.UserNameButtonDiv = ctrl
        ctrl.ID = "UserNameButtonDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "vcenter")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100%; border-left: 1px solid #9ebfd8; color: white; white-space:nowrap;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "return Goto_Preferences();")
        Dim literal1 As LiteralControl = Me.__BuildControl__control70()
        Dim nameControl As Label
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        nameControl = Me.__BuildControlUserName()
        parser.AddParsedSubObject(nameControl)
        literal2 = Me.__BuildControl__control71()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85758, 504, False})
        Return ctrl
    End Function
End Class
End Namespace
