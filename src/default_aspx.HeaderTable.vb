Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control72() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 86262
        traceData(3) = 50
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlUserNameTD() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        UserNameTD = ctrl
        ctrl.ID = "UserNameTD"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control69()
        Dim buttonDiv As HtmlGenericControl
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        buttonDiv = __BuildControlUserNameButtonDiv()
        parser.AddParsedSubObject(buttonDiv)
        trailingLiteral = __BuildControl__control72()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 85583
        traceData(3) = 734
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control73() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                                <td style=""vertical-align: middle; height: 100%; width: 50px !important; padding: 0px; margin: 0px; border: 0px;"">" & vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 86317
        traceData(3) = 220
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLogoutButtonDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        LogoutButtonDiv = ctrl
        ctrl.ID = "LogoutButtonDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-logoff-16.png) no-repeat center;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "return Logout_Clicked();")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 86537
        traceData(3) = 212
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control74() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table> " & vbCrLf & "                                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 86749
        traceData(3) = 195
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGlobalToolbarID() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        GlobalToolbarID = ctrl
        ctrl.ID = "GlobalToolbarID"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100% !important; width: 564px !important; vertical-align: middle; border: 0px; padding: 0px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control53()
        Dim logoutDiv As HtmlGenericControl
        Dim trailingLiteral As LiteralControl
        Dim searchCell As HtmlTableCell
        Dim afterSearchLiteral As LiteralControl
        Dim generatorCell As HtmlTableCell
        Dim afterGeneratorLiteral As LiteralControl
        Dim notificationsCell As HtmlTableCell
        Dim afterNotificationsLiteral As LiteralControl
        Dim userNameCell As HtmlTableCell
        Dim afterUserNameLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        searchCell = __BuildControlGlobalSearchTD()
        parser.AddParsedSubObject(searchCell)
        afterSearchLiteral = __BuildControl__control60()
        parser.AddParsedSubObject(afterSearchLiteral)
        generatorCell = __BuildControlPasswordGeneratorTD()
        parser.AddParsedSubObject(generatorCell)
        afterGeneratorLiteral = __BuildControl__control63()
        parser.AddParsedSubObject(afterGeneratorLiteral)
        notificationsCell = __BuildControlNotificationsTD()
        parser.AddParsedSubObject(notificationsCell)
        afterNotificationsLiteral = __BuildControl__control68()
        parser.AddParsedSubObject(afterNotificationsLiteral)
        userNameCell = __BuildControlUserNameTD()
        parser.AddParsedSubObject(userNameCell)
        afterUserNameLiteral = __BuildControl__control73()
        parser.AddParsedSubObject(afterUserNameLiteral)
        logoutDiv = __BuildControlLogoutButtonDiv()
        parser.AddParsedSubObject(logoutDiv)
        trailingLiteral = __BuildControl__control74()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 81728
        traceData(3) = 5221
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control40(ByVal __ctrl As HtmlTableCellCollection)
        Dim logoCell As HtmlTableCell = __BuildControllogoTD()
        __ctrl.Add(logoCell)
        Dim headerCell As HtmlTableCell = __BuildControlHeaderColumn()
        __ctrl.Add(headerCell)
        Dim toolbarCell As HtmlTableCell = __BuildControlGlobalToolbarID()
        __ctrl.Add(toolbarCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control39() As HtmlTableRow
        Dim ctrl As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control40(ctrl.Cells)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 79872
        traceData(3) = 7148
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control38(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control39()
        __ctrl.Add(row)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlheaderTable() As HtmlTable
        Dim ctrl As HtmlTable = New HtmlTable()
        headerTable = ctrl
        ctrl.ID = "headerTable"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; border-style: none; border-spacing: 0px !important;")
        __BuildControl__control38(ctrl.Rows)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 79726
        traceData(3) = 7360
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control75() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87086
        traceData(3) = 68
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control76() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87328
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control77() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87578
        traceData(3) = 38
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlShowHideMenuImage() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ShowHideMenuImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowHideMenuImage"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("src", "/images/white-menushowhide-16.png")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 13px; height: 13px; border: none;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87616
        traceData(3) = 140
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control78() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87756
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlShowHideMenuLink() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        ShowHideMenuLink = ctrl
        ctrl.ID = "ShowHideMenuLink"
        ctrl.HRef = "#"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "ShowHideVerticalMenu('0'); return false;")
        ctrl.Title = "Click to expand or collapse the Navigation Menu"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-top: 12px; padding-left: 10px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control77()
        Dim menuImage As System.Web.UI.WebControls.Image
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        menuImage = __BuildControlShowHideMenuImage()
        parser.AddParsedSubObject(menuImage)
        trailingLiteral = __BuildControl__control78()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87362
        traceData(3) = 432
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control79() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("   " & vbCrLf & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87794
        traceData(3) = 39
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control80() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88005
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPinnedImage() As HtmlImage
        Dim ctrl As HtmlImage = New HtmlImage()
        PinnedImage = ctrl
        ctrl.ID = "PinnedImage"
        ctrl.Src = "/images/white-unpinned-16.png"
        ctrl.Alt = ""
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; border-style: none; width: 14px; height: 14px;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88039
        traceData(3) = 151
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control81() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88190
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPinMenuLink() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        PinMenuLink = ctrl
        ctrl.ID = "PinMenuLink"
        ctrl.HRef = "#"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "PinUnpinMenu(); return false;")
        ctrl.Title = "Pin or Unpin Menu"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; padding-top: 14px; padding-right: 10px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control80()
        Dim pinImage As HtmlImage
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        pinImage = __BuildControlPinnedImage()
        parser.AddParsedSubObject(pinImage)
        trailingLiteral = __BuildControl__control81()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87833
        traceData(3) = 395
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control82() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88228
        traceData(3) = 30
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlExpandCollapseDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ExpandCollapseDiv = ctrl
        ctrl.ID = "ExpandCollapseDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 38px !important; width: 36px !important; background-color: #35373d; float: left; border-bottom: 1px solid #4a4b51;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control76()
        Dim showHideLink As HtmlAnchor
        Dim middleLiteral As LiteralControl
        Dim pinLink As HtmlAnchor
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        showHideLink = __BuildControlShowHideMenuLink()
        parser.AddParsedSubObject(showHideLink)
        middleLiteral = __BuildControl__control79()
        parser.AddParsedSubObject(middleLiteral)
        pinLink = __BuildControlPinMenuLink()
        parser.AddParsedSubObject(pinLink)
        trailingLiteral = __BuildControl__control82()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87154
        traceData(3) = 1110
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control83() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88264
        traceData(3) = 32
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control84() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <table style=""width: 100%; border: none; border-spacing: 0px !important;"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88482
        traceData(3) = 242
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control85() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                               ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88827
        traceData(3) = 49
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control87() As RadTab
        Dim tab As RadTab = New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "PASSWORDS"
        tab.Selected = True
        Dim traceData(4) As Object
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 89182
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control88() As RadTab
        Dim tab As RadTab = New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "HOSTS"
        tab.Font.Size = New FontUnit(New Unit(9.0R, UnitType.Point))
        Dim traceData(4) As Object
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 89302
        traceData(3) = 60
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control89() As RadTab
        Dim tab As RadTab = New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "ADMINISTRATION"
        tab.Font.Size = New FontUnit(New Unit(9.0R, UnitType.Point))
        tab.Visible = False
        Dim traceData(4) As Object
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 89416
        traceData(3) = 85
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control86(ByVal __ctrl As RadTabCollection)
        Dim passwordsTab As RadTab = __BuildControl__control87()
        __ctrl.Add(passwordsTab)
        Dim hostsTab As RadTab = __BuildControl__control88()
        __ctrl.Add(hostsTab)
        Dim administrationTab As RadTab = __BuildControl__control89()
        __ctrl.Add(administrationTab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim ctrl As RadTabStrip = New RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = TabStripOrientation.HorizontalTop
        ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        ctrl.SelectedIndex = 0
        ctrl.Skin = "Bootstrap"
        ctrl.CausesValidation = False
        ctrl.OnClientTabSelected = "OnClientTabSelected"
        __BuildControl__control86(ctrl.Tabs)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88876
        traceData(3) = 754
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control90() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("                                               " & vbCrLf & "                                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89630
        traceData(3) = 93
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlNavTitle() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        NavTitle = ctrl
        ctrl.ID = "NavTitle"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "panelTitle")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 0px !important;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control85()
        Dim tabStrip As RadTabStrip
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        tabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        trailingLiteral = __BuildControl__control90()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88724
        traceData(3) = 1005
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control91() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                           " & vbCrLf & "                                            <div class=""panelTitle"" style=""margin-right: 7px; font-size: 13px; text-align: right;"">" & vbCrLf & "                                               ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89729
        traceData(3) = 347
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlClearClipboardButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ClearClipboardButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearClipboardButton"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "ClearClipboardButton")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("data-clipboard-text", " ")
        ctrl.CausesValidation = False
        ctrl.Text = "Clear Clipboard"
        ctrl.OnClientClick = "return clearNonIEClipboard();"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; float: right; margin-left: 10px; margin-right: 5px; margin-top: -5px; vertical-align: middle !important;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90076
        traceData(3) = 334
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control92() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                              ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90410
        traceData(3) = 50
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control93() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90566
        traceData(3) = 54
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control94() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90620
        traceData(3) = 85
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

End Class
End Namespace
