' Builds the default page's notification slide-in panel, followed by its hidden fields and an
' inline script block. __BuildControlNotificationPanel fills a RadAjaxPanel in a fixed order:
' header markup, a clear-all button, the RadListView of notifications, then closing markup. Each
' child's position in that sequence is its render position. The list view's item template,
' __BuildControl__control253, is instantiated once per bound data item, and its two DataBinding
' handlers turn the row's NotificationType and NotificationID into client-side click scripts.
' Every builder reports its control to the page-inspector wrappers, and __RenderRadCodeBlock4
' writes script text that mixes fixed markup with session values.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Runs when the template's LinkButton is data-bound. Me.Eval reads NotificationType from
        ''' the data item currently being bound and turns it into the button's client click script.
        ''' </summary>
        Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.RadListViewDataItem
            Dim target As LinkButton = CType(sender, LinkButton)
            ' The cast requires the button to sit inside a RadListViewDataItem. Binding it under
            ' any other container raises InvalidCastException before the script is set.
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
            ' The value is concatenated between double quotes, so a type of X yields return
            ' processNotificationAction("X"); return false. The first return hands back the
            ' function's result, which decides whether the LinkButton's postback goes ahead.
            target.OnClientClick = Convert.ToString("return processNotificationAction(""" + Me.Eval("NotificationType") + """); return false", CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Static markup that closes the action cell and opens a 20-pixel cell for the clear
        ''' button. It is added directly after the action link in the item template.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control258() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""Notifications"" style=""width: 20px;"">" & vbCrLf & "                                        ")
            literal.TemplateControl = Me
            ' Passes the control and fixed arguments to the page-inspector hook. The wrapper skips
            ' the call when the tracing method was not loaded.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121161, 170, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the per-row clear image button. Its click script is attached later, during data
        ''' binding, because the notification ID is only known per row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control259() As ImageButton
            Dim button As ImageButton = New ImageButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearNotificationButton"
            button.BorderWidth = New Unit(0.0, UnitType.Pixel)
            ' With validation off, clicking clear does not run the page's validators.
            button.CausesValidation = False
            button.ImageUrl = "/images/white-close-16.png"
            button.Width = New Unit(10.0, UnitType.Pixel)
            button.Height = New Unit(10.0, UnitType.Pixel)
            ' Sets a raw style attribute alongside BorderWidth so the rendered image shows no
            ' border in either case.
            CType(button, IAttributeAccessor).SetAttribute("Style", "border: none;")
            CType(button, IAttributeAccessor).SetAttribute("title", "Click to clear notification")
            ' Wires the handler that fills OnClientClick when this button's row is data-bound.
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control259
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 121331, 337, False})
            Return button
        End Function

        ''' <summary>
        ''' Formats the row's NotificationID into the dismiss script through Eval's format overload.
        ''' An ID of 42 gives dismissNotificationClicked(42); return false;. The trailing return
        ''' false cancels the ImageButton's own postback, so the script call is what handles the
        ''' click.
        ''' </summary>
        Public Sub __DataBinding__control259(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.RadListViewDataItem
            Dim target As ImageButton = CType(sender, ImageButton)
            ' As with the action link, a binding container that is not a RadListViewDataItem makes
            ' this cast throw.
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
            target.OnClientClick = Convert.ToString(Me.Eval("NotificationID", "dismissNotificationClicked({0}); return false;"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Closing markup for the row cell, table and wrapping div of one notification entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control260() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("                                        " & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                            </div>" & vbCrLf & "                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121668, 226, True})
            Return literal
        End Function

        ''' <summary>
        ''' Whitespace literal that ends each item template instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control261() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121966, 26, True})
            Return literal
        End Function

        ''' <summary>
        ''' Item template body. It receives the container created for each data item and appends the
        ''' parts of one notification row through IParserAccessor: opening markup, image, message,
        ''' action link, cell markup, clear button and closing markup. Children render in the order
        ''' they are added, so reordering these calls reorders the output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control253(ByVal __ctrl As Control)
            Dim openingLiteral As LiteralControl = Me.__BuildControl__control254()
            Dim notificationImage As Image
            Dim messageLiteral As DataBoundLiteralControl
            Dim actionButton As LinkButton
            Dim cellLiteral As LiteralControl
            Dim clearButton As ImageButton
            Dim closingLiteral As LiteralControl, trailingLiteral As LiteralControl
            ' AddParsedSubObject on the container is how each built control joins its child
            ' collection.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(openingLiteral)
            notificationImage = Me.__BuildControl__control255()
            parser.AddParsedSubObject(notificationImage)
            messageLiteral = Me.__BuildControl__control256()
            parser.AddParsedSubObject(messageLiteral)
            actionButton = Me.__BuildControl__control257()
            parser.AddParsedSubObject(actionButton)
            cellLiteral = Me.__BuildControl__control258()
            parser.AddParsedSubObject(cellLiteral)
            clearButton = Me.__BuildControl__control259()
            parser.AddParsedSubObject(clearButton)
            closingLiteral = Me.__BuildControl__control260()
            parser.AddParsedSubObject(closingLiteral)
            trailingLiteral = Me.__BuildControl__control261()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        ''' <summary>
        ''' Creates the RadListView that lists notifications and stores it in the page's
        ''' NotificationsListView field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotificationsListView() As Telerik.Web.UI.RadListView
            Dim listView As Telerik.Web.UI.RadListView = New Telerik.Web.UI.RadListView()
            ' The field is assigned before configuration, so page code that references
            ' NotificationsListView sees this same instance.
            NotificationsListView = listView
            listView.ApplyStyleSheetSkin(Me)
            ' CompiledBindableTemplateBuilder calls __BuildControl__control253 for each item the
            ' list view creates. That call is what makes the row layout repeat per notification.
            listView.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control253), Nothing)
            listView.ID = "NotificationsListView"
            listView.RenderMode = Telerik.Web.UI.RenderMode.Lightweight
            ' Paging is off, so every bound notification renders in one list.
            listView.AllowPaging = False
            ' Raw inline style that makes the list text white.
            CType(listView, IAttributeAccessor).SetAttribute("Style", "color: #ffffff;")
            Me.__PageInspector_SetTraceData(New Object() {listView, Nothing, 119900, 2151, False})
            Return listView
        End Function

        ''' <summary>
        ''' Closing markup for the panel's content, container and outer panel divs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control262() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & "        </div> <!-- cd-panel-content -->" & vbCrLf & vbTab & vbTab & "        </div> <!-- cd-panel-container -->" & vbCrLf & vbTab & "        </div> <!-- cd-panel -->" & vbCrLf & "             ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122051, 141, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the RadAjaxPanel that wraps the whole notification area at full width and height.
        ''' Postbacks from controls inside it, such as the clear-all button, update this panel
        ''' asynchronously instead of reloading the page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotificationPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            NotificationPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "NotificationPanel"
            Dim headerLiteral As LiteralControl
            Dim clearAllButton As LinkButton
            Dim listLiteral As LiteralControl
            Dim listView As Telerik.Web.UI.RadListView
            Dim footerLiteral As LiteralControl
            Dim parser As IParserAccessor
            panel.Width = New Unit(100.0, UnitType.Percentage)
            panel.Height = New Unit(100.0, UnitType.Percentage)
            headerLiteral = Me.__BuildControl__control251()
            ' The panel is used as the parser accessor, so the following adds place header,
            ' clear-all button, list view and footer into it in render order.
            parser = panel
            parser.AddParsedSubObject(headerLiteral)
            clearAllButton = Me.__BuildControlClearAllButton()
            parser.AddParsedSubObject(clearAllButton)
            listLiteral = Me.__BuildControl__control252()
            parser.AddParsedSubObject(listLiteral)
            listView = Me.__BuildControlNotificationsListView()
            parser.AddParsedSubObject(listView)
            footerLiteral = Me.__BuildControl__control262()
            parser.AddParsedSubObject(footerLiteral)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 118985, 3230, False})
            Return panel
        End Function

        ''' <summary>
        ''' Marks the start of the hidden fields block that follows the panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control263() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "             <!-- Beginning of Hidden Fields -->" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122215, 66, True})
            Return literal
        End Function

        ''' <summary>
        ''' Hidden flag field. It is hidden by CSS rather than by input type, so it still renders as
        ''' a text input whose Text posts back and can be read or set by both client script and
        ''' server code.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordGeneratorEnabled() As TextBox
            Dim textBox As TextBox = New TextBox()
            PasswordGeneratorEnabled = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PasswordGeneratorEnabled"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 122281, 95, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control264() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122376, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' Another CSS-hidden text input, following the same pattern as PasswordGeneratorEnabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHostsEnabled() As TextBox
            Dim textBox As TextBox = New TextBox()
            HostsEnabled = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "HostsEnabled"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 122390, 83, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control265() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122473, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' CSS-hidden text input holding the administration flag value between client and server.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAdministrationEnabled() As TextBox
            Dim textBox As TextBox = New TextBox()
            AdministrationEnabled = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "AdministrationEnabled"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 122487, 92, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control266() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122579, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' CSS-hidden text input that carries the browser extension URL value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordstateBrowserExtensionURL() As TextBox
            Dim textBox As TextBox = New TextBox()
            PasswordstateBrowserExtensionURL = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PasswordstateBrowserExtensionURL"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 122593, 103, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control267() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122696, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' CSS-hidden text input that carries a notification ID value across postbacks.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotificationID() As TextBox
            Dim textBox As TextBox = New TextBox()
            NotificationID = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "NotificationID"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 122710, 85, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control268() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122795, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' A true hidden input, unlike the CSS-hidden TextBoxes above. Its value is posted back as
        ''' hfldUniqueTabGuid.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhfldUniqueTabGuid() As HtmlInputHidden
            Dim hiddenField As HtmlInputHidden = New HtmlInputHidden()
            hfldUniqueTabGuid = hiddenField
            hiddenField.ID = "hfldUniqueTabGuid"
            CType(hiddenField, IAttributeAccessor).SetAttribute("type", "hidden")
            Me.__PageInspector_SetTraceData(New Object() {hiddenField, Nothing, 122809, 61, False})
            Return hiddenField
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control269() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122870, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' LinkButton kept in the page but hidden by CSS, so it has no visible click target.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlProcessClearNotificationsButton() As LinkButton
            Dim button As LinkButton = New LinkButton()
            ProcessClearNotificationsButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ProcessClearNotificationsButton"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 122884, 108, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control270() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            <!-- End Of Hidden Password Fields -->" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122992, 68, True})
            Return literal
        End Function

        ''' <summary>
        ''' Empty div with class popupmessage, stored in PopUpMessage so page code can reach it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim messageDiv As HtmlGenericControl = New HtmlGenericControl("div")
            PopUpMessage = messageDiv
            messageDiv.ID = "PopUpMessage"
            CType(messageDiv, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Me.__PageInspector_SetTraceData(New Object() {messageDiv, Nothing, 123060, 65, False})
            Return messageDiv
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control271() As LiteralControl
            ' Loads the slide-in panel script after the panel markup it works on.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "           " & vbCrLf & "        <script src=""App_JScript/SlideInPanel/main.js""></script> <!-- Resource jQuery -->" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123125, 116, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates RadCodeBlock4 and replaces its rendering with __RenderRadCodeBlock4, so its
        ''' output comes from that method rather than from child controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock4() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock4 = codeBlock
            codeBlock.ID = "RadCodeBlock4"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock4))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 123241, 3061, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes an inline script block piece by piece, with each write bracketed by Begin and End
        ''' render tracing. Session values are written raw between single quotes, so they land
        ''' inside JavaScript string literals.
        ''' </summary>
        Private Sub __RenderRadCodeBlock4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 123297, 133, True})
            __w.Write(vbCrLf & "         <script type=""text/javascript"">" & vbCrLf & "                   " & vbCrLf & "             var BaseColor = '';" & vbCrLf & "             var UserBaseColor = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 123430, 29, False})
            ' Write(Object) writes nothing for a missing session value, so UserBaseColor then
            ' becomes '' and the script's empty-string check below applies.
            __w.Write(Session("UserBaseColor"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 123459, 75, True})
            __w.Write("';" & vbCrLf & "             if (UserBaseColor == '') {" & vbCrLf & "                 BaseColor = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 123534, 25, False})
            ' BaseColor is only used by the script when UserBaseColor came out empty.
            __w.Write(Session("BaseColor"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 123559, 750, True})
            ' Writes a block of the page's stored UTF-8 resource text that continues the script.
            Me.WriteUTF8ResourceString(__w, 70466, 750, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 124309, 66, False})
            ' The preferences variable and its following resource block are skipped only for the
            ' EmergencyAccess user ID. A Nothing session value compares equal to an empty string
            ' here, so a missing UserID still takes this branch.
            If Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 124375, 43, True})
                __w.Write(vbCrLf & "                var PreferencesHidden = '")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 124418, 33, False})
                __w.Write(Session("PreferencesHidden"))
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 124451, 828, True})
                Me.WriteUTF8ResourceString(__w, 71216, 828, True)
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                ' This Begin is closed by the End after the If. When the branch is skipped, that
                ' same End closes the Begin opened before the If, so Begin and End calls stay
                ' paired either way.
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 125279, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 125291, 988, True})
            ' Final resource block that finishes the script for every user.
            Me.WriteUTF8ResourceString(__w, 72044, 988, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        ''' <summary>
        ''' Trailing whitespace literal after the code block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control272() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126302, 10, True})
            Return literal
        End Function

    End Class

End Namespace
