' Builds part of a page's control tree: the outer wrapper div, the grey header bar inside it with
' an impersonation notice, and the entries of a "Passwords" pop-out menu. Each builder function
' creates one control, sets its ID, styling and, for named controls, the page field that refers to
' it, then returns it. Container builders call their child builders in a fixed sequence and append
' each result through IParserAccessor.AddParsedSubObject, so call order is render order. Literal
' controls carry raw HTML and whitespace between server controls. Every built control is handed to
' __PageInspector_SetTraceData just before it is returned.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.HttpContext
Imports System.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

#Region "Top Header and Menu Controls"
    ''' <summary>
    ''' Returns the fixed lead-in text of the impersonation notice. It is the third child of the
    ''' ImpersonatingUserDIV span and sits directly before the label that holds the user name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The text goes to the browser as raw HTML, so the &nbsp; entity renders as a non-breaking
        ' space. It separates the notice from whatever sits before it in the span.
        ctrl = New System.Web.UI.LiteralControl("&nbsp;Currently Impersonating - ")
        ' Every builder in this region ends the same way: it passes the new control and a set of
        ' fixed values to __PageInspector_SetTraceData. The last value is True for each literal
        ' control and False for each label, span, div and link button.
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90705, 32, True})
        __BuildControl__control95 = ctrl
    End Function

    ''' <summary>
    ''' Builds the label for the impersonated user's name. No Text is set here, so the label starts
    ''' empty and any name it shows has to be assigned through the ImpersUserName field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImpersUserName() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label
        ' The field is set to this exact instance, which is the one added to the span. Page code
        ' that writes ImpersUserName.Text therefore changes the rendered control; if a different
        ' label were stored here, those writes would not reach the page.
        Me.ImpersUserName = ctrl
        ' Applies the page's stylesheet theme skin before the ID and style are set. Values
        ' assigned on the following lines therefore override whatever the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ImpersUserName"
        ' An empty inline style attribute is written to the element.
        ctrl.Attributes("style") = ""
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90737, 67, False})
        __BuildControlImpersUserName = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Contains only a line break and indentation. It keeps the rendered markup laid out like
        ' the page source and adds no visible content.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90804, 50, True})
        __BuildControl__control96 = ctrl
    End Function

    ''' <summary>
    ''' Builds the span that shows who is being impersonated. Its five children render in order: the
    ''' two built by __BuildControl__control93 and __BuildControl__control94, then "Currently
    ''' Impersonating - ", the name label, and trailing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImpersonatingUserDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        ' Exposes the span to page code so it can be shown or hidden. Nothing in this region makes
        ' it visible.
        Me.ImpersonatingUserDIV = ctrl
        ctrl.ID = "ImpersonatingUserDIV"
        ' Hidden by default. An invisible control renders neither itself nor any of its children,
        ' so the whole notice, label included, stays out of the HTML until
        ' ImpersonatingUserDIV.Visible is set to True.
        ctrl.Visible = False
        ctrl.Attributes("style") = "vertical-align: middle !important;"
        ' Begin Control Tree
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control93()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control94()
        __parser.AddParsedSubObject(__ctrl)
        ' The lead-in text must be added before the label, or the rendered notice would show the
        ' name before "Currently Impersonating - ".
        __ctrl = __BuildControl__control95()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControlImpersUserName()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control96()
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90460, 401, False})
        __BuildControlImpersonatingUserDIV = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Emits closing tags for a div, a table cell, a row and a table. The matching opening tags
        ' appear earlier in the markup, so this literal has to stay the last child of
        ' GreyHeaderBar, after the impersonation span, for the HTML to nest correctly.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                            </div>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90861, 214, True})
        __BuildControl__control97 = ctrl
    End Function

    ''' <summary>
    ''' Builds the grey bar under the top header. In order it holds a leading literal, the
    ''' navigation title, a literal, the clear-clipboard button, another literal, the impersonation
    ''' span and the closing-tag literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGreyHeaderBar() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Stored on the page field so page code can reach the bar after the tree is built.
        Me.GreyHeaderBar = ctrl
        ctrl.ID = "GreyHeaderBar"
        ' The bar takes its colour from the greyFill class. The inline rules set its size and
        ' borders.
        ctrl.Attributes("class") = "greyFill"
        ' An inline !important declaration outranks any stylesheet rule for the same property,
        ' including rules that are themselves !important. That keeps the 38px height and the
        ' bottom border fixed. The 37px left margin and the dark left border offset the bar from
        ' the left edge.
        ctrl.Attributes("style") = "height: 38px !important; margin-left: 37px; border-left: 1px solid #35373d; " & _
