Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web
Imports System.Environment
Imports System.Drawing

''' <summary>
''' Builds the main shell page on its first load: it gates the request through the setup stage, the
''' auth-token cookie match, authentication and brute-force lockout, remote-site licensing and
''' forced HTTPS, then sizes the header from the logo image, fills the user and build labels, and
''' picks either the feature-driven menu setup or the fixed remote-site menu setup. Most inputs come
''' from Session values written elsewhere, and the page writes some back (LogoHeight, ContentHeight,
''' HostsTabPermissions, SelectedNavTab, WebCharts, DisableMenusWithNoAccess, PreferencesHidden) for
''' later requests. Order inside Page_Load matters: DisplayLogo must run before the notification
''' badge is placed, and the tab-strip rules run in sequence so the remote-site, EmergencyAccess and
''' impersonation rules override the earlier ones. On postbacks Page_Load does nothing, and only the
''' notification list binding and the clear-notifications button act.
''' </summary>
Public Class _default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Receives the styling markup from the common CSS helper, prefixed with a newline, on every
    ''' first load of the page.
    ''' </summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    ''' <summary>
    ''' One of three places that can hold the usage tracking code; TrackingCodePosition "1" selects
    ''' this block, "2" and "3" select TrackCodeUsage2 and TrackCodeUsage3.
    ''' </summary>
    Protected WithEvents TrackCodeUsage1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents TrackCodeUsage2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents PopupWindow As Global.Telerik.Web.UI.RadWindowManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents logoTD As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents BuildLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents BuildDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Hidden unless the session marks this server as the passive node, in which case Page_Load
    ''' sets Visible to True.
    ''' </summary>
    Protected WithEvents PassiveNodeMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents A5 As Global.System.Web.UI.HtmlControls.HtmlAnchor
    ''' <summary>
    ''' Shown by adding display:block to its style when the maintenance-mode banner conditions in
    ''' Page_Load are met.
    ''' </summary>
    Protected WithEvents MaintenanceModeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents HeaderColumn As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents Searchbox As Global.Telerik.Web.UI.RadSearchBox
    Protected WithEvents SpellButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents EraseButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GlobalSearchDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GlobalSearchTD As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents PasswordGeneratorDIV As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordGeneratorTD As Global.System.Web.UI.HtmlControls.HtmlTableCell
    ''' <summary>
    ''' Badge over the notifications button; its vertical offset is derived from the logo height and
    ''' its text is the notification row count.
    ''' </summary>
    Protected WithEvents NotificationCount As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotificationsButtonDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotificationsTD As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents UserName As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserNameButtonDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameTD As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents LogoutButtonDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GlobalToolbarID As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents headerTable As Global.System.Web.UI.HtmlControls.HtmlTable
    Protected WithEvents ShowHideMenuImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ShowHideMenuLink As Global.System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents PinnedImage As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents PinMenuLink As Global.System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents ExpandCollapseDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Tabs are addressed by index: 1 is governed by the "Hosts Tab Permissions" feature and 2 by
    ''' administrator status, and SelectedIndex follows Session("SelectedNavTab").
    ''' </summary>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents NavTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ClearClipboardButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ImpersUserName As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ImpersonatingUserDIV As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GreyHeaderBar As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents wrapper As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu2 As Global.Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Passwords As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu3 As Global.Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Tools As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu5 As Global.Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Reports As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu6 As Global.Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Preferences As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu8 As Global.Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Help As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents VerticalMenu As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Gets its background colour from Session("BackgroundColor"), falling back to white when that
    ''' value is empty.
    ''' </summary>
    Protected WithEvents shell_frame As Global.System.Web.UI.HtmlControls.HtmlIframe
    Protected WithEvents iframeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Its top offset is set by DisplayLogo to the logo height plus 58 pixels, so it starts below
    ''' the header and navigation bar.
    ''' </summary>
    Protected WithEvents content As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents ClearAllButton As Global.System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' Filled in NotificationsListView_NeedDataSource and rebound after a notification is cleared.
    ''' </summary>
    Protected WithEvents NotificationsListView As Global.Telerik.Web.UI.RadListView
    Protected WithEvents NotificationPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PasswordGeneratorEnabled As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HostsEnabled As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Set to "False" for non-administrators and while impersonating; Page_Load also hides tab 2 in
    ''' the impersonation case.
    ''' </summary>
    Protected WithEvents AdministrationEnabled As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Receives the browser extension address built in ProcessUsersAPIKey, only when the user may
    ''' use the extension.
    ''' </summary>
    Protected WithEvents PasswordstateBrowserExtensionURL As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Read by the clear-notifications handler: "0" clears every notification for the user, any
    ''' other non-empty value is passed on as a single notification ID.
    ''' </summary>
    Protected WithEvents NotificationID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents hfldUniqueTabGuid As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents ProcessClearNotificationsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadCodeBlock4 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents TrackCodeUsage3 As Global.Telerik.Web.UI.RadCodeBlock

    ''' <summary>
    ''' Runs the first-load steps in a fixed order: access gates first (each redirect with True ends
    ''' the response), then layout, labels and menus, then the tab strip. Later steps depend on
    ''' session values written by earlier ones, for example Session("LogoHeight") from DisplayLogo.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' All work is limited to the initial request; postbacks go straight to the event handlers.
        If Not Page.IsPostBack Then

            ' The app setting must equal "Setup Complete" exactly; a missing key compares as an
            ' empty string in VB, so it also sends the request to the setup area, and the True
            ' argument ends the response here.
            If ConfigurationManager.AppSettings("SetupStage") <> "Setup Complete" Then
                Response.Redirect("/setup/", True)
            Else

                ' The session status query for the current path and the maintenance mode check
                ' both run before the banner test below, which reads the application-wide
                ' MaintenanceModeUserID value.
                Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
                Passwordstate.SystemSetting.CheckMaintenanceModeStatus(True)

                ' The maintenance banner shows only when a maintenance user ID is recorded
                ' application-wide, the current user is not the EmergencyAccess account and this
                ' server is not the passive node; both comparisons in the first test are always
                ' evaluated because And does not short-circuit.
                If (HttpContext.Current.Application("MaintenanceModeUserID") <> "" And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess") Then
                    If (HttpContext.Current.Session("PassiveNode") = False) Then
                        MaintenanceModeDiv.Style.Add("display", "block")
                    End If
                End If

                ' Inserts the styling markup into the page head through the literal control.
                litHead.Text = NewLine & Passwordstate.Common.ReturnCSSStyling()

                ' The token check runs only when the session token and the AuthToken cookie are
                ' both present; if either is missing the comparison is skipped.
                If (Not Session("AuthToken") Is Nothing AndAlso Not Request.Cookies("AuthToken") Is Nothing) Then
                    ' An exact, case-sensitive mismatch between session token and cookie value
                    ' sends the user to the logged-out page with AuthTokenIssue=True and ends the
                    ' response.
                    If (Not Session("AuthToken").ToString.Equals(Request.Cookies("AuthToken").Value)) Then
                        Response.Redirect("/loggedout.aspx?AuthTokenIssue=True", True)
                    End If
                End If

                ' The title comes from the session and is HTML-encoded before being set.
                Page.Title = HttpUtility.HtmlEncode(Session("PageTitle"))

                ' Runs before the menu setup so that the EmergencyAccess path in
                ' SetupNavigationMenuItems can replace the menu margins set here with zero.
                SetPinUnpinnedMenuState()

                Dim MultipleTabsScript As System.Web.UI.LiteralControl

                ' The multiple-tabs script is added only when AllowMultipleTabs is the string
                ' "False" and none of the five deep-link query flags equals "true" exactly, so
                ' links that open a password, list, folder, host folder or host still work in a
                ' new tab.
                If (Session("AllowMultipleTabs") = "False") Then
                    If ((Request.QueryString("viewpassword") = "true") Or (Request.QueryString("viewpasswordlist") = "true") Or (Request.QueryString("viewfolder") = "true") Or (Request.QueryString("viewhostfolder") = "true") Or (Request.QueryString("viewhost") = "true")) Then
                        ' Dont disable Repeat Password request
                    Else
                        ' The script tag is added to the head's control collection for this
                        ' response only; it is rebuilt on each first load.
                        MultipleTabsScript = New System.Web.UI.LiteralControl("<script type='text/javascript' src='/App_JScript/multipletabs_8204.min.js'></script>")
                        Page.Header.Controls.Add(MultipleTabsScript)
                    End If
                End If

                ' force SSL connection here if user wanted it
                If (HttpContext.Current.Session("ForceSSL") = True And HttpContext.Current.Request.IsSecureConnection = False) Then
                    ' With no query string the redirect goes to the HTTPS host root; otherwise it
                    ' goes to /default.aspx on the same HTTP_HOST with the original query
                    ' appended, so a request with query a=1 lands on https plus the host plus
                    ' /default.aspx?a=1. Both forms end the response.
                    If (HttpContext.Current.Request.QueryString.ToString() = "") Then
                        HttpContext.Current.Response.Redirect("https://" + HttpContext.Current.Request.ServerVariables("HTTP_HOST"), True)
                    Else
                        HttpContext.Current.Response.Redirect("https://" + HttpContext.Current.Request.ServerVariables("HTTP_HOST") & "/default.aspx?" & HttpContext.Current.Request.QueryString.ToString(), True)
                    End If
                End If

                ' Only sets the session flag when the query value is exactly "True"; nothing here
                ' clears it again.
                If (Request.QueryString("ViewAccessRequests") = "True") Then
                    Session("ViewAccessRequests") = "True"
                End If

                ' A missing or empty session colour compares equal to "" in VB, so the frame falls
                ' back to white.
                If (Session("BackgroundColor") <> "") Then
                    shell_frame.Style.Add("background-color", CType(Session("BackgroundColor"), String))
                Else
                    shell_frame.Style.Add("background-color", "#ffffff")
                End If

                ' When HideNodes is on, the session password list ID is reset to "0" and
                ' SessionHideNodes is set for later use.
                If (Session("HideNodes") = True) Then
                    Session("HP_PasswordListID") = "0"
                    Session("SessionHideNodes") = True
                End If

                ' The session value is concatenated straight into the CSS, so a stored value of 4
                ' gives padding-bottom "4px !important".
                HeaderColumn.Style.Add("padding-bottom", Session("HeaderColumnPadding") & "px !important")
                content.Style.Add("bottom", "0px !important;")

                ' Session.Timeout is in minutes; the remote inactivity value applies when the
                ' session marks the client IP as not valid (the string "False"), the normal
                ' inactivity value otherwise.
                If (Session("IPAddressValid") = "False") Then
                    HttpContext.Current.Session.Timeout = CType(HttpContext.Current.Session("RemoteInactivityTimeout"), Int32)
                Else
                    HttpContext.Current.Session.Timeout = CType(HttpContext.Current.Session("InactivityTimeout"), Int32)
                End If

                ' Any value other than the string "True" counts as not authenticated.
                If (Session("Authenticated") <> "True") Then
                    ' Compares the failure count with the allowed attempts: with 5 failures and 5
                    ' allowed attempts the user goes to the brute-force lockout page, with 4 to
                    ' the logged-out page.
                    If (Session("LoginFailureCount") >= Session("BruteForceAttempts")) Then
                        HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                    Else
                        Response.Redirect("/loggedout.aspx")
                    End If
                End If

                ' Both license checks run on every first load, after the authentication gate.
                Passwordstate.License.ValidateLicenseKeys()
                Dim ValidLicenses As Integer = PasswordResetPortal.License.ValidateLicenseKey

                ' Users from a remote site (site ID other than "0") are logged out when that
                ' site's licenses have expired; the RemoteSiteLocationLogout flag is left in the
                ' session for the logged-out page.
                If (Session("UserAccountSiteID") <> "0" AndAlso Session("RemoteSiteLicensesExpired") = "True") Then
                    Session("RemoteSiteLocationLogout") = "True"
                    Response.Redirect("/loggedout.aspx")
                End If

                ' Must run before the notification badge is sized below, because it writes
                ' Session("LogoHeight").
                DisplayLogo()

                ' The button height is the logo height plus 16, so a 40 px logo gives "56px
                ' !important;".
                NotificationsButtonDiv.Style.Add("height", Session("LogoHeight") + 16 & "px !important;")
                Dim NotificationCountTop As Integer = 0
                ' Centres the badge: a 40 px logo gives 40 / 2 - 12 = 8; a 41 px logo gives 20.5,
                ' which CType rounds to even (20), so the top is also 8.
                NotificationCountTop = CType(Session("LogoHeight") / 2, Integer) - 12
                NotificationCount.Style.Add("top", NotificationCountTop & "px !important;")

                ' On the passive node the message is shown, and the invoice address branch below
                ' is not reached.
                If (Session("PassiveNode") = True) Then
                    PassiveNodeMessage.Visible = True

                    ' This section of code is used for sending an email if the high availability site has been accessed
                    If (HttpContext.Current.Session("High Availability Site Accessed") = True AndAlso HttpContext.Current.Session("SendHAAccessEmail") <> "0" AndAlso Session("HAAccessEmailSent") <> "True") Then
                        ' The sent flag is set before the email call, so the high-availability
                        ' access email goes out at most once per session, even if sending fails.
                        Session("HAAccessEmailSent") = "True"
                        Passwordstate.Email.SendHighAvailabilityAccessEmail()
                    End If


                ElseIf (Session("UserIsAdministrator") = True AndAlso Session("SupportExpires").ToString() <> "") Then
                    ' Builds the renewal address for administrators whose support expiry is
                    ' recorded; customer name and expiry date are URL-encoded into the query
                    ' string.
                    Session("InvoiceURL") = "https://www.vendor.example/renewmaintenance.aspx?CustomerName=" & Server.UrlEncode(Session("InvoiceRegistrationName")) & "&SupportExpires=" & Server.UrlEncode(Session("ExpiresOn"))
                End If

                ' The build number is hidden only when the setting is the string "False" and the
                ' user is not an administrator.
                If (Session("ShowBuilNoToAllUsers") = "False" AndAlso Session("UserIsAdministrator") = False) Then
                    BuildDiv.Visible = False
                End If
                ' Reset on every first load of the shell page.
                Session("NavigatedFromAdministration") = False
                ' Renders "V", the Version value, then " (Build ", the BuildNo value and ")", with
                ' the whole string HTML-encoded.
                BuildLabel.Text = HttpUtility.HtmlEncode("V" & Session("Version") & " (Build " & Session("BuildNo") & ")")

                ' Site ID "0" marks a main-site user, who gets the menu driven by feature
                ' permissions; any other site ID gets the fixed remote-site menu.
                If (Session("UserAccountSiteID") = "0") Then
                    SetupNavigationMenuItems()
                Else
                    SetupRemoteSiteUserNavigationMenuItems()
                End If

                ' Both name labels use the same session first name and surname, HTML-encoded; the
                ' impersonation label is shown only when ImpersonatingUser is "True".
                UserName.Text = HttpUtility.HtmlEncode(Session("FirstName") & " " & Session("Surname"))
                If (Session("ImpersonatingUser") = "True") Then
                    ImpersonatingUserDIV.Visible = True
                    ImpersUserName.Text = HttpUtility.HtmlEncode(Session("FirstName") & " " & Session("Surname"))
                End If

                ' Position "0" injects nothing; "1", "2" and "3" put the tracking code markup into
                ' the matching code block, and any other value injects nothing either.
                If (Session("TrackingCodePosition") <> "0") Then
                    Dim UsageTrackingCode As String = ""
                    If (Session("TrackingCodePosition") = "1") Then
                        TrackCodeUsage1.Controls.Add(New LiteralControl(Passwordstate.SystemSetting.QueryUsageTrackingCode))
                    End If
                    If (Session("TrackingCodePosition") = "2") Then
                        TrackCodeUsage2.Controls.Add(New LiteralControl(Passwordstate.SystemSetting.QueryUsageTrackingCode))
                    End If
                    If (Session("TrackingCodePosition") = "3") Then
                        TrackCodeUsage3.Controls.Add(New LiteralControl(Passwordstate.SystemSetting.QueryUsageTrackingCode))
                    End If
                End If

                ' Temporarily moved here to fix API Key issue
                If (Session("UserID") <> "Passwordstate\EmergencyAccess" And Session("UserID") <> "") Then
                    ' Skipped for the EmergencyAccess account and for an empty user ID; both
                    ' comparisons in the condition are always evaluated.
                    ProcessUsersAPIKey()
                End If

            End If

            ' Setting Menu and Navigation onscreen
            Dim SelectedNavTab As String = Session("SelectedNavTab")

            ' Administrators get tab 2 made visible; the remote-site and impersonation rules
            ' further down can hide it again.
            If (Session("UserIsAdministrator") = True) Then
                ' In case we change Administration permissions to be TAB based like Hosts.. this can then be added here
                RadTabStrip1.Tabs(2).Visible = True
            End If

            ' The hosts feature permission is queried for the current user and cached in the
            ' session for other pages.
            Dim HostsTabPermissions As Boolean = Passwordstate.FeaturePermission.QueryFeaturesAccess("Hosts Tab Permissions", Session("UserID"))
            Session("HostsTabPermissions") = HostsTabPermissions

            ' Hides tab 1 for users without the hosts permission.
            If (HostsTabPermissions = False) Then
                RadTabStrip1.Tabs(1).Visible = False
            End If

            ' If User Selected the hosts tab before, and doesnt have permissions to view the tab
            ' Reset back to Password tab, and set the target for the tab
            If (HostsTabPermissions = False And SelectedNavTab = 1) Then
                ' A stored selection of the hosts tab that the user can no longer see is reset to
                ' tab 0 in the session, the local value and the user's saved setting.
                Session("SelectedNavTab") = "0"
                SelectedNavTab = "0"
                Passwordstate.User.UpdateSelectedNavTab("0", HttpContext.Current.Session("UserID"))
            End If

            '' Part of a bug fix when attempting to Modify a Password or List from an Email.          
            Dim ViewPassword As String = Request.QueryString("ViewPassword")
            ' Query keys are looked up case-insensitively by ASP.NET, so these read the same
            ' parameters as the lowercase checks earlier in Page_Load.
            Dim ViewPasswordList As String = Request.QueryString("ViewPasswordList")
            Dim ViewFolder As String = Request.QueryString("ViewFolder")

            ' Links that open a password, list or folder always land on tab 0, overriding the
            ' stored tab.
            If (ViewPassword = "true" Or ViewPasswordList = "true" Or ViewFolder = "true") Then
                Session("SelectedNavTab") = "0"
                SelectedNavTab = "0"
            End If

            ' The string tab value is converted for comparison with the integer cases; any value
            ' other than 0, 1 or 2 leaves the strip's selected index unchanged.
            Select Case SelectedNavTab
                Case 0
                    RadTabStrip1.SelectedIndex = 0
                Case 1
                    RadTabStrip1.SelectedIndex = 1
                Case 2
                    RadTabStrip1.SelectedIndex = 2
            End Select

            ' Remote-site users lose tabs 1 and 2, overriding the administrator rule above.
            If (Session("UserAccountSiteID") <> "0") Then
                ' We dont currently have passwords/hosts on remote site users  
                RadTabStrip1.Tabs(1).Visible = False
                RadTabStrip1.Tabs(2).Visible = False
            End If

            ' The EmergencyAccess account sees and selects only tab 2, and the notifications,
            ' search, password generator and user-name cells are hidden, leaving a 50 px toolbar.
            If (Session("UserID") = "Passwordstate\EmergencyAccess") Then
                RadTabStrip1.Tabs(0).Visible = False
                RadTabStrip1.Tabs(1).Visible = False
                RadTabStrip1.Tabs(2).Visible = True
                RadTabStrip1.SelectedIndex = 2
                NotificationsTD.Visible = False
                GlobalSearchTD.Visible = False
                PasswordGeneratorTD.Visible = False
                UserNameTD.Visible = False
                GlobalToolbarID.Style.Add("width", "50px !important;")
            End If
            ' Stop disabling of admin area here if were impersonating
            If (Session("ImpersonatingUser") = "True") Then
                ' Runs last, so impersonation hides tab 2 even for administrators, and the
                ' administration flag becomes "False".
                AdministrationEnabled.Text = "False"
                RadTabStrip1.Tabs(2).Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the real pixel size of the custom or default logo to size the header and content area,
    ''' then stores the height and content offset in the session. Any failure, such as a missing
    ''' file, a file that is not an image or a missing CustomLogoFileName session value, sends the
    ''' user to the logo error page.
    ''' </summary>
    Public Sub DisplayLogo()

        Try
            Dim LogoHeight As Integer = 24 ' this default will get overwritten below, so its here as a just in case
            ' Calling ToString on a missing session value throws, which the Catch turns into the
            ' logo error redirect.
            If (Session("CustomLogoFileName").ToString <> "") Then
                PasswordstateLogo.Attributes("src") = "/images/logos/" + Session("CustomLogoFileName").ToString
                ' The image is loaded from its mapped disk path only to read its dimensions.
                Dim OGimg As Bitmap = New Bitmap(Server.MapPath("/images/logos/" + Session("CustomLogoFileName").ToString))
                Dim width As Integer = OGimg.Width
                LogoHeight = OGimg.Height
                ' Content top is the logo height plus 20 px of header padding plus 38 px for the
                ' navigation bar, so a 40 px logo gives a 60 px header and a 98 px content top.
                Dim Contentheight As Integer = LogoHeight + 20 + 38
                ' Disposing releases the image file, which stays locked while the Bitmap is alive.
                OGimg.Dispose()

                ' For a 40 px logo this sets the header height to "60px !important;".
                headerTable.Style.Add("height", (LogoHeight + 20).ToString & "px !important;") 'minus the nav bar height, plus the top and bottom spacing to give whitespace to the logo
                content.Style.Add("top", Contentheight.ToString & "px")
                ' Stored as a string with the px unit, for example "98px".
                Session("ContentHeight") = Contentheight.ToString & "px"
            Else
                ' Same calculation as the custom branch, using the default logo file.
                PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
                Dim OGimg As Bitmap = New Bitmap(Server.MapPath("/images/logos//passwordstate_logo.png"))
                Dim width As Integer = OGimg.Width
                LogoHeight = OGimg.Height
                Dim Contentheight As Integer = LogoHeight + 20 + 38
                OGimg.Dispose()

                headerTable.Style.Add("height", (LogoHeight + 20).ToString & "px !important;") 'minus the nav bar height, plus the top and bottom spacing to give whitespace to the logo
                content.Style.Add("top", Contentheight.ToString & "px")
                Session("ContentHeight") = Contentheight.ToString & "px"
            End If
            ' Stored as an Integer; Page_Load reads it right after this call to size the
            ' notifications button and badge.
            Session("LogoHeight") = LogoHeight
        Catch ex As Exception
            ' Redirects with True, ending the response; header styles already set before the
            ' failure are discarded with it.
            Response.Redirect("/error/logoerror.aspx", True)
        End Try
    End Sub

    ''' <summary>
    ''' Ensures the user has an API key, builds the browser extension address when the user may use
    ''' the extension, and leaves the key in Session("WebCharts"). On the passive node a missing key
    ''' is not created, so no address is built and the session value stays empty.
    ''' </summary>
    Public Sub ProcessUsersAPIKey()

        Dim APIKey As String = ""
        Dim ViewBrowserExtension As Boolean = False
        ' Returns an empty string when the user has no stored key, which selects the generation
        ' branch below.
        APIKey = Passwordstate.Authenticate.QueryUsersAPIKey(HttpContext.Current.Session("UserID"))

        Dim PasswordstateURL As String = ""
        If (Session("BrowserExtURL") = "") Then
            ' Without a configured address the base is scheme, "://", authority and application
            ' path; an application path of "/" trims to nothing, so the base ends at the host,
            ' while "/app" is kept.
            PasswordstateURL = Request.Url.Scheme & "://" & Request.Url.Authority & Request.ApplicationPath.TrimEnd("/")
        Else
            ' Trailing slashes are trimmed so that adding "/" below never produces a double slash.
            PasswordstateURL = Session("BrowserExtURL").TrimEnd("/"c)
        End If

        ' Checked once here and used by both branches.
        ViewBrowserExtension = Passwordstate.BrowserExtension.QueryIfUserAllowedToUseExtension(HttpContext.Current.Session("UserID"))

        If (APIKey = "") Then
            If (Session("PassiveNode") = False) Then ' If were on the passive node, we dont want to call any functions that could update the database 
                ' Generates a new key with this fixed argument list (both length arguments 32) and
                ' saves it, so later visits take the Else branch and reuse the stored key.
                APIKey = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")
                Passwordstate.User.UpdateUsersAPIKey(HttpContext.Current.Session("UserID"), APIKey)

                If (ViewBrowserExtension) Then
                    ' The user ID and API key are each passed through the crypto helper's XOR
                    ' routine with the same fixed key string, then joined as base "/" encoded ID
                    ' ":" encoded key.
                    Dim EncryptedUserID As String = Passwordstate.Crypto.XOREncryption("9119", HttpContext.Current.Session("UserID"))
                    Dim APIKeyEncrypted = Passwordstate.Crypto.XOREncryption("9119", APIKey)
                    PasswordstateBrowserExtensionURL.Text = PasswordstateURL & "/" & EncryptedUserID & ":" & APIKeyEncrypted
                End If
            End If
        Else
            ' An existing key gives the same address format as a new one.
            If (ViewBrowserExtension) Then
                Dim EncryptedUserID As String = Passwordstate.Crypto.XOREncryption("9119", HttpContext.Current.Session("UserID"))
                Dim APIKeyEncrypted = Passwordstate.Crypto.XOREncryption("9119", APIKey)
                PasswordstateBrowserExtensionURL.Text = PasswordstateURL & "/" & EncryptedUserID & ":" & APIKeyEncrypted
            End If
        End If
        ' Holds the key for later use in the session; it is empty only on the passive node when no
        ' key was stored.
        Session("WebCharts") = APIKey

    End Sub

    ''' <summary>
    ''' Used for users from a remote site: everyone except the EmergencyAccess account gets the
    ''' fixed remote-site menu rules, and non-administrators also get the administration flag set to
    ''' "False".
    ''' </summary>
    Public Sub SetupRemoteSiteUserNavigationMenuItems()
        If (Session("UserID") <> "Passwordstate\EmergencyAccess") Then
            DisableRemoteSiteUserVerticalMenuItems()
            If (Session("UserIsAdministrator") = False) Then
                AdministrationEnabled.Text = "False"
            End If
        Else
            ' The EmergencyAccess account gets no side menu, expand/collapse strip or search box,
            ' and the grey bar and frame lose their left margin, replacing the widths from
            ' SetPinUnpinnedMenuState.
            ExpandCollapseDiv.Visible = False
            VerticalMenu.Visible = False
            GreyHeaderBar.Style.Add("margin-left", "0px !important")
            iframeDiv.Style.Add("margin-left", "0px !important;")
            Searchbox.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Main-site version of the menu setup: permissions come from the feature table in
    ''' DisableVerticalMenuItems, with the same EmergencyAccess layout as the remote-site version.
    ''' </summary>
    Public Sub SetupNavigationMenuItems()

        If (Session("UserID") <> "Passwordstate\EmergencyAccess") Then
            DisableVerticalMenuItems()
            If (Session("UserIsAdministrator") = False) Then
                AdministrationEnabled.Text = "False"
            End If
        Else
            ExpandCollapseDiv.Visible = False
            VerticalMenu.Visible = False
            GreyHeaderBar.Style.Add("margin-left", "0px !important")
            iframeDiv.Style.Add("margin-left", "0px !important;")
            Searchbox.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Reads every feature row the user has access to, turns each known feature name into a flag,
    ''' and then hides whole pop-out menus or disables single items for every flag left False.
    ''' Disabled items stay visible and greyed unless Session("DisableMenusWithNoAccess") is False,
    ''' in which case they are also hidden.
    ''' </summary>
    Public Sub DisableVerticalMenuItems()

        Dim FeaturesList As System.Data.DataTable = New System.Data.DataTable
        Dim AddFolder, AddPrivatePasswordList, AddSharedPasswordList As Boolean
        Dim AdministerBulkPermissions As Boolean = False
        Dim ExpiringPasswordsCalendar As Boolean = False
        Dim PasswordListTemplates As Boolean = False
        Dim PendingAccessRequests As Boolean = False
        Dim RequestAccessPassword As Boolean = False
        Dim ToggleAllPasswordListVisibility As Boolean = False
        Dim Tools_Menu As Boolean = False
        Dim Account_Discovery As Boolean = False
        Dim Have_I_Been_Pwned As Boolean = False
        Dim Password_Generator As Boolean = False
        Dim QueuedPasswordResets As Boolean = False
        Dim SelfDestruct As Boolean = False
        ' Variables declared without an initializer start as False in VB, just like those set to
        ' False explicitly, so a feature with no row stays disabled.
        Dim Reports_Menu, Auditing, AuditingGraphs, ScheduledReports As Boolean
        Dim Preferences_Menu, AddressBook, Preferences, EmailNotifications As Boolean
        Dim Help_Menu, UserManual, GuidedTour, MobileClientManual, SecurityAdminManual, WebAPIDocumentation, OnlineHelp, RemoteSiteAgent, WhatsNew, BrowserExtensionManual As Boolean
        Dim PasswordResetPortalManual As Boolean = False

        ' Each row's Feature value is matched by exact, case-sensitive string equality; unknown
        ' names are ignored and duplicate rows just set the same flag again.
        FeaturesList = Passwordstate.FeaturePermission.QueryAllFeaturesAccess

        For Each dr As System.Data.DataRow In FeaturesList.Rows
            If (dr.Item("Feature") = "Add Folder") Then
                AddFolder = True
            End If
            If (dr.Item("Feature") = "Add Private Password List") Then
                AddPrivatePasswordList = True
            End If
            If (dr.Item("Feature") = "Add Shared Password List") Then
                AddSharedPasswordList = True
            End If
            If (dr.Item("Feature") = "Administer Bulk Permissions") Then
                AdministerBulkPermissions = True
            End If
            If (dr.Item("Feature") = "Expiring Passwords Calendar") Then
                ExpiringPasswordsCalendar = True
            End If
            If (dr.Item("Feature") = "Password List Templates") Then
                PasswordListTemplates = True
            End If
            If (dr.Item("Feature") = "Pending Access Requests") Then
                PendingAccessRequests = True
            End If
            If (dr.Item("Feature") = "Request Access to Passwords") Then
                RequestAccessPassword = True
            End If
            If (dr.Item("Feature") = "Toggle All Password Lists Visibility") Then
                ToggleAllPasswordListVisibility = True
            End If

            If (dr.Item("Feature") = "Tools Menu") Then
                Tools_Menu = True
            End If
            If (dr.Item("Feature") = "Account Discovery") Then
                Account_Discovery = True
            End If
            If (dr.Item("Feature") = "Have I Been Pwned Password Check") Then
                Have_I_Been_Pwned = True
            End If
            If (dr.Item("Feature") = "Password Generator") Then
                Password_Generator = True
            End If
            If (dr.Item("Feature") = "Password Resets In Progress") Then
                QueuedPasswordResets = True
            End If
            If (dr.Item("Feature") = "Self Destruct Message") Then
                SelfDestruct = True
            End If

            If (dr.Item("Feature") = "Reports Menu") Then
                Reports_Menu = True
            End If
            If (dr.Item("Feature") = "Auditing") Then
                Auditing = True
            End If
            If (dr.Item("Feature") = "Auditing Graphs") Then
                AuditingGraphs = True
            End If
            If (dr.Item("Feature") = "Scheduled Reports") Then
                ScheduledReports = True
            End If

            If (dr.Item("Feature") = "Preferences Menu") Then
                Preferences_Menu = True
            End If
            If (dr.Item("Feature") = "Address Book") Then
                AddressBook = True
            End If
            If (dr.Item("Feature") = "Preferences") Then
                Preferences = True
            End If
            If (dr.Item("Feature") = "Email Notifications") Then
                EmailNotifications = True
            End If


            If (dr.Item("Feature") = "Help Menu") Then
                Help_Menu = True
            End If
            If (dr.Item("Feature") = "User Manual") Then
                UserManual = True
            End If
            If (dr.Item("Feature") = "Guided Tour") Then
                GuidedTour = True
            End If
            If (dr.Item("Feature") = "Mobile Client Manual") Then
                MobileClientManual = True
            End If
            If (dr.Item("Feature") = "Security Administrators Manual") Then
                SecurityAdminManual = True
            End If
            If (dr.Item("Feature") = "Web API Documentation") Then
                WebAPIDocumentation = True
            End If
            If (dr.Item("Feature") = "Online Help") Then
                OnlineHelp = True
            End If

            If (dr.Item("Feature") = "Remote Site Agent Manual") Then
                RemoteSiteAgent = True
            End If

            If (dr.Item("Feature") = "Whats New") Then
                WhatsNew = True
            End If

            If (dr.Item("Feature") = "Browser Extension Manual") Then
                BrowserExtensionManual = True
            End If


            If (dr.Item("Feature") = "Password Reset Portal User Manual") Then
                PasswordResetPortalManual = True
            End If


        Next

        ' The table is released before the controls are changed; only the flags are used from here
        ' on.
        FeaturesList.Clear()
        FeaturesList.Dispose()
        FeaturesList = Nothing

        ' A False menu-level flag hides the whole pop-out section; the item rules below still run
        ' on its hidden items.
        If (Tools_Menu = False) Then
            PopOutMenu_Tools.Visible = False
        End If

        If (Reports_Menu = False) Then
            PopOutMenu_Reports.Visible = False
        End If

        ' PreferencesHidden is also set further down when only the Preferences item is disabled.
        If (Preferences_Menu = False) Then
            PopOutMenu_Preferences.Visible = False
            Session("PreferencesHidden") = "True"
        End If


        If (Help_Menu = False) Then
            PopOutMenu_Help.Visible = False
        End If


        ' *Password/List Menu Section*
        If (AddFolder = False) Then
            ' Each item rule looks up the button by ID inside its menu's template item, removes
            ' its client-side click, disables it, greys it with the disabled CSS class and sets
            ' the tooltip. The template item and button must exist in the markup, or setting
            ' Enabled fails on Nothing.
            Dim AddFolerButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("AddFolderButton2"), LinkButton)
            AddFolerButton.Enabled = False
            AddFolerButton.OnClientClick = Nothing
            AddFolerButton.CssClass = "vPopOutMenuItem_Disabled"
            AddFolerButton.ToolTip = "This feature is not enabled for your account."

            ' A missing session setting also compares equal to False, so the item is then hidden.
            If (Session("DisableMenusWithNoAccess") = False) Then
                AddFolerButton.Visible = False
            End If
        End If

        If (AddPrivatePasswordList = False) Then
            Dim AddPrivatePasswordListButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("NewPrivatePasswordListButton2"), LinkButton)
            AddPrivatePasswordListButton.Enabled = False
            AddPrivatePasswordListButton.OnClientClick = Nothing
            AddPrivatePasswordListButton.CssClass = "vPopOutMenuItem_Disabled"
            AddPrivatePasswordListButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AddPrivatePasswordListButton.Visible = False
            End If
        End If

        If (AddSharedPasswordList = False) Then
            Dim NewPasswordListButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("NewPasswordListButton2"), LinkButton)
            NewPasswordListButton.Enabled = False
            NewPasswordListButton.OnClientClick = Nothing
            NewPasswordListButton.CssClass = "vPopOutMenuItem_Disabled"
            NewPasswordListButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                NewPasswordListButton.Visible = False
            End If
        End If

        ' Password-list items all live in RadMenu2's PasswordsTemplate item and follow the same
        ' disable-then-maybe-hide rule.
        If (AdministerBulkPermissions = False) Then
            Dim BulkPermissionsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("BulkPermissionsButton2"), LinkButton)
            BulkPermissionsButton.Enabled = False
            BulkPermissionsButton.OnClientClick = Nothing
            BulkPermissionsButton.CssClass = "vPopOutMenuItem_Disabled"
            BulkPermissionsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                BulkPermissionsButton.Visible = False
            End If
        End If

        If (ExpiringPasswordsCalendar = False) Then
            Dim ExpiringCalendarButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("ExpiringCalendarButton2"), LinkButton)
            ExpiringCalendarButton.Enabled = False
            ExpiringCalendarButton.OnClientClick = Nothing
            ExpiringCalendarButton.CssClass = "vPopOutMenuItem_Disabled"
            ExpiringCalendarButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ExpiringCalendarButton.Visible = False
            End If
        End If

        If (PasswordListTemplates = False) Then
            Dim TemplatesButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("TemplatesButton2"), LinkButton)
            TemplatesButton.Enabled = False
            TemplatesButton.OnClientClick = Nothing
            TemplatesButton.CssClass = "vPopOutMenuItem_Disabled"
            TemplatesButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                TemplatesButton.Visible = False
            End If
        End If

        ' Unlike some Tools and Reports items, password-list items never block the parent menu
        ' item's click.
        If (PendingAccessRequests = False) Then
            Dim PendingAccessRequestsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("PendingAccessRequestsButton2"), LinkButton)
            PendingAccessRequestsButton.Enabled = False
            PendingAccessRequestsButton.OnClientClick = Nothing
            PendingAccessRequestsButton.CssClass = "vPopOutMenuItem_Disabled"
            PendingAccessRequestsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                PendingAccessRequestsButton.Visible = False
            End If
        End If

        If (RequestAccessPassword = False) Then
            Dim RequestAccessPasswordsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessPasswordsButton2"), LinkButton)
            RequestAccessPasswordsButton.Enabled = False
            RequestAccessPasswordsButton.OnClientClick = Nothing
            RequestAccessPasswordsButton.CssClass = "vPopOutMenuItem_Disabled"
            RequestAccessPasswordsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                RequestAccessPasswordsButton.Visible = False
            End If
        End If

        If (ToggleAllPasswordListVisibility = False) Then
            Dim ToggleAllPasswordListsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("ToggleButton2"), LinkButton)
            ToggleAllPasswordListsButton.Enabled = False
            ToggleAllPasswordListsButton.OnClientClick = Nothing
            ToggleAllPasswordListsButton.CssClass = "vPopOutMenuItem_Disabled"
            ToggleAllPasswordListsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ToggleAllPasswordListsButton.Visible = False
            End If
        End If

        ' *Tools Menu Section*
        If (Account_Discovery = False) Then
            ' Tools items are in RadMenu3's ToolsTemplate item.
            Dim DiscoveryButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("DiscoveryButton2"), LinkButton)
            DiscoveryButton.Enabled = False
            DiscoveryButton.OnClientClick = Nothing
            DiscoveryButton.CssClass = "vPopOutMenuItem_Disabled"
            DiscoveryButton.ToolTip = "This feature is not enabled for your account."

            ' A disabled discovery item also sets the Tools parent item's onclick to "return
            ' false", blocking its click; the next two items do the same.
            RadMenu3.FindItemByValue("Tools").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                DiscoveryButton.Visible = False
            End If
        End If

        If (Have_I_Been_Pwned = False) Then
            Dim HaveIBeenPwnedButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("HaveIBeenPwnedButton2"), LinkButton)
            HaveIBeenPwnedButton.Enabled = False
            HaveIBeenPwnedButton.OnClientClick = Nothing
            HaveIBeenPwnedButton.CssClass = "vPopOutMenuItem_Disabled"
            HaveIBeenPwnedButton.ToolTip = "This feature is not enabled for your account."

            RadMenu3.FindItemByValue("Tools").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                HaveIBeenPwnedButton.Visible = False
            End If
        End If

        If (Password_Generator = False) Then
            Dim PasswordGeneratorButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("PasswordGeneratorButton2"), LinkButton)
            PasswordGeneratorButton.Enabled = False
            PasswordGeneratorButton.OnClientClick = Nothing
            PasswordGeneratorButton.CssClass = "vPopOutMenuItem_Disabled"
            PasswordGeneratorButton.ToolTip = "This feature is not enabled for your account."

            RadMenu3.FindItemByValue("Tools").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                PasswordGeneratorButton.Visible = False
            End If
        End If

        ' Queued resets and self-destruct do not block the Tools parent item's click.
        If (QueuedPasswordResets = False) Then
            Dim QueuedPasswordResetsButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("QueuedPasswordResetsButton2"), LinkButton)
            QueuedPasswordResetsButton.Enabled = False
            QueuedPasswordResetsButton.OnClientClick = Nothing
            QueuedPasswordResetsButton.CssClass = "vPopOutMenuItem_Disabled"
            QueuedPasswordResetsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                QueuedPasswordResetsButton.Visible = False
            End If
        End If

        If (SelfDestruct = False) Then
            Dim SelfDestructButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("SelfDestructButton2"), LinkButton)
            SelfDestructButton.Enabled = False
            SelfDestructButton.OnClientClick = Nothing
            SelfDestructButton.CssClass = "vPopOutMenuItem_Disabled"
            SelfDestructButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                SelfDestructButton.Visible = False
            End If
        End If

        ' *Reports Menu Section*
        If (Auditing = False) Then
            ' Reports items are in RadMenu5's ToolsTemplate counterpart, the ReportsTemplate item.
            Dim AuditingButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("AuditingButton2"), LinkButton)
            AuditingButton.Enabled = False
            AuditingButton.OnClientClick = Nothing
            AuditingButton.CssClass = "vPopOutMenuItem_Disabled"
            AuditingButton.ToolTip = "This feature is not enabled for your account."

            ' Only a disabled auditing item blocks the Reports parent item's click; auditing
            ' graphs and scheduled reports do not.
            RadMenu5.FindItemByValue("Reports").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                AuditingButton.Visible = False
            End If
        End If

        If (AuditingGraphs = False) Then
            Dim AuditingGraphsButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("AuditingGraphsButton2"), LinkButton)
            AuditingGraphsButton.Enabled = False
            AuditingGraphsButton.OnClientClick = Nothing
            AuditingGraphsButton.CssClass = "vPopOutMenuItem_Disabled"
            AuditingGraphsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AuditingGraphsButton.Visible = False
            End If
        End If

        If (ScheduledReports = False) Then
            Dim ScheduledReportsButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("ScheduledReportsButton2"), LinkButton)
            ScheduledReportsButton.Enabled = False
            ScheduledReportsButton.OnClientClick = Nothing
            ScheduledReportsButton.CssClass = "vPopOutMenuItem_Disabled"
            ScheduledReportsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ScheduledReportsButton.Visible = False
            End If
        End If

        ' *Preferences Menu Section*
        If (AddressBook = False) Then
            ' Preferences items are in RadMenu6's PreferencesTemplate item.
            Dim AddressBookButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("AddressBookButton2"), LinkButton)
            AddressBookButton.Enabled = False
            AddressBookButton.OnClientClick = Nothing
            AddressBookButton.CssClass = "vPopOutMenuItem_Disabled"
            AddressBookButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AddressBookButton.Visible = False
            End If
        End If

        If (Preferences = False) Then
            Dim PreferencesButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("PreferencesButton2"), LinkButton)
            PreferencesButton.Enabled = False
            PreferencesButton.OnClientClick = Nothing
            PreferencesButton.CssClass = "vPopOutMenuItem_Disabled"
            PreferencesButton.ToolTip = "This feature is not enabled for your account."
            ' Disabling the Preferences item blocks the Preferences parent click and sets
            ' PreferencesHidden, the same session flag used when the whole Preferences menu is
            ' hidden.
            RadMenu6.FindItemByValue("Preferences").Attributes("onclick") = "return false"
            Session("PreferencesHidden") = "True"
            If (Session("DisableMenusWithNoAccess") = False) Then
                PreferencesButton.Visible = False
            End If
        End If


        If (EmailNotifications = False) Then
            Dim EmailNotificationsButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("EmailNotificationsButton2"), LinkButton)
            EmailNotificationsButton.Enabled = False
            EmailNotificationsButton.OnClientClick = Nothing
            EmailNotificationsButton.CssClass = "vPopOutMenuItem_Disabled"
            EmailNotificationsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                EmailNotificationsButton.Visible = False
            End If
        End If

        ' *Help Menu Section*
        If (UserManual = False) Then
            ' Help items are in RadMenu8's HelpTemplate item.
            Dim UserManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("UserManualButton2"), LinkButton)
            UserManualButton.Enabled = False
            UserManualButton.OnClientClick = Nothing
            UserManualButton.CssClass = "vPopOutMenuItem_Disabled"
            UserManualButton.ToolTip = "This feature is not enabled for your account."
            ' Only a disabled user manual item blocks the Help parent item's click.
            RadMenu8.FindItemByValue("Help").Attributes("onclick") = "return false"

            If (Session("DisableMenusWithNoAccess") = False) Then
                UserManualButton.Visible = False
            End If
        End If

        If (GuidedTour = False) Then
            Dim GuidedTourButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("GuidedTourButton2"), LinkButton)
            GuidedTourButton.Enabled = False
            GuidedTourButton.OnClientClick = Nothing
            GuidedTourButton.CssClass = "vPopOutMenuItem_Disabled"
            GuidedTourButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                GuidedTourButton.Visible = False
            End If
        End If

        If (MobileClientManual = False) Then
            Dim MobileClientManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("MobileClientManualButton2"), LinkButton)
            MobileClientManualButton.Enabled = False
            MobileClientManualButton.OnClientClick = Nothing
            MobileClientManualButton.CssClass = "vPopOutMenuItem_Disabled"
            MobileClientManualButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                MobileClientManualButton.Visible = False
            End If
        End If

        If (SecurityAdminManual = False) Then
            Dim SecurityAdminManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("SecurityAdminManualButton2"), LinkButton)
            SecurityAdminManualButton.Enabled = False
            SecurityAdminManualButton.OnClientClick = Nothing
            SecurityAdminManualButton.CssClass = "vPopOutMenuItem_Disabled"
            SecurityAdminManualButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                SecurityAdminManualButton.Visible = False
            End If
        End If

        If (WebAPIDocumentation = False) Then
            Dim WebAPIDocumentationButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("WebAPIDocumentationButton2"), LinkButton)
            WebAPIDocumentationButton.Enabled = False
            WebAPIDocumentationButton.OnClientClick = Nothing
            WebAPIDocumentationButton.CssClass = "vPopOutMenuItem_Disabled"
            WebAPIDocumentationButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                WebAPIDocumentationButton.Visible = False
            End If
        End If

        If (OnlineHelp = False) Then
            Dim OnlineHelpButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("OnlineHelpButton2"), LinkButton)
            OnlineHelpButton.Enabled = False
            OnlineHelpButton.OnClientClick = Nothing
            OnlineHelpButton.CssClass = "vPopOutMenuItem_Disabled"
            OnlineHelpButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                OnlineHelpButton.Visible = False
            End If
        End If

        If (RemoteSiteAgent = False) Then
            Dim RemoteSiteAgentButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("RemoteSiteAgentButton2"), LinkButton)
            RemoteSiteAgentButton.Enabled = False
            RemoteSiteAgentButton.OnClientClick = Nothing
            RemoteSiteAgentButton.CssClass = "vPopOutMenuItem_Disabled"
            RemoteSiteAgentButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                RemoteSiteAgentButton.Visible = False
            End If
        End If

        If (WhatsNew = False) Then
            Dim WhatsNewButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("WhatsNewButton2"), LinkButton)
            WhatsNewButton.Enabled = False
            WhatsNewButton.OnClientClick = Nothing
            WhatsNewButton.CssClass = "vPopOutMenuItem_Disabled"
            WhatsNewButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                WhatsNewButton.Visible = False
            End If
        End If

        ' The remaining help items follow the same rule without touching the parent item.
        If (BrowserExtensionManual = False) Then
            Dim BrowserExtensionManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("BrowserExtensionManualButton2"), LinkButton)
            BrowserExtensionManualButton.Enabled = False
            BrowserExtensionManualButton.OnClientClick = Nothing
            BrowserExtensionManualButton.CssClass = "vPopOutMenuItem_Disabled"
            BrowserExtensionManualButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                BrowserExtensionManualButton.Visible = False
            End If
        End If

        If (PasswordResetPortalManual = False) Then
            Dim ResetPortalButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("ResetPortalButton2"), LinkButton)
            ResetPortalButton.Enabled = False
            ResetPortalButton.OnClientClick = Nothing
            ResetPortalButton.CssClass = "vPopOutMenuItem_Disabled"
            ResetPortalButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ResetPortalButton.Visible = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Applies a fixed permission set for remote-site users instead of reading the feature table;
    ''' it uses the same controls and disable steps as DisableVerticalMenuItems.
    ''' </summary>
    Public Sub DisableRemoteSiteUserVerticalMenuItems()

        Dim AddFolder As Boolean = False
        Dim AddPrivatePasswordList As Boolean = False
        Dim AddSharedPasswordList As Boolean = False
        Dim AdministerBulkPermissions As Boolean = False
        Dim ExpiringPasswordsCalendar As Boolean = False
        Dim PasswordListTemplates As Boolean = False
        Dim PendingAccessRequests As Boolean = False
        Dim RequestAccessPassword As Boolean = False
        Dim ToggleAllPasswordListVisibility As Boolean = False
        Dim Account_Discovery As Boolean = False


        Dim Have_I_Been_Pwned As Boolean = False
        Dim Password_Generator As Boolean = False
        Dim QueuedPasswordResets As Boolean = False
        Dim SelfDestruct As Boolean = False
        Dim Auditing, AuditingGraphs, ScheduledReports As Boolean
        Dim AddressBook, Preferences, EmailNotifications As Boolean
        Dim UserManual, GuidedTour, MobileClientManual, SecurityAdminManual, WebAPIDocumentation, OnlineHelp, RemoteSiteAgent, WhatsNew, BrowserExtensionManual As Boolean
        Dim PasswordResetPortalManual As Boolean = False

        ' Only password generator, auditing, auditing graphs, address book, preferences, email
        ' notifications, user manual, guided tour and mobile client manual are True; every
        ' password-list item and the other tools, reports and help items are disabled.
        Account_Discovery = False
        Have_I_Been_Pwned = False
        Password_Generator = True
        QueuedPasswordResets = False
        SelfDestruct = False

        Auditing = True
        AuditingGraphs = True
        ScheduledReports = False

        AddressBook = True
        Preferences = True
        EmailNotifications = True

        UserManual = True
        GuidedTour = True
        MobileClientManual = True
        SecurityAdminManual = False
        WebAPIDocumentation = False
        OnlineHelp = False
        RemoteSiteAgent = False
        WhatsNew = False
        BrowserExtensionManual = False
        PasswordResetPortalManual = False

        ' Forcing the setting to True here means disabled items in this method stay visible and
        ' greyed instead of hidden; the value also stays in the session for the rest of the
        ' session.
        Session("DisableMenusWithNoAccess") = True

        ' Every password-list flag is False for remote users, so each item in RadMenu2's template
        ' is disabled.
        If (AddFolder = False) Then
            Dim AddFolderButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("AddFolderButton2"), LinkButton)
            AddFolderButton.Enabled = False
            AddFolderButton.OnClientClick = Nothing
            AddFolderButton.CssClass = "vPopOutMenuItem_Disabled"
            AddFolderButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AddFolderButton.Visible = False
            End If
        End If

        If (AddPrivatePasswordList = False) Then
            Dim AddPrivatePasswordListButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("NewPrivatePasswordListButton2"), LinkButton)
            AddPrivatePasswordListButton.Enabled = False
            AddPrivatePasswordListButton.OnClientClick = Nothing
            AddPrivatePasswordListButton.CssClass = "vPopOutMenuItem_Disabled"
            AddPrivatePasswordListButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AddPrivatePasswordListButton.Visible = False
            End If
        End If

        If (AddSharedPasswordList = False) Then
            Dim NewPasswordListButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("NewPasswordListButton2"), LinkButton)
            NewPasswordListButton.Enabled = False
            NewPasswordListButton.OnClientClick = Nothing
            NewPasswordListButton.CssClass = "vPopOutMenuItem_Disabled"
            NewPasswordListButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                NewPasswordListButton.Visible = False
            End If
        End If


        If (AdministerBulkPermissions = False) Then
            Dim BulkPermissionsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("BulkPermissionsButton2"), LinkButton)
            BulkPermissionsButton.Enabled = False
            BulkPermissionsButton.OnClientClick = Nothing
            BulkPermissionsButton.CssClass = "vPopOutMenuItem_Disabled"
            BulkPermissionsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                BulkPermissionsButton.Visible = False
            End If
        End If


        If (ExpiringPasswordsCalendar = False) Then
            Dim ExpiringCalendarButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("ExpiringCalendarButton2"), LinkButton)
            ExpiringCalendarButton.Enabled = False
            ExpiringCalendarButton.OnClientClick = Nothing
            ExpiringCalendarButton.CssClass = "vPopOutMenuItem_Disabled"
            ExpiringCalendarButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ExpiringCalendarButton.Visible = False
            End If
        End If

        If (PasswordListTemplates = False) Then
            Dim PasswordListTemplatesButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("TemplatesButton2"), LinkButton)
            PasswordListTemplatesButton.Enabled = False
            PasswordListTemplatesButton.OnClientClick = Nothing
            PasswordListTemplatesButton.CssClass = "vPopOutMenuItem_Disabled"
            PasswordListTemplatesButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                PasswordListTemplatesButton.Visible = False
            End If
        End If


        If (PendingAccessRequests = False) Then
            Dim PendingAccessRequestsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("PendingAccessRequestsButton2"), LinkButton)
            PendingAccessRequestsButton.Enabled = False
            PendingAccessRequestsButton.OnClientClick = Nothing
            PendingAccessRequestsButton.CssClass = "vPopOutMenuItem_Disabled"
            PendingAccessRequestsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                PendingAccessRequestsButton.Visible = False
            End If
        End If

        If (RequestAccessPassword = False) Then
            Dim RequestAccessPasswordsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessPasswordsButton2"), LinkButton)
            RequestAccessPasswordsButton.Enabled = False
            RequestAccessPasswordsButton.OnClientClick = Nothing
            RequestAccessPasswordsButton.CssClass = "vPopOutMenuItem_Disabled"
            RequestAccessPasswordsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                RequestAccessPasswordsButton.Visible = False
            End If
        End If

        If (ToggleAllPasswordListVisibility = False) Then
            Dim ToggleAllPasswordListsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("ToggleButton2"), LinkButton)
            ToggleAllPasswordListsButton.Enabled = False
            ToggleAllPasswordListsButton.OnClientClick = Nothing
            ToggleAllPasswordListsButton.CssClass = "vPopOutMenuItem_Disabled"
            ToggleAllPasswordListsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ToggleAllPasswordListsButton.Visible = False
            End If
        End If


        '' *Tools Menu Section*
        If (Account_Discovery = False) Then
            ' This block leaves the Tools parent item alone, but the next block sets its onclick
            ' to "return false" because Have_I_Been_Pwned is also False here.
            Dim DiscoveryButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("DiscoveryButton2"), LinkButton)
            DiscoveryButton.Enabled = False
            DiscoveryButton.OnClientClick = Nothing
            DiscoveryButton.CssClass = "vPopOutMenuItem_Disabled"
            DiscoveryButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                DiscoveryButton.Visible = False
            End If
        End If

        If (Have_I_Been_Pwned = False) Then
            Dim HaveIBeenPwnedButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("HaveIBeenPwnedButton2"), LinkButton)
            HaveIBeenPwnedButton.Enabled = False
            HaveIBeenPwnedButton.OnClientClick = Nothing
            HaveIBeenPwnedButton.CssClass = "vPopOutMenuItem_Disabled"
            HaveIBeenPwnedButton.ToolTip = "This feature is not enabled for your account."

            RadMenu3.FindItemByValue("Tools").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                HaveIBeenPwnedButton.Visible = False
            End If
        End If

        If (Password_Generator = False) Then
            Dim PasswordGeneratorButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("PasswordGeneratorButton2"), LinkButton)
            PasswordGeneratorButton.Enabled = False
            PasswordGeneratorButton.OnClientClick = Nothing
            PasswordGeneratorButton.CssClass = "vPopOutMenuItem_Disabled"
            PasswordGeneratorButton.ToolTip = "This feature is not enabled for your account."

            RadMenu3.FindItemByValue("Tools").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                PasswordGeneratorButton.Visible = False
            End If
        End If

        ' Queued password resets and self-destruct are disabled for remote users.
        If (QueuedPasswordResets = False) Then
            Dim QueuedPasswordResetsButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("QueuedPasswordResetsButton2"), LinkButton)
            QueuedPasswordResetsButton.Enabled = False
            QueuedPasswordResetsButton.OnClientClick = Nothing
            QueuedPasswordResetsButton.CssClass = "vPopOutMenuItem_Disabled"
            QueuedPasswordResetsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                QueuedPasswordResetsButton.Visible = False
            End If
        End If

        If (SelfDestruct = False) Then
            Dim SelfDestructButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("SelfDestructButton2"), LinkButton)
            SelfDestructButton.Enabled = False
            SelfDestructButton.OnClientClick = Nothing
            SelfDestructButton.CssClass = "vPopOutMenuItem_Disabled"
            SelfDestructButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                SelfDestructButton.Visible = False
            End If
        End If


        '' *Reports Menu Section*


        If (Auditing = False) Then
            Dim AuditingButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("AuditingButton2"), LinkButton)
            AuditingButton.Enabled = False
            AuditingButton.OnClientClick = Nothing
            AuditingButton.CssClass = "vPopOutMenuItem_Disabled"
            AuditingButton.ToolTip = "This feature is not enabled for your account."

            RadMenu5.FindItemByValue("Reports").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                AuditingButton.Visible = False
            End If
        End If

        If (AuditingGraphs = False) Then
            Dim AuditingGraphsButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("AuditingGraphsButton2"), LinkButton)
            AuditingGraphsButton.Enabled = False
            AuditingGraphsButton.OnClientClick = Nothing
            AuditingGraphsButton.CssClass = "vPopOutMenuItem_Disabled"
            AuditingGraphsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AuditingGraphsButton.Visible = False
            End If
        End If

        ' Scheduled reports is the only reports item disabled for remote users.
        If (ScheduledReports = False) Then
            Dim ScheduledReportsButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("ScheduledReportsButton2"), LinkButton)
            ScheduledReportsButton.Enabled = False
            ScheduledReportsButton.OnClientClick = Nothing
            ScheduledReportsButton.CssClass = "vPopOutMenuItem_Disabled"
            ScheduledReportsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ScheduledReportsButton.Visible = False
            End If
        End If

        '' *Preferences Menu Section*
        If (AddressBook = False) Then
            Dim AddressBookButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("AddressBookButton2"), LinkButton)
            AddressBookButton.Enabled = False
            AddressBookButton.OnClientClick = Nothing
            AddressBookButton.CssClass = "vPopOutMenuItem_Disabled"
            AddressBookButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                AddressBookButton.Visible = False
            End If
        End If

        If (Preferences = False) Then
            Dim PreferencesButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("PreferencesButton2"), LinkButton)
            PreferencesButton.Enabled = False
            PreferencesButton.OnClientClick = Nothing
            PreferencesButton.CssClass = "vPopOutMenuItem_Disabled"
            PreferencesButton.ToolTip = "This feature is not enabled for your account."
            RadMenu6.FindItemByValue("Preferences").Attributes("onclick") = "return false"
            If (Session("DisableMenusWithNoAccess") = False) Then
                PreferencesButton.Visible = False
            End If
        End If

        If (EmailNotifications = False) Then
            Dim EmailNotificationsButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("EmailNotificationsButton2"), LinkButton)
            EmailNotificationsButton.Enabled = False
            EmailNotificationsButton.OnClientClick = Nothing
            EmailNotificationsButton.CssClass = "vPopOutMenuItem_Disabled"
            EmailNotificationsButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                EmailNotificationsButton.Visible = False
            End If
        End If


        '' *Help Menu Section*
        If (UserManual = False) Then
            Dim UserManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("UserManualButton2"), LinkButton)
            UserManualButton.Enabled = False
            UserManualButton.OnClientClick = Nothing
            UserManualButton.CssClass = "vPopOutMenuItem_Disabled"
            UserManualButton.ToolTip = "This feature is not enabled for your account."
            RadMenu8.FindItemByValue("Help").Attributes("onclick") = "return false"

            If (Session("DisableMenusWithNoAccess") = False) Then
                UserManualButton.Visible = False
            End If
        End If

        If (GuidedTour = False) Then
            Dim GuidedTourButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("GuidedTourButton2"), LinkButton)
            GuidedTourButton.Enabled = False
            GuidedTourButton.OnClientClick = Nothing
            GuidedTourButton.CssClass = "vPopOutMenuItem_Disabled"
            GuidedTourButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                GuidedTourButton.Visible = False
            End If
        End If

        If (MobileClientManual = False) Then
            Dim MobileClientManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("MobileClientManualButton2"), LinkButton)
            MobileClientManualButton.Enabled = False
            MobileClientManualButton.OnClientClick = Nothing
            MobileClientManualButton.CssClass = "vPopOutMenuItem_Disabled"
            MobileClientManualButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                MobileClientManualButton.Visible = False
            End If
        End If

        ' From the security administrators manual onward every remaining help item is disabled for
        ' remote users.
        If (SecurityAdminManual = False) Then
            Dim SecurityAdminManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("SecurityAdminManualButton2"), LinkButton)
            SecurityAdminManualButton.Enabled = False
            SecurityAdminManualButton.OnClientClick = Nothing
            SecurityAdminManualButton.CssClass = "vPopOutMenuItem_Disabled"
            SecurityAdminManualButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                SecurityAdminManualButton.Visible = False
            End If
        End If

        If (WebAPIDocumentation = False) Then
            Dim WebAPIDocumentationButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("WebAPIDocumentationButton2"), LinkButton)
            WebAPIDocumentationButton.Enabled = False
            WebAPIDocumentationButton.OnClientClick = Nothing
            WebAPIDocumentationButton.CssClass = "vPopOutMenuItem_Disabled"
            WebAPIDocumentationButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                WebAPIDocumentationButton.Visible = False
            End If
        End If

        If (OnlineHelp = False) Then
            Dim OnlineHelpButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("OnlineHelpButton2"), LinkButton)
            OnlineHelpButton.Enabled = False
            OnlineHelpButton.OnClientClick = Nothing
            OnlineHelpButton.CssClass = "vPopOutMenuItem_Disabled"
            OnlineHelpButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                OnlineHelpButton.Visible = False
            End If
        End If

        If (RemoteSiteAgent = False) Then
            Dim RemoteSiteAgentButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("RemoteSiteAgentButton2"), LinkButton)
            RemoteSiteAgentButton.Enabled = False
            RemoteSiteAgentButton.OnClientClick = Nothing
            RemoteSiteAgentButton.CssClass = "vPopOutMenuItem_Disabled"
            RemoteSiteAgentButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                RemoteSiteAgentButton.Visible = False
            End If
        End If


        If (WhatsNew = False) Then
            Dim WhatsNewButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("WhatsNewButton2"), LinkButton)
            WhatsNewButton.Enabled = False
            WhatsNewButton.OnClientClick = Nothing
            WhatsNewButton.CssClass = "vPopOutMenuItem_Disabled"
            WhatsNewButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                WhatsNewButton.Visible = False
            End If
        End If

        If (BrowserExtensionManual = False) Then
            Dim BrowserExtensionManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("BrowserExtensionManualButton2"), LinkButton)
            BrowserExtensionManualButton.Enabled = False
            BrowserExtensionManualButton.OnClientClick = Nothing
            BrowserExtensionManualButton.CssClass = "vPopOutMenuItem_Disabled"
            BrowserExtensionManualButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                BrowserExtensionManualButton.Visible = False
            End If
        End If

        ' Last rule; like the others it only greys the item because the setting was forced to True
        ' above.
        If (PasswordResetPortalManual = False) Then
            Dim ResetPortalButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("ResetPortalButton2"), LinkButton)
            ResetPortalButton.Enabled = False
            ResetPortalButton.OnClientClick = Nothing
            ResetPortalButton.CssClass = "vPopOutMenuItem_Disabled"
            ResetPortalButton.ToolTip = "This feature is not enabled for your account."

            If (Session("DisableMenusWithNoAccess") = False) Then
                ResetPortalButton.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the side menu width equal to the left margins of the frame area and grey header bar,
    ''' so content starts where the menu ends: 141 px when pinned, 36 px otherwise.
    ''' </summary>
    Public Sub SetPinUnpinnedMenuState()
        If (Session("MenuPinned") = "True") Then
            VerticalMenu.Style.Add("width", "141px")
            iframeDiv.Style.Add("margin-left", "141px")
            ExpandCollapseDiv.Style.Add("width", "141px")
            ' This is to reduce the grey bar width 
            GreyHeaderBar.Style.Add("margin-left", "141px")
            ' The pin icon reflects the current state, so a "True" value shows the pinned image.
            PinnedImage.Src = "/images/white-pinned-16.png"
        Else
            ' Any value other than "True", including a missing one, gives the narrow unpinned
            ' layout.
            VerticalMenu.Style.Add("width", "36px")
            iframeDiv.Style.Add("margin-left", "36px")
            ExpandCollapseDiv.Style.Add("width", "36px")
            GreyHeaderBar.Style.Add("margin-left", "36px")
            PinnedImage.Src = "/images/white-unpinned-16.png"
        End If
    End Sub

    ''' <summary>
    ''' Supplies the list's data and updates the badge and bell icon to match it; runs on the first
    ''' load and again whenever the list is rebound.
    ''' </summary>
    Private Sub NotificationsListView_NeedDataSource(sender As Object, e As RadListViewNeedDataSourceEventArgs) Handles NotificationsListView.NeedDataSource

        ' While impersonating no notifications are queried or bound, the badge is hidden and the
        ' empty bell icon is used.
        If (Session("ImpersonatingUser") = "True") Then
            NotificationCount.Visible = False
            NotificationsButtonDiv.Style("background-image") = Me.Page.ResolveUrl("~/images/white-notifications-16.png")

        Else
            Dim UserNotifications As System.Data.DataTable = New System.Data.DataTable
            Dim NotificationCountInt As Integer = 0

            ' The row count of the queried table drives both the badge text and the choice of
            ' icon.
            UserNotifications = Passwordstate.Notification.QueryNotifications
            NotificationCountInt = UserNotifications.Rows.Count
            NotificationsListView.DataSource = UserNotifications

            ' With no rows the badge is hidden and the empty bell icon is shown.
            If (NotificationCountInt = 0) Then
                NotificationCount.Visible = False
                NotificationsButtonDiv.Style("background-image") = Me.Page.ResolveUrl("~/images/white-notifications-16.png")
            Else
                ' The count is written as the badge's inner HTML, so 3 rows show "3" next to the
                ' filled bell icon.
                NotificationCount.InnerHtml = NotificationCountInt
                NotificationCount.Visible = True
                NotificationsButtonDiv.Style("background-image") = Me.Page.ResolveUrl("~/images/white-notifications-fill-16.png")
            End If
            UserNotifications.Dispose()
            UserNotifications = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes one notification or all of them, then refreshes the list; nothing happens on the
    ''' passive node or when no notification ID was posted.
    ''' </summary>
    Private Sub ProcessClearNotificationsButton_Click(sender As Object, e As EventArgs) Handles ProcessClearNotificationsButton.Click
        If (Session("PassiveNode") = False) Then
            If (NotificationID.Text <> "") Then
                ' The value "0" means clear all notifications for the current user; any other
                ' non-empty value is passed on as a single notification ID.
                If (NotificationID.Text = "0") Then
                    Passwordstate.Notification.DeleteAllNotificationsForuser(Session("UserID"))
                Else
                    Passwordstate.Notification.DeleteNotification(NotificationID.Text)
                End If
                ' Rebinding raises NeedDataSource again, so the list, badge count and bell icon
                ' reflect the deletion.
                NotificationsListView.Rebind()
            End If
        End If
    End Sub

End Class
