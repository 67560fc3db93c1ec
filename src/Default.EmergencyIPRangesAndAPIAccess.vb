' Builds part of the control tree for an admin system-settings page: the end of the
' allowed-IP-ranges tab and the first sections of an API settings area. Each builder for a named
' control creates it, stores it in the page field of the same name, applies the page's stylesheet
' skin, sets its ID and layout properties, passes it to __PageInspector_SetTraceData and returns
' it. __BuildControlAllowedIPPage calls its child builders in markup order and appends each result
' through IParserAccessor.AddParsedSubObject, so call order is render order. LiteralControl
' builders carry fixed HTML fragments whose opening and closing tags pair up across neighbouring
' fragments. Each Yes/No radio list gets its two ListItems from a helper Sub that fills the list's
' Items collection in place.
Imports System.Drawing
Imports Telerik.Web.UI
Imports System.Web.Script.Serialization
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the multi-line text box for emergency allowed IP ranges and returns it to
    ''' __BuildControlAllowedIPPage, which adds it to the tab just before the literal that closes
    ''' the tab's layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEmergencyAllowedIPRanges() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The field is assigned before any property is set, so the page field and the returned
        ' control are the same instance and every later setting shows through the field.
        Me.EmergencyAllowedIPRanges = __ctrl
        ' The skin is applied before ID, Width, TextMode and Rows are set, so any of those
        ' properties the skin also sets end up with the values assigned below.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EmergencyAllowedIPRanges"
        ' 950 pixels wide, several times the 300-pixel key boxes on the API tab, so long lists of
        ' ranges stay readable.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(950, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine makes the box render as a textarea, and Rows only takes effect in this mode;
        ' in SingleLine mode the Rows value of 7 would be ignored.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7

        ' Passes an array of the control, Nothing, two integers and a Boolean; in this file the
        ' Boolean is false for every server control and true for every LiteralControl.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56030, 116, false})
        __BuildControlEmergencyAllowedIPRanges = __ctrl
    End Function

    ''' <summary>
    ''' Returns the fixed HTML that ends the IP settings layout: it closes a table cell, row, table,
    ''' fieldset and div in that order, so it must follow the last input in the tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control206() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Each ChrW(13) & ChrW(10) pair is a CR LF line break, and the spaces after it are kept,
        ' so the rendered HTML keeps the indentation of the fragment.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56146, 203, true})
        __BuildControl__control206 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the RadPageView for the allowed-IP tab, stores it in Me.AllowedIPPage and fills it
    ''' with alternating HTML literals and input controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowedIPPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.AllowedIPPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowedIPPage"

        ' Each local for an input carries the number of the literal that follows it, for example
        ' __ctrl__control177__AllowedIPRanges is added just before __ctrl__control177.
        Dim __ctrl__control176 As Global.System.Web.UI.LiteralControl
        Dim __ctrl__control177 As Global.System.Web.UI.LiteralControl
        Dim __ctrl__control177__AllowedIPRanges As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl__control203 As Global.System.Web.UI.LiteralControl
        Dim __ctrl__control203__DeniedIPAuthOption As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl__control204 As Global.System.Web.UI.LiteralControl
        Dim __ctrl__control204__RemoteInactivityTimeout As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl__control205 As Global.System.Web.UI.LiteralControl
        Dim __ctrl__control205__APIAllowedIPRanges As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl__control206 As Global.System.Web.UI.LiteralControl
        Dim __ctrl__control206__EmergencyAllowedIPRanges As Global.System.Web.UI.WebControls.TextBox

        __ctrl__control176 = __BuildControl__control176()
        ' One parser accessor is reused for every child; AddParsedSubObject appends each child, so
        ' reordering the calls below reorders the rendered page and can split the HTML of a
        ' literal from the input it wraps.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl__control176)

        ' The inputs go in this order: AllowedIPRanges, DeniedIPAuthOption,
        ' RemoteInactivityTimeout, APIAllowedIPRanges, EmergencyAllowedIPRanges, each one followed
        ' by the literal that closes its layout and opens the next.
        __ctrl__control177__AllowedIPRanges = __BuildControlAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl__control177__AllowedIPRanges)

        __ctrl__control177 = __BuildControl__control177()
        __parser.AddParsedSubObject(__ctrl__control177)

        __ctrl__control203__DeniedIPAuthOption = __BuildControlDeniedIPAuthOption()
        __parser.AddParsedSubObject(__ctrl__control203__DeniedIPAuthOption)

        __ctrl__control203 = __BuildControl__control203()
        __parser.AddParsedSubObject(__ctrl__control203)

        __ctrl__control204__RemoteInactivityTimeout = __BuildControlRemoteInactivityTimeout()
        __parser.AddParsedSubObject(__ctrl__control204__RemoteInactivityTimeout)

        __ctrl__control204 = __BuildControl__control204()
        __parser.AddParsedSubObject(__ctrl__control204)

        __ctrl__control205__APIAllowedIPRanges = __BuildControlAPIAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl__control205__APIAllowedIPRanges)

        __ctrl__control205 = __BuildControl__control205()
        __parser.AddParsedSubObject(__ctrl__control205)

        ' The emergency ranges box is the last input in the tab; only the closing literal from
        ' __BuildControl__control206 is added after it.
        __ctrl__control206__EmergencyAllowedIPRanges = __BuildControlEmergencyAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl__control206__EmergencyAllowedIPRanges)

        __ctrl__control206 = __BuildControl__control206()
        __parser.AddParsedSubObject(__ctrl__control206)

        ' The page view is passed to the trace call only after all its children have been added.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49149, 7222, false})
        __BuildControlAllowedIPPage = __ctrl
    End Function

    ''' <summary>
    ''' Returns HTML comments marking the end of the IP ranges tab and the start of the API tab;
    ''' they are sent to the browser as part of the page text but render nothing visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control207() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Allowed IP Address Ranges Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of API Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56371, 130, true})
        __BuildControl__control207 = __ctrl
    End Function

    ''' <summary>
    ''' Opens a padded div and a fieldset titled General API Settings, then prints the bold prompt
    ''' about the PreventAuditing parameter; the fieldset stays open until the literal from
    ''' __BuildControl__control216.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control208() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Doubled quotes inside the Visual Basic string become single double-quote characters, so
        ' the output reads style="padding: 10px;".
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">General API Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>Allow the use of the 'PreventAuditing' parameter when retrieving passwords via the API:</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56553, 408, true})
        __BuildControl__control208 = __ctrl
    End Function

    ''' <summary>
    ''' The Value is the string that the radio list's SelectedValue returns when this option is
    ''' picked; the Text is the label shown beside the button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control210() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        __BuildControl__control210 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control211() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        __BuildControl__control211 = __ctrl
    End Function

    ''' <summary>
    ''' Fills the collection passed in, adding Yes before No, so index 0 holds "True" and index 1
    ''' holds "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control209(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl__control210 As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl__control211 As Global.System.Web.UI.WebControls.ListItem

        __ctrl__control210 = __BuildControl__control210()
        __ctrl.Add(__ctrl__control210)

        __ctrl__control211 = __BuildControl__control211()
        __ctrl.Add(__ctrl__control211)

    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No radio list for allowing the PreventAuditing parameter; no item
    ''' is marked selected here, so the selection is left to be set elsewhere.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowPreventAuditing() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AllowPreventAuditing = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowPreventAuditing"
        ' Horizontal layout puts Yes and No on one line after the prompt text from
        ' __BuildControl__control208.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Passes the live Items collection, so the helper adds its two items directly into this
        ' list.
        __BuildControl__control209(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56961, 349, false})
        __BuildControlAllowPreventAuditing = __ctrl
    End Function

    ''' <summary>
    ''' Returns the line break and bold prompt for the Toggle Visibility of Web API IDs menu
    ''' setting, which sits inside the same General API Settings fieldset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control212() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>Enable the 'Toggle Visibility of Web API IDs' menu for users with Modify or Admin rights to the Password List only</strong> (if set to No, all users, regardless of their access rights, will also have access to this menu):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57310, 336, true})
        __BuildControl__control212 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control214() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        __BuildControl__control214 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control215() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        __BuildControl__control215 = __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No to the collection passed in, so index 0 holds "True" and index 1 holds
    ''' "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control213(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl__control214 As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl__control215 As Global.System.Web.UI.WebControls.ListItem

        __ctrl__control214 = __BuildControl__control214()
        __ctrl.Add(__ctrl__control214)

        __ctrl__control215 = __BuildControl__control215()
        __ctrl.Add(__ctrl__control215)

    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No radio list for the Web API IDs menu setting; its items come
    ''' from __BuildControl__control213.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowAPIToggleAdmins() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowAPIToggleAdmins = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowAPIToggleAdmins"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control213(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57646, 300, false})
        __BuildControlShowAPIToggleAdmins = __ctrl
    End Function

    ''' <summary>
    ''' Closes the General API Settings fieldset and opens a fieldset titled Anonymous API Settings
    ''' &amp; Key, ending with the prompt for allowing Anonymous API calls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control216() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The & inside the legend text is written unescaped into the HTML.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Anonymous API Settings & Key</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <strong>Allow users to make calls to the Anonymous API:</strong>&nbsp;(The Anonymous API Requires the use of API Keys - either per Password List API Key, or System Wide API Key below.)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57946, 479, true})
        __BuildControl__control216 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control218() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        __BuildControl__control218 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control219() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        __BuildControl__control219 = __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No to the collection passed in, so index 0 holds "True" and index 1 holds
    ''' "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control217(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl__control218 As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl__control219 As Global.System.Web.UI.WebControls.ListItem

        __ctrl__control218 = __BuildControl__control218()
        __ctrl.Add(__ctrl__control218)

        __ctrl__control219 = __BuildControl__control219()
        __ctrl.Add(__ctrl__control219)

    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No radio list for allowing Anonymous API calls; its items come
    ''' from __BuildControl__control217.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAnonAPIAllowed() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AnonAPIAllowed = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AnonAPIAllowed"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control217(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58425, 343, false})
        __BuildControlAnonAPIAllowed = __ctrl
    End Function

    ''' <summary>
    ''' Opens a two-cell table for the key row; the first cell is 65 pixels wide and 35 pixels high,
    ''' and the fragment ends inside it so Label2 renders there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control220() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <table cellpadding=""0"" cellspacing=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valign=""top"" style=""height: 35px; width: 65px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58768, 238, true})
        __BuildControl__control220 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the bold API Key caption for the Anonymous API key row; Label1 in the Hosts section
    ''' uses the same caption without bold.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = "API Key"
        __ctrl.Font.Bold = true

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59006, 82, false})
        __BuildControlLabel2 = __ctrl
    End Function

    ''' <summary>
    ''' Closes the caption cell and opens the value cell, which holds the key text box and its
    ''' Generate New Key link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control221() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59088, 120, true})
        __BuildControl__control221 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the 300-pixel single-line text box for the anonymous API key; no TextMode is set, so
    ''' it keeps the default single-line mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAPIKey() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKey"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59208, 68, false})
        __BuildControlAPIKey = __ctrl
    End Function

    ''' <summary>
    ''' Adds only a line break and indentation between the key text box and its link button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control222() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59276, 46, true})
        __BuildControl__control222 = __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption text for GenerateNewKeyButton; it has no whitespace of its own, so the
    ''' caption renders exactly as written.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control223() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59398, 16, true})
        __BuildControl__control223 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the link button for a new anonymous API key; its caption comes from the child literal
    ''' rather than from an assignment to Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenerateNewKeyButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewKeyButton"
        ' stLink2 is also the class of GenerateNewHostsKeyButton, so the two Generate New Key
        ' links render alike.
        __ctrl.CssClass = "stLink2"

        Dim __ctrl__control223 As Global.System.Web.UI.LiteralControl

        __ctrl__control223 = __BuildControl__control223()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The caption literal is handed over through AddParsedSubObject, which lets the LinkButton
        ' take it as the link's content.
        __parser.AddParsedSubObject(__ctrl__control223)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59322, 109, false})
        __BuildControlGenerateNewKeyButton = __ctrl
    End Function

    ''' <summary>
    ''' Ends the API key row and closes the table that __BuildControl__control220 opened, then adds
    ''' the QueryString prompt and its note.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control224() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The warning sits right after the button so it is read before a click. The leading &nbsp;
        ' keeps it from running into the button text. The same literal then opens the setting that
        ' keeps API keys out of the QueryString.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <strong>Prevent API Keys being included in the QueryString of the API Method call, instead of in the Header Request:</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    (Note: Specifying the API Keys in the QueryString is less secure than the Header Request)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59431, 644, true})
        __BuildControl__control224 = __ctrl
    End Function

    ''' <summary>
    ''' The PreventAPIKeyQS list puts No first: this item with Value "False" is added before the
    ''' "True" item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control226() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        __BuildControl__control226 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control227() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        __BuildControl__control227 = __ctrl
    End Function

    ''' <summary>
    ''' Adds No before Yes, the reverse of the other lists here, so for PreventAPIKeyQS index 0
    ''' means "False" and index 1 means "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control225(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl__control226 As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl__control227 As Global.System.Web.UI.WebControls.ListItem

        __ctrl__control226 = __BuildControl__control226()
        __ctrl.Add(__ctrl__control226)

        __ctrl__control227 = __BuildControl__control227()
        __ctrl.Add(__ctrl__control227)

    End Sub

    ''' <summary>
    ''' Builds the horizontal radio list for keeping API keys out of the QueryString; it shows No
    ''' before Yes because of __BuildControl__control225.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPreventAPIKeyQS() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.PreventAPIKeyQS = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventAPIKeyQS"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control225(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60075, 308, false})
        __BuildControlPreventAPIKeyQS = __ctrl
    End Function

    ''' <summary>
    ''' Closes the Anonymous API fieldset and opens a fieldset titled Windows Integrated API
    ''' Settings with a padded div inside it; the trailing &amp;nbsp; separates the prompt from the
    ''' Img1 icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control228() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                               " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Windows Integrated API Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                               <strong>Allow users to make calls to the Windows Integrated API:</strong>&nbsp;(The Windows Integrated API does not use API Keys, instead the calling script must pass the authenticated user)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  &nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60383, 548, true})
        __BuildControl__control228 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the 16-pixel information icon next to the Windows Integrated API prompt; its tooltip
    ''' points to the Feature Access screen for limiting which users may call this API.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImg1() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.Img1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Img1"
        ' src and style are set as raw attributes through IAttributeAccessor, so they are written
        ' to the tag as given and not through ImageUrl or the Style collection.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        __ctrl.ToolTip = "When this option is enabled, you can further restrict which users are allowed to make calls to this API on the Feature Access screen."
        ' The negative bottom margin of -2px lowers the icon slightly to line it up with the text
        ' beside it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60931, 303, false})
        __BuildControlImg1 = __ctrl
    End Function

    ''' <summary>
    ''' Adds a line break so the Windows Integrated API radio list starts below the prompt and icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control229() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61234, 75, true})
        __BuildControl__control229 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control231() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        __BuildControl__control231 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control232() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        __BuildControl__control232 = __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No to the collection passed in, so index 0 holds "True" and index 1 holds
    ''' "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control230(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl__control231 As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl__control232 As Global.System.Web.UI.WebControls.ListItem

        __ctrl__control231 = __BuildControl__control231()
        __ctrl.Add(__ctrl__control231)

        __ctrl__control232 = __BuildControl__control232()
        __ctrl.Add(__ctrl__control232)

    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No radio list for allowing Windows Integrated API calls; its items
    ''' come from __BuildControl__control230.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlWinAPIAllowed() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.WinAPIAllowed = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WinAPIAllowed"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control230(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61309, 342, false})
        __BuildControlWinAPIAllowed = __ctrl
    End Function

    ''' <summary>
    ''' Closes the padded div and the Windows Integrated fieldset, opens a fieldset titled Hosts API
    ''' Key with its explanation, and opens a key table whose first cell is 65 pixels wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control233() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                              </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Hosts API Key</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             By creating a Hosts API Key below, you can create/delete Hosts records via the API.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <table cellpadding=""0"" cellspacing=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61651, 598, true})
        __BuildControl__control233 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the API Key caption for the Hosts key row; unlike Label2, no bold font is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label1"
        __ctrl.Text = "API Key"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62249, 65, false})
        __BuildControlLabel1 = __ctrl
    End Function

    ''' <summary>
    ''' Closes the Hosts caption cell and opens the value cell for HostsAPIKey and its link button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control234() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62314, 112, true})
        __BuildControl__control234 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the 300-pixel single-line text box for the Hosts API key, the same size as APIKey.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHostsAPIKey() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HostsAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsAPIKey"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62426, 73, false})
        __BuildControlHostsAPIKey = __ctrl
    End Function

    ''' <summary>
    ''' Adds a line break and indentation between the Hosts key text box and its link button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control235() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62499, 42, true})
        __BuildControl__control235 = __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption text for GenerateNewHostsKeyButton, the same words as the anonymous key
    ''' link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control236() As System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62622, 16, true})
        __BuildControl__control236 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the link button for a new Hosts API key; both links share a caption and CSS class, so
    ''' only the ID GenerateNewHostsKeyButton tells their postbacks apart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenerateNewHostsKeyButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewHostsKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewHostsKeyButton"
        __ctrl.CssClass = "stLink2"

        Dim __ctrl__control236 As Global.System.Web.UI.LiteralControl

        __ctrl__control236 = __BuildControl__control236()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' As with GenerateNewKeyButton, the caption literal is the only child and becomes the
        ' link's content.
        __parser.AddParsedSubObject(__ctrl__control236)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62541, 114, false})
        __BuildControlGenerateNewHostsKeyButton = __ctrl
    End Function

End Class
End Namespace