" border-bottom: 1px solid #7e828f !important;"
        ' Begin Control Tree
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control84()
        __parser.AddParsedSubObject(__ctrl)
        ' The title is added right after the first literal so it renders at the start of the bar.
        __ctrl = __BuildControlNavTitle()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control91()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControlClearClipboardButton()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control92()
        __parser.AddParsedSubObject(__ctrl)
        ' The impersonation span is added after the clear-clipboard button and before the
        ' closing-tag literal. It therefore renders inside the markup that literal closes.
        __ctrl = __BuildControlImpersonatingUserDIV()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control97()
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88296, 2785, False})
        __BuildControlGreyHeaderBar = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the grey bar inside the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                        ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91081, 26, True})
        __BuildControl__control98 = ctrl
    End Function

    ''' <summary>
    ''' Builds the outer wrapper div for the header area. Its children, in order, are a leading
    ''' literal, the header table, a literal, the expand/collapse div, a literal, the grey header
    ''' bar and trailing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlwrapper() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field refers to the same instance that is returned and placed in the tree.
        Me.wrapper = ctrl
        ctrl.ID = "wrapper"
        ' Begin Control Tree
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control37()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControlheaderTable()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control75()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControlExpandCollapseDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control83()
        __parser.AddParsedSubObject(__ctrl)
        ' Adding the grey bar after the expand/collapse div and its following literal places the
        ' bar below them in the rendered page.
        __ctrl = __BuildControlGreyHeaderBar()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = __BuildControl__control98()
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79570, 11543, False})
        __BuildControlwrapper = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The HTML comment is sent to the browser unchanged. It shows up in the page source but
        ' not on screen.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                " & vbCrLf & "                        <!-- Content -->" & vbCrLf & "                        ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91113, 118, True})
        __BuildControl__control99 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91264, 30, True})
        __BuildControl__control100 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "" & vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91445, 36, True})
        __BuildControl__control101 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91639, 38, True})
        __BuildControl__control102 = ctrl
    End Function

    ''' <summary>
    ''' Configures a menu group's settings object that the caller already owns instead of creating
    ''' and returning a new control. Its only effect is to make that group's items expand to the
    ''' right.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control105(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Template text for the top "Passwords" menu entry. The header div sets height and
        ' line-height to the same 42px, which centres its single line of text vertically. The
        ' image floats left, and its negative margins pull it 8px left and 25px up so it overlaps
        ' the header. The image source starts with "/", so it is resolved from the site root and
        ' not from the page's folder.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                " & _
"Passwords" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: l" & _
"eft !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                            ")
        ' Every literal placed directly in the menu template sets TemplateControl to the page, as
        ' the link buttons do. The text literals nested inside a link button leave it unset.
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92716, 535, True})
        __BuildControl__control109 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Link text for "Passwords Home". The surrounding line breaks and spaces are emitted too,
        ' but HTML collapses them to single spaces.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Passwords Home" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93474, 142, True})
        __BuildControl__control111 = ctrl
    End Function


    ''' <summary>
    ''' Builds the "Passwords Home" menu link. Clicking it runs the script in OnClientClick only,
    ''' and the trailing "return false" cancels the postback that a link button would otherwise
    ''' perform.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ' Applies the skin before CssClass and the style attribute are set, so the vPopOutMenuItem
        ' class and the block display win over any values the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordHomeButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ' CausesValidation is turned off so that clicking this item never triggers page
        ' validators.
        ctrl.CausesValidation = False
        ' The first argument to navMenuItemClicked is the same text the link displays, here
        ' 'Passwords Home', and the second names the menu, 'V_RadMenu'. The sibling buttons follow
        ' this same pattern, so a label change should be made in both the literal and this call.
        ctrl.OnClientClick = "navMenuItemClicked('Passwords Home', 'V_RadMenu');return false;"
        ' Block display makes each link fill its own row in the pop-out. Without it, consecutive
        ' links would run together on one line.
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        ' The text child is built before the parser variable is declared. The order of those two
        ' steps doesn't matter, because the child is only attached on the AddParsedSubObject line.
        __ctrl = __BuildControl__control111()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93251, 382, False})
        __BuildControl__control110 = ctrl
    End Function


    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Whitespace between the "Passwords Home" link and the next menu link, including an empty
        ' line.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "" & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93633, 64, True})
        __BuildControl__control112 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Add Folder" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93914, 138, True})
        __BuildControl__control114 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Add Folder" menu link. Apart from its ID, its text and the label it passes
        ' to navMenuItemClicked, it is configured exactly like the "Passwords Home" link.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddFolderButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ' Passes 'Add Folder'. Unlike the first link, this script has a space after the semicolon,
        ' which makes no difference to how it runs.
        ctrl.OnClientClick = "navMenuItemClicked('Add Folder', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control114()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93697, 372, False})
        __BuildControl__control113 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94069, 124, True})
        __BuildControl__control115 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Add Private Password List" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94438, 153, True})
        __BuildControl__control117 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Add Private Password List" link. Its client call passes 'Add Private
        ' Password List', which is how the script side tells it apart from the shared-list entry
        ' built next.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewPrivatePasswordListButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Add Private Password List', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control117()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94193, 415, False})
        __BuildControl__control116 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The string is joined across two source lines with & and produces one whitespace-only
        ' literal: a line break, a long run of spaces, another line break and indentation.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & _
