' Builds part of the page's control tree: the head, the script and AJAX managers, the popup window
' manager, and the header's logo cell and status divs. Each builder creates a control, stores it
' in the page field of the same name when it has an ID, sets its properties, then gets its
' children from other builders and attaches them in markup order through
' IParserAccessor.AddParsedSubObject. Literal builders return fixed HTML fragments and whitespace
' that render between the server controls, so the order in which children are added decides the
' HTML order. AJAX settings nest three levels: the manager's settings collection holds AjaxSetting
' objects, and each of those fills its UpdatedControls from per-control builders. Every string
' ControlID or AjaxControlID must equal the ID of a control in the page tree.
Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTrackCodeUsage2() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.TrackCodeUsage2 = ctrl
            ctrl.ID = "TrackCodeUsage2"
            ' The trace call runs after the control is fully configured, so whatever it receives
            ' already has its final ID and properties.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76385, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link1 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
            ' Children go through IParserAccessor rather than Controls.Add so that each one is
            ' attached the same way markup parsing would attach it.
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(link1)
            Dim link2 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
            parser.AddParsedSubObject(link2)
            Dim link3 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control5()
            parser.AddParsedSubObject(link3)
            Dim link4 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control6()
            parser.AddParsedSubObject(link4)
            Dim literal1 As System.Web.UI.LiteralControl = Me.__BuildControl__control7()
            parser.AddParsedSubObject(literal1)
            Dim literal2 As System.Web.UI.LiteralControl = Me.__BuildControl__control8()
            parser.AddParsedSubObject(literal2)
            Dim link5 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control9()
            parser.AddParsedSubObject(link5)
            Dim literal3 As System.Web.UI.LiteralControl = Me.__BuildControl__control10()
            parser.AddParsedSubObject(literal3)
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control11()
            parser.AddParsedSubObject(title)
            Dim headLiteral As System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            Dim codeBlock1 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlTrackCodeUsage1()
            parser.AddParsedSubObject(codeBlock1)
            Dim codeBlock2 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock2)
            ' This code block is added last, so whatever it renders comes at the very end of the
            ' head.
            Dim codeBlock3 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlTrackCodeUsage2()
            parser.AddParsedSubObject(codeBlock3)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260, 76219, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
            ' Emits the opening body tag as plain text. Because it is a literal and not a server
            ' control, page code cannot change the body's class or attributes through the control
            ' tree.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    <body class=""BaseColor"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76479, 36, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
            ' Whitespace-only literals like this one keep the markup's line breaks and indentation
            ' in the rendered HTML and carry no behavior.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76547, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' The timeout is in seconds, so partial postbacks may run up to one hour before the
            ' client reports a timeout.
            ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76553, 119, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.LiteralControl
            ' The HTML comment sits inside a literal, so it is sent to the browser as-is. The
            ' z-index it refers to is set on the popup window manager below.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    <!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76672, 206, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPopupWindow() As Telerik.Web.UI.RadWindowManager
            Dim ctrl As New Telerik.Web.UI.RadWindowManager()
            Me.PopupWindow = ctrl
            ' The stylesheet skin is applied before any property is set, so the values set
            ' afterwards override whatever the skin supplies.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PopupWindow"
            ctrl.Skin = "Metro"
            ctrl.Width = New System.Web.UI.WebControls.Unit(400.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Height = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.VisibleStatusbar = False
            ctrl.Modal = True
            ' The behaviors are set from a raw integer converted with Enum.ToObject. Check the
            ' WindowBehaviors flags before changing the number, because it stands for a
            ' combination of flags rather than one named member.
            ctrl.Behaviors = CType(System.Enum.ToObject(GetType(Telerik.Web.UI.WindowBehaviors), 33), Telerik.Web.UI.WindowBehaviors)
            ctrl.VisibleTitlebar = True
            ' Combining the two proportional flags with Or lets a window resize in both width and
            ' height.
            ctrl.AutoSizeBehaviors = Telerik.Web.UI.WindowAutoSizeBehaviors.WidthProportional Or Telerik.Web.UI.WindowAutoSizeBehaviors.HeightProportional
            ctrl.ShowContentDuringLoad = False
            ctrl.ReloadOnShow = False
            ctrl.VisibleOnPageLoad = False
            ' DestroyOnClose removes a window on the client when it closes. With ReloadOnShow off,
            ' showing a window does not reload its content.
            ctrl.DestroyOnClose = True
            ctrl.KeepInScreenBounds = True
            ' These strings are names of client-side JavaScript functions; script on the page must
            ' define them under exactly these names.
            ctrl.OnClientClose = "OnClientCloseHandler"
            ctrl.OnClientDragStart = "WindowDragStart"
            ' The z-index is written as an inline style attribute through IAttributeAccessor. The
            ' !important keeps other rules from lowering it, which keeps the modal window above
            ' the menu as the HTML comment above requires.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76878, 469, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77347, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            ' Makes PopUpMessage the target of an AJAX update. Unlike the notification targets
            ' below, it keeps the default render mode.
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PopUpMessage"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
            updatedControls.Add(updated1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
            ' PopUpMessage is both the control that starts the request and the only one refreshed,
            ' so a request from it redraws just itself.
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "PopUpMessage"
            Me.__BuildControl__control18(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "ClearClipboardButton"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
            updatedControls.Add(updated1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
            ' The ClearClipboardButton setting follows the same pattern as PopUpMessage: an AJAX
            ' request from the button refreshes only the button.
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ClearClipboardButton"
            Me.__BuildControl__control21(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "NotificationsButtonDiv"
            ' Inline render mode wraps the updated region in a span instead of a div, so
            ' refreshing it does not insert a block element into inline layout.
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "NotificationCount"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "NotificationsListView"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "Searchbox"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
            updatedControls.Add(updated1)
            Dim updated2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control26()
            updatedControls.Add(updated2)
            Dim updated3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control27()
            updatedControls.Add(updated3)
            Dim updated4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control28()
            updatedControls.Add(updated4)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' A request from ProcessClearNotificationsButton refreshes the four
            ' notification-related controls at once, so the count and the list stay in step after
            ' clearing.
            setting.AjaxControlID = "ProcessClearNotificationsButton"
            Me.__BuildControl__control24(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "NotificationsButtonDiv"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "NotificationCount"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "NotificationsListView"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "Searchbox"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control31()
            updatedControls.Add(updated1)
            Dim updated2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control32()
            updatedControls.Add(updated2)
            Dim updated3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control33()
            updatedControls.Add(updated3)
            Dim updated4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control34()
            updatedControls.Add(updated4)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' A request from UpdateNotificationsButton refreshes the same four controls as the
            ' clear button does.
            setting.AjaxControlID = "UpdateNotificationsButton"
            Me.__BuildControl__control30(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal ajaxSettings As Telerik.Web.UI.AjaxSettingsCollection)
            Dim setting1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control17()
            ajaxSettings.Add(setting1)
            Dim setting2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control20()
            ajaxSettings.Add(setting2)
            Dim setting3 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control23()
            ajaxSettings.Add(setting3)
            Dim setting4 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control29()
            ajaxSettings.Add(setting4)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            ' Builds the AJAX manager that holds the page's AJAX settings. Its settings are filled
            ' only after its ID is set.
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Unlike the script manager's typed property, the timeout here is passed as the string
            ' attribute "3600" through IAttributeAccessor.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control16(ctrl.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77353, 2080, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79433, 14, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As System.Web.UI.LiteralControl
            ' Opens a full-height div. The literals that follow nest the header inside it.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <div style=""height: 100%;"">" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79503, 67, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As System.Web.UI.LiteralControl
            ' Opens headerDiv, preceded by an HTML comment that is sent to the browser as-is.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                        <!-- Header -->" & vbCrLf & vbCrLf & "                            <div id=""headerDiv"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79603, 123, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As System.Web.UI.LiteralControl
            ' Opens a plain-text anchor to the site root. The logo image goes inside it, and the
            ' closing tag comes from a separate literal, so the three children of the logo cell
            ' must stay in this order.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        <a href=""/"" title=""Passwordstate Home Page"">" & vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79987, 132, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordstateLogo() As System.Web.UI.HtmlControls.HtmlImage
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlImage()
            Me.PasswordstateLogo = ctrl
            ctrl.ID = "PasswordstateLogo"
            ctrl.Src = "/images/logos/passwordstate_logo.png"
            ctrl.Alt = "Passwordstate Home Page"
            ' Floating the image left with right padding lets the build text that follows sit
            ' beside it.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; padding-right: 10px; padding-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80119, 199, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        </a>                                        " & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80318, 124, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllogoTD() As System.Web.UI.HtmlControls.HtmlTableCell
            ' Builds the logo cell at a fixed width of 212 pixels. It adds the anchor-opening
            ' literal, the image and the anchor-closing literal in sequence, which keeps the image
            ' inside the link.
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            Me.logoTD = ctrl
            ctrl.ID = "logoTD"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 212px; vertical-align: middle !important;")
            Dim literal1 As System.Web.UI.LiteralControl = Me.__BuildControl__control41()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(literal1)
            Dim logo As System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlPasswordstateLogo()
            parser.AddParsedSubObject(logo)
            Dim literal2 As System.Web.UI.LiteralControl = Me.__BuildControl__control42()
            parser.AddParsedSubObject(literal2)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79914, 533, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80565, 42, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80708, 46, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBuildLabel() As System.Web.UI.WebControls.Label
            ' The label starts with empty text, so until its Text is set, only the non-breaking
            ' space after it renders in BuildDiv.
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.BuildLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BuildLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80754, 62, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As System.Web.UI.LiteralControl
            ' The non-breaking space leaves a visible gap after the label text.
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80816, 48, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBuildDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds a left-floated div in white 13-pixel text that holds the build label between
            ' two literals.
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.BuildDiv = ctrl
            ctrl.ID = "BuildDiv"
            ' Visible is set to True explicitly, so the div and its label render unless page code
            ' sets it to False.
            ctrl.Visible = True
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White;")
            Dim literal1 As System.Web.UI.LiteralControl = Me.__BuildControl__control44()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(literal1)
            Dim label As System.Web.UI.WebControls.Label = Me.__BuildControlBuildLabel()
            parser.AddParsedSubObject(label)
            Dim literal2 As System.Web.UI.LiteralControl = Me.__BuildControl__control45()
            parser.AddParsedSubObject(literal2)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80607, 263, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80870, 44, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
            ' Holds the read-only passive-node text shown inside PassiveNodeMessage.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            (High Availability Passive Node - Read Only)&nbsp;" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81064, 138, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPassiveNodeMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds a div whose only child is the passive-node text. Its styling matches
            ' BuildDiv, with extra side margins.
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.PassiveNodeMessage = ctrl
            ctrl.ID = "PassiveNodeMessage"
            ' With Visible set to False, the div and its text are left out of the HTML entirely,
            ' not merely hidden by CSS, until page code sets Visible to True.
            ctrl.Visible = False
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; margin-left: 7px; margin-right: 10px;")
            Dim literal1 As System.Web.UI.LiteralControl = Me.__BuildControl__control47()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(literal1)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80914, 294, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                         ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81208, 85, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As System.Web.UI.LiteralControl
            ' Emits only an opening parenthesis, as its own literal. The text that follows it
            ' depends on how the parent orders its children.
            Dim ctrl As New System.Web.UI.LiteralControl("(")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81466, 1, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As System.Web.UI.LiteralControl
            ' Emits the fixed words "Maintenance Mode" as plain text; nothing in this builder
            ' decides whether they are shown.
            Dim ctrl As New System.Web.UI.LiteralControl("Maintenance Mode")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81620, 16, True})
            Return ctrl
        End Function

    End Class
End Namespace
