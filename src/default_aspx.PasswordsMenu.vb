Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Builds the "Request Access to Passwords" entry of the Passwords pop-out template. It is
        ''' a block-level link whose click runs only client script, and its visible text comes from
        ''' __BuildControl__control135 as its single child.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control134() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            ' The stylesheet skin is applied before the explicit assignments below, so those
            ' assignments win over any skin value for the same property.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "RequestAccessPasswordsButton2"
            button.CssClass = "vPopOutMenuItem"
            ' With validation off, clicking the link never triggers page validators, even though
            ' the click is also cancelled in the browser.
            button.CausesValidation = False
            ' The trailing "return false;" cancels the link's default postback, so the click only
            ' calls navMenuItemClicked with the entry's label and 'V_RadMenu'. Renaming the label
            ' changes what the client script receives, and no server click event is raised.
            button.OnClientClick = "navMenuItemClicked('Request Access to Passwords', 'V_RadMenu'); return false;"
            ' Written through IAttributeAccessor, so the raw style attribute goes out as given.
            ' display: block puts each entry on its own line inside the pop-out.
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control135()
            ' Adding the literal through IParserAccessor makes it the link's content, which
            ' LinkButton renders as its text.
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            ' Every builder here fills the same five-slot array and hands it to
            ' __PageInspector_SetTraceData: the built object, Nothing, two integers, and a flag.
            ' The flag is True for plain literal text and False for controls that carry children
            ' or settings.
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 97451
            traceData(3) = 419
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        ''' <summary>
        ''' Whitespace that sits between the Request Access and Toggle links in the Passwords
        ''' template. It keeps line breaks and indentation in the rendered HTML.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control136() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
            ' Literals placed directly in a template get the page as TemplateControl. The text
            ' literals nested in links, such as the one from __BuildControl__control138, do not.
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 97870
            traceData(3) = 124
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Visible text of the Toggle link. It repeats the label passed to navMenuItemClicked in
        ''' __BuildControl__control137, but the two are separate strings, so editing one leaves the
        ''' other unchanged.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control138() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                Toggle All Password List Visibility" & vbCrLf & "                                                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 98233
            traceData(3) = 163
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the "Toggle All Password List Visibility" link with the same client-only click
        ''' pattern as __BuildControl__control134, wrapping the text from
        ''' __BuildControl__control138.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control137() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ToggleButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            ' Only the first argument differs between these links; every entry in this file passes
            ' 'V_RadMenu' as the second.
            button.OnClientClick = "navMenuItemClicked('Toggle All Password List Visibility', 'V_RadMenu'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control138()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 97994
            traceData(3) = 419
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        ''' <summary>
        ''' Closing whitespace of the Passwords template, appended after its last link.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control139() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 98413
            traceData(3) = 58
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Instantiates the Passwords pop-out template into the container it is given. Eleven
        ''' literals alternate with ten links, starting and ending with a literal, and the child
        ''' order here is the order in which the entries render.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control108(__ctrl As Control)
            Dim literal1 As LiteralControl = __BuildControl__control109()
            ' One parser accessor is reused for every child. Each AddParsedSubObject call appends
            ' to the container's controls, so swapping these pairs reorders the menu entries.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal1)
            Dim button1 As LinkButton = __BuildControl__control110()
            parser.AddParsedSubObject(button1)
            Dim literal2 As LiteralControl = __BuildControl__control112()
            parser.AddParsedSubObject(literal2)
            Dim button2 As LinkButton = __BuildControl__control113()
            parser.AddParsedSubObject(button2)
            Dim literal3 As LiteralControl = __BuildControl__control115()
            parser.AddParsedSubObject(literal3)
            Dim button3 As LinkButton = __BuildControl__control116()
            parser.AddParsedSubObject(button3)
            Dim literal4 As LiteralControl = __BuildControl__control118()
            parser.AddParsedSubObject(literal4)
            Dim button4 As LinkButton = __BuildControl__control119()
            parser.AddParsedSubObject(button4)
            Dim literal5 As LiteralControl = __BuildControl__control121()
            parser.AddParsedSubObject(literal5)
            Dim button5 As LinkButton = __BuildControl__control122()
            parser.AddParsedSubObject(button5)
            Dim literal6 As LiteralControl = __BuildControl__control124()
            parser.AddParsedSubObject(literal6)
            Dim button6 As LinkButton = __BuildControl__control125()
            parser.AddParsedSubObject(button6)
            Dim literal7 As LiteralControl = __BuildControl__control127()
            parser.AddParsedSubObject(literal7)
            Dim button7 As LinkButton = __BuildControl__control128()
            parser.AddParsedSubObject(button7)
            Dim literal8 As LiteralControl = __BuildControl__control130()
            parser.AddParsedSubObject(literal8)
            Dim button8 As LinkButton = __BuildControl__control131()
            parser.AddParsedSubObject(button8)
            Dim literal9 As LiteralControl = __BuildControl__control133()
            parser.AddParsedSubObject(literal9)
            ' The Request Access and Toggle links are the last two entries of this template, each
            ' preceded by its whitespace literal.
            Dim button9 As LinkButton = __BuildControl__control134()
            parser.AddParsedSubObject(button9)
            Dim literal10 As LiteralControl = __BuildControl__control136()
            parser.AddParsedSubObject(literal10)
            Dim button10 As LinkButton = __BuildControl__control137()
            parser.AddParsedSubObject(button10)
            Dim literal11 As LiteralControl = __BuildControl__control139()
            parser.AddParsedSubObject(literal11)
        End Sub

        ''' <summary>
        ''' Creates the single child item of the Passwords menu. It has no text of its own and shows
        ''' its content entirely through the template.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control107() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            ' The template is not built here. CompiledTemplateBuilder wraps
            ' __BuildControl__control108 and calls it with the item's container whenever RadMenu
            ' instantiates the template, so the links are created at that point, not when this
            ' item is made.
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control108))
            ' 260 px is the width of the pop-out entry that holds the whole template.
            item.Width = New Unit(260.0, UnitType.Pixel)
            ' "PasswordsTemplate" distinguishes this item's value from the top-level "Passwords"
            ' item that owns it.
            item.Value = "PasswordsTemplate"
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 92585
            traceData(3) = 5977
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Adds the template item to the collection it receives. __BuildControl__control104 passes
        ''' its own Items here, so the template becomes the content of the Passwords item's
        ''' drop-down group.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control106(__ctrl As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control107()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the top-level "Passwords" item, a 36 by 42 px image entry whose child group holds
        ''' the template item built through __BuildControl__control106.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control104() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Passwords"
            ' These offsets move the drop-down group 11 px up and 1 px right from its default
            ' position beside the item.
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New Unit(36.0, UnitType.Pixel)
            item.Height = New Unit(42.0, UnitType.Pixel)
            ' The root-relative path is resolved against the site root, not the page's folder.
            item.ImageUrl = "/images/nav-osc-white.png"
            ' Inline style and onclick are written as raw attributes. The onclick reports
            ' 'Passwords Home' and returns false, cancelling the browser's default action for that
            ' click.
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -4px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Passwords Home', 'V_RadMenu'); return false;")
            ' The group settings are passed on only after the offsets above are set, so any value
            ' __BuildControl__control105 assigns to the same properties replaces them.
            __BuildControl__control105(item.GroupSettings)
            __BuildControl__control106(item.Items)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 92066
            traceData(3) = 6622
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Adds the Passwords item to the collection it receives, which is RadMenu2's Items; it is
        ''' the only root item this menu gets.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control103(__ctrl As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control104()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the RadMenu that hosts the Passwords item and stores it in the page's RadMenu2
        ''' field, so page code reaches this same instance through that field.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadMenu2() As RadMenu
            Dim menu As New RadMenu()
            ' The field is assigned before any setting is applied, so it already refers to the
            ' menu while the menu's items are being built.
            RadMenu2 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu2"
            ' With embedded skins disabled, the library does not register its built-in stylesheet
            ' for "MetroTouch". The skin name then only affects CSS class names, so the matching
            ' styles must come from the site's own CSS.
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            ' With no animation and a 150 ms delay each way, the pop-out appears and disappears
            ' after a short pause instead of sliding.
            menu.ExpandAnimation.Type = AnimationType.None
            menu.CollapseAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseDelay = 150
            ' Vertical flow stacks root items in a column. With ClickToOpen False, the group opens
            ' on hover rather than on click.
            menu.Flow = ItemFlow.Vertical
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            ' Absolute positioning with z-index 10 lets the menu and its drop-down overlay page
            ' content instead of pushing it down.
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            __BuildControl__control103(menu.Items)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = menu
            traceData(1) = Nothing
            traceData(2) = 91677
            traceData(3) = 7117
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return menu
        End Function

        ''' <summary>
        ''' Trailing whitespace after the menu inside the PopOutMenu_Passwords div.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control140() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 98794
            traceData(3) = 34
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the div that wraps the Passwords menu and stores it in the PopOutMenu_Passwords
        ''' field. Its children are a leading literal from __BuildControl__control102, then
        ''' RadMenu2, then trailing whitespace from __BuildControl__control140, in that order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPopOutMenu_Passwords() As HtmlGenericControl
            Dim panel As New HtmlGenericControl("div")
            ' The field is assigned before configuration, so the field and the returned div are
            ' the same object.
            PopOutMenu_Passwords = panel
            panel.ID = "PopOutMenu_Passwords"
            CType(panel, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            ' The 42 px height equals the Passwords item's 42 px height. The 10 px top padding and
            ' 1 px bottom border are added around that height unless CSS changes the box sizing.
            CType(panel, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim literal1 As LiteralControl = __BuildControl__control102()
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(literal1)
            Dim menu As RadMenu = __BuildControlRadMenu2()
            parser.AddParsedSubObject(menu)
            Dim literal2 As LiteralControl = __BuildControl__control140()
            parser.AddParsedSubObject(literal2)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = panel
            traceData(1) = Nothing
            traceData(2) = 91481
            traceData(3) = 7353
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return panel
        End Function

        ''' <summary>
        ''' Whitespace text with two line breaks, built independently of the Passwords menu.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control141() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                           " & vbCrLf & "                                ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 98834
            traceData(3) = 63
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' A single line break followed by indentation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control142() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 99051
            traceData(3) = 38
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Makes a group's drop-down open to the right of its parent item; it applies to whichever
        ''' group settings object the caller passes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control145(__ctrl As RadMenuItemGroupSettings)
            __ctrl.ExpandDirection = ExpandDirection.Right
        End Sub

        ''' <summary>
        ''' First child of the Tools template, built as raw HTML rather than controls: a 42 px
        ''' "Tools" heading and a knob image pulled left and up by negative margins. Because it is a
        ''' literal, this markup is written out unchanged and cannot be reached as a server control.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control149() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                Tools" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                             ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 100124
            traceData(3) = 533
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Visible text for the Account Discovery link; it matches the label in
        ''' __BuildControl__control150 only because both strings say the same thing.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control151() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                 Account Discovery" & vbCrLf & "                                                             ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 100881
            traceData(3) = 147
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Account Discovery link, the first entry under the Tools heading, using the
        ''' same client-only click pattern as the Passwords links.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control150() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "DiscoveryButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Account Discovery', 'V_RadMenu'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control151()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 100657
            traceData(3) = 388
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        ''' <summary>
        ''' Whitespace between Tools links; __BuildControl__control155, 158 and 161 build the same
        ''' text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control152() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 101045
            traceData(3) = 62
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control154() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                 Have I Been Pwned Password Check" & vbCrLf & "                                                             ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 101351
            traceData(3) = 162
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Have I Been Pwned link. Its click only reports the label to
        ''' navMenuItemClicked, so this control raises no server event of its own.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control153() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "HaveIBeenPwnedButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Have I Been Pwned Password Check', 'V_RadMenu'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control154()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 101107
            traceData(3) = 423
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control155() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 101530
            traceData(3) = 62
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control157() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                Password Generator" & vbCrLf & "                                                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 101824
            traceData(3) = 146
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Password Generator link, the third Tools entry.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control156() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PasswordGeneratorButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            ' This script has no space before "return false;", which changes nothing in how
            ' JavaScript runs it.
            button.OnClientClick = "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control157()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 101592
            traceData(3) = 395
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control158() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 101987
            traceData(3) = 62
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control160() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    Password Resets in Progress" & vbCrLf & "                                                             ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 102294
            traceData(3) = 160
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Password Resets in Progress link. Its visible text differs from the label
        ''' only in surrounding whitespace.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control159() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "QueuedPasswordResetsButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Password Resets in Progress', 'V_RadMenu'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control160()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 102049
            traceData(3) = 422
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control161() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 102471
            traceData(3) = 62
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control163() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                Self Destruct Message" & vbCrLf & "                                                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 102764
            traceData(3) = 149
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Self Destruct Message link, the last of the Tools entries.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control162() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SelfDestructButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Self Destruct Message', 'V_RadMenu'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim literal As LiteralControl = __BuildControl__control163()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 102533
            traceData(3) = 397
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        ''' <summary>
        ''' Closing whitespace of the Tools template.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control164() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 102930
            traceData(3) = 58
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Instantiates the Tools template into the container it is given: the HTML heading
        ''' literal, then five links, each followed by a literal, for six literals and five links in
        ''' all.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control148(__ctrl As Control)
            Dim literal1 As LiteralControl = __BuildControl__control149()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal1)
            Dim button1 As LinkButton = __BuildControl__control150()
            parser.AddParsedSubObject(button1)
            Dim literal2 As LiteralControl = __BuildControl__control152()
            parser.AddParsedSubObject(literal2)
            Dim button2 As LinkButton = __BuildControl__control153()
            parser.AddParsedSubObject(button2)
            Dim literal3 As LiteralControl = __BuildControl__control155()
            parser.AddParsedSubObject(literal3)
            Dim button3 As LinkButton = __BuildControl__control156()
            parser.AddParsedSubObject(button3)
            Dim literal4 As LiteralControl = __BuildControl__control158()
            parser.AddParsedSubObject(literal4)
            Dim button4 As LinkButton = __BuildControl__control159()
            parser.AddParsedSubObject(button4)
            Dim literal5 As LiteralControl = __BuildControl__control161()
            parser.AddParsedSubObject(literal5)
            Dim button5 As LinkButton = __BuildControl__control162()
            parser.AddParsedSubObject(button5)
            Dim literal6 As LiteralControl = __BuildControl__control164()
            parser.AddParsedSubObject(literal6)
        End Sub

        ''' <summary>
        ''' Creates the Tools template item, 260 px wide like the Passwords template item, with the
        ''' value "ToolsTemplate".
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control147() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            ' As with the Passwords template, __BuildControl__control148 runs only when the item's
            ' template is instantiated, not when this item is created.
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control148))
            item.Width = New Unit(260.0, UnitType.Pixel)
            item.Value = "ToolsTemplate"
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 99997
            traceData(3) = 3082
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Adds the Tools template item to the collection it receives; the caller decides which
        ''' menu item owns that collection.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control146(__ctrl As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control147()
            __ctrl.Add(item)
        End Sub
    End Class
End Namespace