"                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94608, 184, True})
        __BuildControl__control118 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Add Shared Password List" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95029, 152, True})
        __BuildControl__control120 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Add Shared Password List" link. Its client call passes 'Add Shared Password
        ' List'.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewPasswordListButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Add Shared Password List', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control120()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94792, 406, False})
        __BuildControl__control119 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95198, 124, True})
        __BuildControl__control121 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' "Permiss" and "ions" are joined with &, so the link renders "Administer Bulk
        ' Permissions". A text search for the full word will not find it in this source.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Administer Bulk Permiss" & _
"ions" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95562, 155, True})
        __BuildControl__control123 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Administer Bulk Permissions" link, which passes that same label to
        ' navMenuItemClicked.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BulkPermissionsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control123()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95322, 412, False})
        __BuildControl__control122 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95734, 124, True})
        __BuildControl__control124 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The label is split across two strings, "Calen" and "dar", which join to "Expiring
        ' Passwords Calendar" when rendered.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Expiring Passwords Calen" & _
"dar" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96099, 155, True})
        __BuildControl__control126 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Expiring Passwords Calendar" link. Like its siblings it cancels its own
        ' postback and runs only the client-side handler.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiringCalendarButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control126()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95858, 413, False})
        __BuildControl__control125 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96271, 124, True})
        __BuildControl__control127 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Link text for the "Password List Templates" entry.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Password List Templates" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96625, 151, True})
        __BuildControl__control129 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Password List Templates" link, which passes 'Password List Templates' to
        ' navMenuItemClicked.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TemplatesButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Password List Templates', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control129()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96395, 398, False})
        __BuildControl__control128 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96793, 124, True})
        __BuildControl__control130 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Link text for the "Pending Access Requests" entry.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Pending Access Requests" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97159, 151, True})
        __BuildControl__control132 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As System.Web.UI.WebControls.LinkButton
        ' Builds the "Pending Access Requests" link. Its client call passes 'Pending Access
        ' Requests' as the label and 'V_RadMenu' as the menu.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PendingAccessRequestsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "navMenuItemClicked('Pending Access Requests', 'V_RadMenu'); return false;"
        ctrl.Attributes("style") = "display: block !important;"
        ' Begin Control Tree
        Dim __ctrl As System.Web.UI.Control
        __ctrl = __BuildControl__control132()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' End Control Tree
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96917, 410, False})
        __BuildControl__control131 = ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Whitespace literal that separates menu links. Like the other separators here, it sets
        ' TemplateControl because it sits directly in the template.
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        ctrl.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97327, 124, True})
        __BuildControl__control133 = ctrl
    End Function

    ''' <summary>
    ''' Text for the "Request Access to Passwords" entry. "Passwo" and "rds" are joined with &amp;,
    ''' so the rendered label reads as one word.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("" & vbCrLf & "                                                                Request Access to Passwo" & _
"rds" & vbCrLf & "                                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97698, 155, True})
        __BuildControl__control135 = ctrl
    End Function


#End Region


End Class
End Namespace
