' Builds, in code, part of the system settings page's control tree. It covers the Check For
' Updates tab view, with its update-interval combo box and build-alert audience radio list, and
' the start of the email options content, with failed-login alert choices, sender choice,
' threshold text boxes and access-request recipient combo boxes. Each container builder creates
' its control, stores it in the matching page field, applies the page skin and sets fixed
' properties. It then fills its items through a helper that calls one small factory per item in
' display order. Literal controls carry the HTML between controls, so the order children are added
' is the order they render. RadComboBoxItem, LiteralControl and container builders end by passing
' a five-slot trace array to __PageInspector_SetTraceData; ListItem factories and collection
' fillers do not.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the last item of the update-interval list, shown as "Every 30 Days" with value "30".
    ''' The value is the day count as text, so code reading the selected value gets a string that
    ''' must be parsed before any arithmetic.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' ApplyStyleSheetSkin runs before Text and Value are set, so these explicit values win
        ' over anything the page's stylesheet theme supplies for this control type. The same order
        ' is kept in every builder here.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Every 30 Days"
        item.Value = "30"
        ' New Object(4) allocates five slots, index 0 through 4, because a Visual Basic array
        ' bound gives the upper index, not the length. Every slot is filled before the call below.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 138359
        traceData(3) = 59
        traceData(4) = False
        ' Hands the item and the fixed numbers to the page's trace hook. The numbers are constants
        ' and never depend on runtime state. DebuggerNonUserCode on these builders makes the
        ' debugger step over them.
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Fills the interval combo box's item collection. The four factories run in this order, so
    ''' items appear as returned by 554, 555, 556, then 557 (the 30-day entry). Adding or moving an
    ''' option means changing the call order here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control553(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control554()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control555()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control556()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control557()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Creates the CheckForNewUpdates combo box placed on the Check For Updates tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckForNewUpdates() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The page field is set before any configuration, so page code that reads
        ' CheckForNewUpdates works on the same object that is later added to the tab view.
        Me.CheckForNewUpdates = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "CheckForNewUpdates"
        ' Skin "Metro" is set after the themed skin is applied, so this explicit skin name is the
        ' one kept.
        comboBox.Skin = "Metro"
        ' 225.0R is a Double literal. The Unit gives a fixed 225-pixel width, the same as the
        ' other combo boxes on this page.
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Width = width
        ' IAttributeAccessor writes a raw style attribute, separate from the Width property, so
        ' the 10px top padding is rendered as written.
        DirectCast(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' comboBox.Items is passed directly, so the filler adds its items straight into this box
        ' rather than into a copy.
        Me.__BuildControl__control553(comboBox.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 137904
        traceData(3) = 592
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    ''' <summary>
    ''' Returns the HTML between the interval combo box and the build-alert radio list: two line
    ''' breaks and the bold "Show new build alerts to:" label. LiteralControl renders its text as
    ''' is, so the markup is emitted without encoding; the CRLFs and spaces only shape the page
    ''' source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control558() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Show new build alerts to:</strong>&nbsp;" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 138496
        traceData(3) = 130
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' The first audience option, value "0", is marked Selected, so the radio list starts with "All
    ''' Users of Passwordstate" chosen unless page code picks another.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control560() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "All Users of Passwordstate"
        Return item
    End Function

    ''' <summary>
    ''' Second audience option, value "1". It is not preselected, so exactly one item in this list
    ''' starts selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control561() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "Only Security Administrators"
        Return item
    End Function

    ''' <summary>
    ''' Adds the two audience options in value order, "0" then "1". Because the list renders
    ''' horizontally, this is also their left-to-right order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control559(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control560()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control561()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Creates the ShowNewBuildsTo radio list, stores it in the page field before configuring it,
    ''' and lays its options side by side through RepeatDirection.Horizontal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowNewBuildsTo() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowNewBuildsTo = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowNewBuildsTo"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control559(radioList.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 138626
        traceData(3) = 330
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    ''' <summary>
    ''' Closing markup for the Check For Updates content: two breaks and a closing div tag. It must
    ''' stay the last child of the tab view; added earlier, it would close the div before the radio
    ''' list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control562() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                 </div>" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 138956
        traceData(3) = 79
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the Check For Updates tab view from five children in fixed order: the opening
    ''' literal from __BuildControl__control552, the interval combo box, the label literal, the
    ''' audience radio list and the closing literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckUpdatesPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.CheckUpdatesPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "CheckUpdatesPage"
        ' The opening literal is built first, but nothing is added until the parser accessor
        ' exists. Each later child is built just before it is added, so build order and add order
        ' match.
        Dim literal1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control552()
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox
        Dim literal2 As Global.System.Web.UI.LiteralControl
        Dim radioList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim literal3 As Global.System.Web.UI.LiteralControl
        ' Children go in through IParserAccessor.AddParsedSubObject, the same entry the page
        ' parser uses, so the tab view decides how each child is stored. Add order equals render
        ' order.
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(literal1)
        ' The combo box and radio list builders also set their page fields, so once this method
        ' returns, CheckForNewUpdates and ShowNewBuildsTo both point at controls inside this view.
        comboBox = Me.__BuildControlCheckForNewUpdates()
        parser.AddParsedSubObject(comboBox)
        literal2 = Me.__BuildControl__control558()
        parser.AddParsedSubObject(literal2)
        radioList = Me.__BuildControlShowNewBuildsTo()
        parser.AddParsedSubObject(radioList)
        literal3 = Me.__BuildControl__control562()
        parser.AddParsedSubObject(literal3)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 137126
        traceData(3) = 1931
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return pageView
    End Function

    ''' <summary>
    ''' Plain text placed between the two tab sections: two HTML comments marking the end of the
    ''' update tab and the start of the email options tab. Browsers do not display them, but they
    ''' appear in the page source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control563() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Check For Updates Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Email Options Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 139057
        traceData(3) = 132
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Opens the email options content with a padded div and the bold label for the failed-login
    ''' alert question. Its text notes that both web site and mobile client sign-ins count.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control564() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    <strong>Send email alerts to Security Administrators (who have User Accounts role) for Failed Login Attempts</strong>&nbsp;(Applies to Web Site and Mobile Client authentication attempts):<br />" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 139247
        traceData(3) = 316
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Yes option whose value is the string "True". Boolean.Parse accepts that text, so the
    ''' selected value converts to a Boolean directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control566() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option with value "False", the counterpart of the Yes value, so both choices parse the
    ''' same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control567() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes before No; with horizontal layout, Yes renders on the left.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control565(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control566()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control567()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Creates FailedLoginAttemptsAlert as a horizontal Yes/No list. Neither option sets Selected,
    ''' so unlike ShowNewBuildsTo, this list starts with no choice until page code selects one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFailedLoginAttemptsAlert() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.FailedLoginAttemptsAlert = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "FailedLoginAttemptsAlert"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control565(radioList.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 139563
        traceData(3) = 281
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the sender choice used by self-destruct messages and emailed permalinks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control568() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>With the Self Destruct Message feature, and Emailing Permalinks, send these emails via the Email Address of</strong>:<br />" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 139844
        traceData(3) = 234
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Value "True" picks the signed-in user's address as the sender, as the option text states.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control570() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "The user who is logged into Passwordstate"
        Return item
    End Function

    ''' <summary>
    ''' Value "False" picks the mailbox account settings shown on this page as the sender.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control571() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "The mailbox account settings you see below on this page"
        Return item
    End Function

    ''' <summary>
    ''' Adds the signed-in user option first, then the mailbox option.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control569(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control570()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control571()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Creates SendSelfDestructFromUser with the same "True"/"False" value scheme as the
    ''' failed-login list and, again, no preselected item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendSelfDestructFromUser() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SendSelfDestructFromUser = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "SendSelfDestructFromUser"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control569(radioList.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 140078
        traceData(3) = 372
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the failed-login threshold, followed by a div with 10px top padding that wraps the
    ''' two threshold text boxes. The literal from __BuildControl__control574 closes that div. The
    ''' label's text says a count of 0 turns the threshold off, and then every failed login sends
    ''' mail when alerts are set to Yes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control572() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Only send Failed Login Attempt email alerts to Security Administrators if the following conditions are met - set Failed Login Count to 0 to disable</strong> (disabling this option means every failed login attempt will send an email if the setting above is set to Yes):<br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 140450
        traceData(3) = 439
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the failed-login count box. Together with the next literal, the time box and the
    ''' "Minute(s)" literal, it reads as one sentence: values 5 and 10 render as "5 Failed Login
    ''' Attempts, in the past 10 Minute(s)".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFailedLoginThresholdCount() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdCount = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "FailedLoginThresholdCount"
        ' MaxLength 4 is rendered as the input's maxlength, so the browser stops typing at four
        ' characters, for example 9999 at most. The setting does not check the posted text itself.
        textBox.MaxLength = 4
        ' Uses the same 30-pixel width as all four threshold boxes, so they line up in the form.
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 140889
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Joining text between the count and time boxes. The leading CRLF and spaces collapse to a
    ''' single space in the browser, which keeps the number apart from the words.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Failed Login Attempts, in the past" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 140989
        traceData(3) = 80
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the failed-login time window box, whose unit is given by the "Minute(s)" literal
    ''' after it. It has the same four-character limit and width as the count box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFailedLoginThresholdTime() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdTime = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "FailedLoginThresholdTime"
        textBox.MaxLength = 4
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 141069
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the failed-login div after "Minute(s)", then opens the next section. That section
    ''' holds the label for excessive view, copy or export events from one user and a new padded div
    ''' for its two boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                     <strong>Alert Security Administrators if there are an excessive number of events (from a single user) for Viewing, Copying or Exporting Passwords. Alert if the following condition is met:</strong><br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 141168
        traceData(3) = 420
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the event-count box for the excessive-events rule. With the minute box, values 20
    ''' and 5 render as "20 Events are detected within 5 Minute(s)".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcessiveEvents() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ExcessiveEvents = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ExcessiveEvents"
        textBox.MaxLength = 4
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 141588
        traceData(3) = 90
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Joining text between the event count box and its minute window box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Events are detected within" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 141678
        traceData(3) = 72
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the minute window for excessive events, with the same four-character limit and
    ''' 30-pixel width as the other threshold boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcessiveMinutes() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ExcessiveMinutes = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ExcessiveMinutes"
        textBox.MaxLength = 4
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 141750
        traceData(3) = 91
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the excessive-events div after "Minute(s)" and labels the next combo box. That box
    ''' chooses which Security Administrators also get access requests that go to Password List
    ''' Administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & "                        " & vbCrLf & "                    <strong>When users 'Request Access' to Passwords or Password Lists, in addition to emailing the request to Password List Administrators, also email it to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 141841
        traceData(3) = 432
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' "Do Not Send To Any" option, value "0", with a thumbs-down icon. The ~ in ImageUrl is
    ''' resolved against the application root, so the path holds wherever the page sits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control578() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Send To Any"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142458
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Value "1" option that sends to all Security Administrators, shown with a thumbs-up icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142592
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' "Password Lists" option. Its value "PL" is text, unlike the numeric "0" and "1" beside it,
    ''' so code reading this box cannot treat every value as a number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control580() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142733
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Adds the three recipient options in the order 0, 1, PL.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control577(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control578()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control579()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control580()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Creates SendAccessRequestsToSecurityAdmins with the same Metro skin, 225-pixel width and raw
    ''' padding style as CheckForNewUpdates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendAccessRequestsToSecurityAdmins() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.SendAccessRequestsToSecurityAdmins = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SendAccessRequestsToSecurityAdmins"
        comboBox.Skin = "Metro"
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Width = width
        DirectCast(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control577(comboBox.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 142273
        traceData(3) = 642
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    ''' <summary>
    ''' Label for the fallback recipients, used when a Password List has no Administrators assigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>When users 'Request Access' to Passwords or Password Lists, if there are no Administrators assigned to the Password List, email the request to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 142915
        traceData(3) = 355
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' A separate "All Security Administrators" item, value "1", for the fallback box. It repeats
    ''' __BuildControl__control579 because a control instance can sit in only one collection, so
    ''' each combo box needs its own item objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control583() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143441
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Separate "Password Lists" item with value "PL" for the fallback box, for the same
    ''' single-owner reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control584() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143582
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Only two options here, "1" then "PL". There is no "0" choice, so this box offers no way to
    ''' pick no recipients.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control582(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control583()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control584()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Creates SendAccessRequestsTo, styled and sized like the other combo boxes on this page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendAccessRequestsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.SendAccessRequestsTo = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SendAccessRequestsTo"
        comboBox.Skin = "Metro"
        Dim width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Width = width
        DirectCast(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control582(comboBox.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 143270
        traceData(3) = 494
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    ''' <summary>
    ''' Label for export alerts sent to Security Administrators who hold a chosen role.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control585() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Send email alerts to Security Administrators (with the following role) when passwords are exported:</strong>&nbsp;<br />" & vbCrLf & "                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 143764
        traceData(3) = 217
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' "Do Not Send Alerts" option, value "0", with the same thumbs-down icon as the other "none"
    ''' choice on this page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control587() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Send Alerts"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144160
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

End Class
End Namespace
