' Builds one stretch of the system-settings page's control tree: the two-factor settings sections
' for AuthAnvil, Duo Security and SafeNet, followed by the email temporary pin code and
' ScramblePad pin length sections. Each input builder creates one control, stores it in the page
' field of the same name so page code can read and set it, applies the page's stylesheet skin,
' sets its ID and fixed properties, records trace data, and returns it. Literal builders return
' raw HTML fragments that open a fieldset, table row or cell before an input and close it after
' the input. Those fragments only form valid markup when the pieces are added to their parent in
' ascending control-number order, with each input placed between its neighbouring literals. Each
' Yes/No radio list gets its two items from a helper Sub that fills the list's Items collection
' from two item builders.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the HTML that closes the preceding section's div and fieldset, then opens the
    ''' AuthAnvil fieldset with its help text and table. It ends inside an open td, so the URL text
    ''' box that comes next renders in that cell, and the next literal must close it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control435() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("                    " & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & "                                                                " & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">AuthAnvil Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Specify your AuthAnvil Web Services URL and SiteID here:</strong> (the AuthAnvil URL is generally in the format of https://yourFullyQualifiedDomain.com/AuthAnvil/sas.asmx)" & vbCrLf & "                            <br /><br />" & vbCrLf & "                                <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil URL</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>")
        ' Passes the new control and fixed values to the page inspector trace hook before
        ' returning it. Every literal builder in this class passes True as the last element and
        ' every input builder passes False; the item builders make no such call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109363, 923, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the AuthAnvil URL text box and publishes it through the AuthAnvilURL field. The field
    ''' is how page code reaches the box, to read the entered URL on postback or to fill in a stored
    ''' one before rendering.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthAnvilURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' The field is assigned before any property is set, so the field and the returned control
        ' are the same instance from the start.
        Me.AuthAnvilURL = __ctrl
        ' The skin is applied first, so the ID, MaxLength, Width and Text set below take
        ' precedence over any values the page's stylesheet theme supplies for a TextBox.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The posted form key for this box derives from this ID. Renaming it means the entered
        ' value no longer arrives under the name the AuthAnvilURL control looks for.
        __ctrl.ID = "AuthAnvilURL"
        ' MaxLength renders as the input's maxlength attribute, so the 100-character limit is
        ' applied by the browser. The server reads whatever text is posted.
        __ctrl.MaxLength = 100
        ' 300.0R is a Double literal, and with UnitType.Pixel the box renders with a 300px width
        ' style. The other inputs in the AuthAnvil and Duo tables use the same width.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box starts empty. Any saved URL has to be assigned to Text after this builder runs
        ' in order to appear on the page.
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110286, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the URL cell and row, then opens the SiteID row with its label. It leaves the value
    ''' td open for the SiteID box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control436() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110384, 233, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the AuthAnvil SiteID text box, published through AuthAnvilSiteID. It uses the same
    ''' skin-first order, 100-character limit, 300px width and empty start as the URL box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthAnvilSiteID() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.AuthAnvilSiteID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilSiteID"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110617, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the SiteID cell, row and table and writes the heading for the auto-populate choice.
    ''' The trailing whitespace is where the auto-populate radio list renders, so that list must be
    ''' added right after this literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control437() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Auto-populate the AuthAnvil Username field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110718, 331, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Yes item for the AuthAnvil auto-populate list. Selected True makes Yes the
    ''' default choice on first render. The value strings "True" and "False" are the forms
    ''' Boolean.Parse accepts, so the list's SelectedValue can round-trip a Boolean setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control439() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the No item for the AuthAnvil auto-populate list. It leaves Selected unset, so Yes is
    ''' the only item marked selected in this list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control440() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the given Items collection with Yes first and then No. This order fixes the
    ''' left-to-right rendering and puts Yes at index 0 and No at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control438(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control439()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control440()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the AuthAnvil auto-populate radio list and publishes it through
    ''' AuthAnvilUsernameAutoPop. Its two items give page code a "True" or "False" SelectedValue,
    ''' and the list defaults to "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthAnvilUsernameAutoPop() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AuthAnvilUsernameAutoPop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilUsernameAutoPop"
        ' Horizontal repeat direction renders Yes and No side by side on one line under the
        ' heading, rather than one per row.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Passes the list's own Items collection, so the helper fills this list in place and
        ' nothing is returned.
        Me.__BuildControl__control438(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111049, 325, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes line breaks and the heading for the AuthAnvil read-only choice. Its trailing
    ''' whitespace precedes the read-only radio list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control441() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the AuthAnvil Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111374, 219, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Yes item for the AuthAnvil read-only list. Unlike the auto-populate Yes item, it
    ''' is not selected, so this list defaults to No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control443() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the No item for the AuthAnvil read-only list. Selected True makes "False" the initial
    ''' SelectedValue.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control444() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes and then No, the same order as the auto-populate list, so index 0 means Yes in both
    ''' AuthAnvil lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control442(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control443()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control444()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the AuthAnvil read-only radio list and publishes it through
    ''' AuthAnvilUsernameReadOnly. It is laid out horizontally and starts with No selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthAnvilUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AuthAnvilUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilUsernameReadOnly"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control442(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111593, 326, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the AuthAnvil div and fieldset and opens the Duo Security fieldset with its intro
    ''' text and table. It leaves the Integration Key td open for the next text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control445() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Duo Security Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Enter your Duo Security Authentication API settings below." & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Integration Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111919, 733, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Duo integration key text box, published through DuoIntegrationKey. Unlike the
    ''' secret key box, it renders as ordinary visible text with no autocomplete setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDuoIntegrationKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DuoIntegrationKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoIntegrationKey"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112652, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the integration key cell and row and opens the Secret Key row. Its value td stays
    ''' open across three pieces: the secret key box, a whitespace literal and the toggle button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control446() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112755, 233, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Duo secret key box, published through DuoSecretKey. It is the only text box in
    ''' this stretch rendered as a password input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDuoSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DuoSecretKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoSecretKey"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' In password mode the box renders as type="password", and its Text is not written back
        ' into the rendered value attribute. Because of this, a key set into Text by page code
        ' does not show in the page, and the box comes back empty after a postback.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.Text = ""
        ' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute set on the next
        ' line both ask the browser not to remember or offer the entered key.
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ' The attribute is set through IAttributeAccessor, which adds it to the control's
        ' attribute collection so it is written as given on the rendered input.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112988, 165, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Supplies the line break and indentation between the secret key box and the toggle button.
    ''' Both sit inside the same table cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control447() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113153, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the image button beside the secret key box, published through
    ''' ToggleDuoSecretKeyButton. Its tooltip says it toggles visibility. Clicking it posts the form
    ''' back, and this builder attaches no click handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlToggleDuoSecretKeyButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        Me.ToggleDuoSecretKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ToggleDuoSecretKeyButton"
        ' The leading ~ is resolved against the application root when the image URL is rendered,
        ' so the image path does not depend on this page's folder depth.
        __ctrl.ImageUrl = "~/images/zoomin.png"
        ' AbsMiddle vertically centres the icon against the neighbouring text box on the same
        ' line.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "Click to toggle visibility"
        ' With CausesValidation False, a click posts back without running page validators.
        ' Toggling therefore still works while other fields on the page hold invalid input.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113195, 180, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the secret key cell and row and opens the API HostName row. Its value td is left open
    ''' for the host name box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control448() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>API HostName</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113375, 273, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Duo API host name text box, published through DuoAPIHostName. It has the same
    ''' 100-character, 300px layout and empty start as the other Duo inputs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDuoAPIHostName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DuoAPIHostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoAPIHostName"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113648, 100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the host name cell, row and Duo table and writes the heading for the Duo read-only
    ''' choice. The Duo section has no auto-populate question, so only one radio list follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                             <br /> " & vbCrLf & "                            <strong>Make the Duo Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113748, 335, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Yes item for the Duo read-only list. It is selected, so Duo's read-only setting
    ''' defaults to Yes while the AuthAnvil and SafeNet read-only lists default to No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the unselected No item for the Duo read-only list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control452() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes and then No, keeping index 0 as Yes, as in every other list in this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control450(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control451()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control452()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the Duo read-only radio list and publishes it through DuoUsernameReadOnly. It is
    ''' horizontal and starts with "True" as its SelectedValue.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDuoUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.DuoUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoUsernameReadOnly"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control450(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114083, 320, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Duo div and fieldset and opens the SafeNet fieldset with the auto-populate
    ''' heading. The SafeNet section holds no text boxes, only the two radio lists that follow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control453() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                         </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">SafeNet Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Auto-populate the SafeNet UserName field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114403, 510, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Yes item for the SafeNet auto-populate list. It is selected by default, matching
    ''' the AuthAnvil auto-populate list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control455() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the unselected No item for the SafeNet auto-populate list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control456() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the SafeNet auto-populate list with Yes and then No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control454(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control455()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control456()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the SafeNet auto-populate radio list and publishes it through SafeNetUsernameAutoPop.
    ''' It is horizontal and defaults to "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSafeNetUsernameAutoPop() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SafeNetUsernameAutoPop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SafeNetUsernameAutoPop"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control454(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114913, 323, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes line breaks and the heading for the SafeNet read-only choice. The read-only list
    ''' renders right after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the SafeNet UserName field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115236, 217, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Yes item for the SafeNet read-only list. It is left unselected, so No becomes the
    ''' default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the No item for the SafeNet read-only list, selected so the initial SelectedValue is
    ''' "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the SafeNet read-only list with Yes and then No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control458(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control459()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control460()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the SafeNet read-only radio list and publishes it through SafeNetUsernameReadOnly. It
    ''' is horizontal and defaults to No, like its AuthAnvil counterpart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSafeNetUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SafeNetUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SafeNetUsernameReadOnly"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control458(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115453, 324, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the SafeNet div and fieldset and opens the email temporary pin code fieldset. This
    ''' section uses no table; the length label is written inline, and the length box follows it on
    ''' the same line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control461() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Email Temporary Pin Code Settings</legend>" & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        Please specify appropriate settings below for when one of the Email Temporary Pin Code authentication options are used." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115777, 618, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the pin code length text box, published through TempPinCodeLength. The control
    ''' accepts any text up to 100 characters and applies no numeric format of its own, so a number
    ''' is only obtained by parsing Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTempPinCodeLength() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.TempPinCodeLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TempPinCodeLength"
        __ctrl.MaxLength = 100
        ' At 70px this box is narrower than the 300px boxes above, sized for a short number rather
        ' than a key or URL.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(70.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116395, 102, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds two line breaks and the label for the expiry in minutes. The expiry box renders inline
    ''' after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Expires in Minutes(s)</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116497, 150, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the pin code expiry text box, published through TempPinCodeExpires. It has the same
    ''' 70px width, 100-character limit and empty start as the length box, and it holds minutes as
    ''' plain text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTempPinCodeExpires() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.TempPinCodeExpires = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TempPinCodeExpires"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(70.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116647, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the email pin code div and fieldset and opens the ScramblePad fieldset with its
    ''' explanation. It ends with the minimum-length label, after which the last text box renders.
    ''' The div and fieldset it opens are closed by markup after this builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />                   " & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">ScramblePad Pin Length</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            If you have chosen to use ScramblePad Authentication, please specify the minimum length of the Pin Number to be used." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Minimum ScramblePad Pin Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116750, 659, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ScramblePad minimum pin length box, published through ScramblePadMinPinLength. It
    ''' is the only text box in this stretch that starts with a non-empty value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScramblePadMinPinLength() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.ScramblePadMinPinLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ScramblePadMinPinLength"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(70.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The default is the string "4", so numeric use requires parsing Text. A value assigned by
        ' page code after this builder runs replaces it before rendering.
        __ctrl.Text = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117409, 109, False})
        Return __ctrl
    End Function
End Class
End Namespace
