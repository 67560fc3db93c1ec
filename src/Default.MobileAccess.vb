' Builds part of an administrative settings page's control tree: the last setting of the
' Miscellaneous tab, the tab's page view that gathers all its controls, and the opening settings
' of the Mobile Access tab. Each builder creates one control or list item, applies the page's
' stylesheet skin when the object is a control, sets its fixed properties, registers a trace array
' and returns the object. Container builders call their child builders and attach the results in a
' fixed sequence, and that sequence is the render order. Server controls are also stored in the
' page's own fields, so later page code holds the same instance.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the static HTML placed just before the permalink email-visibility choice: line
    ''' breaks, indentation and a bold caption. LiteralControl writes its text to the response
    ''' exactly as given, without encoding, so any markup edited in this string reaches the browser
    ''' unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control740() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                                          " & vbCrLf & "                    <strong>On the Permalink screens, allow the following types of user roles to see the list of email address stored in Passwordstate:</strong><br />" & vbCrLf & "                    ")
        ' New Object(4) declares an upper bound of 4, so the array has five slots, 0 to 4. Every
        ' builder in this file fills them the same way: the built object, Nothing, two integer
        ' constants, then a Boolean. That Boolean is True for the literal HTML fragments and False
        ' for the server controls and combo items here. New builders should keep this shape.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171680
        traceData(3) = 271
        traceData(4) = True
        ' The trace array is passed on only after the control is fully configured. It references
        ' the same instance that is returned, not a copy.
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' ListItem is not a Control, so unlike the combo items further down it gets no skin and no
    ''' trace call. It only carries a value string and a caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control742() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        ' The value is the text "False", so a selection of this option reads back as that string.
        ' Boolean.Parse or CBool turns it into the Boolean False.
        item.Value = "False"
        item.Text = "All Users"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control743() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        ' This is the counterpart of control742 and carries the opposite flag string, "True".
        item.Value = "True"
        item.Text = "Just Security Administrators"
        Return item
    End Function

    ''' <summary>
    ''' Fills the given collection in call order, so "All Users" gets index 0 and "Just Security
    ''' Administrators" gets index 1. The values here run "False" then "True", the reverse of the
    ''' Yes/No lists below. Code that selects by index instead of by value would therefore pick
    ''' opposite flags across these lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control741(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control742()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control743()
        __ctrl.Add(secondItem)
    End Sub

    '''<summary>
    '''Control BuildControlHideEmailsInPermalinks.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideEmailsInPermalinks() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the two-option radio list for email visibility on permalink screens. The instance
        ' is stored in the page field before any property is set, so the field and the returned
        ' object are one object throughout.
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.HideEmailsInPermalinks = ctrl
        ' The stylesheet skin is applied first, so the ID and layout assigned afterwards override
        ' any values the skin sets for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID becomes part of the name the posted selection arrives under. Changing it changes
        ' how the value is located on postback.
        ctrl.ID = "HideEmailsInPermalinks"
        ' Horizontal lays the two options side by side on one row instead of stacking them
        ' vertically.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are added through the list's own Items collection. No item is marked as selected
        ' here, so on its own the list renders with neither option checked.
        Me.__BuildControl__control741(ctrl.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171951
        traceData(3) = 311
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control744() As Global.System.Web.UI.LiteralControl
        ' Emits the closing div tag after the last Miscellaneous setting. It has to stay the final
        ' child added to the page view so that every setting renders inside that div.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172262
        traceData(3) = 45
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    '''<summary>
    '''Control MiscellaneousPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView

        ' Assembles the Miscellaneous tab as a Telerik RadPageView. Children are attached through
        ' IParserAccessor.AddParsedSubObject, the path the page parser itself uses, and they
        ' render in exactly the order they are added. Each literal supplies the caption and layout
        ' HTML that surround the setting control next to it.
        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The field is assigned before any child is built, so the page already references this
        ' view while its contents are still being filled.
        Me.MiscellaneousPage = ctrl
        ' The view is skinned before its ID is set and before children are attached. As with the
        ' other controls, explicit assignments after this call win over the skin's values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MiscellaneousPage"
        Dim literal1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control668()
        ' A single IParserAccessor reference is cast once and reused for every add. The view
        ' itself is the target each time.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' Literal and control builders alternate from here on: literal1, then localeCombo, then
        ' literal2, and so on. Moving a control's add without its neighbouring literals would
        ' separate a setting from its caption in the rendered page.
        parser.AddParsedSubObject(literal1)
        Dim localeCombo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlLocaleComboBox()
        parser.AddParsedSubObject(localeCombo)
        Dim literal2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control669()
        parser.AddParsedSubObject(literal2)
        Dim inactivityTimeoutBox As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlInactivityTimeout()
        parser.AddParsedSubObject(inactivityTimeoutBox)
        Dim literal3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control670()
        parser.AddParsedSubObject(literal3)
        Dim siteUrlBox As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSiteURL()
        parser.AddParsedSubObject(siteUrlBox)
        Dim literal4 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control671()
        parser.AddParsedSubObject(literal4)
        Dim forceSslList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlForceSSL()
        parser.AddParsedSubObject(forceSslList)
        Dim literal5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control675()
        parser.AddParsedSubObject(literal5)
        Dim recentActivityList As Global.System.Web.UI.WebControls.CheckBoxList = Me.__BuildControlShowRecentActivityGridTo()
        parser.AddParsedSubObject(recentActivityList)
        Dim literal6 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control682()
        parser.AddParsedSubObject(literal6)
        Dim nodeAnimationBox As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlNodeAnimationCount()
        parser.AddParsedSubObject(nodeAnimationBox)
        Dim literal7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control683()
        parser.AddParsedSubObject(literal7)
        Dim complianceRetriesBox As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPasswordGenComplianceRetries()
        parser.AddParsedSubObject(complianceRetriesBox)
        Dim literal8 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control684()
        parser.AddParsedSubObject(literal8)
        Dim maxReportSizeCombo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlMaxReportSize()
        parser.AddParsedSubObject(maxReportSizeCombo)
        Dim literal9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control698()
        parser.AddParsedSubObject(literal9)
        ' The image is one more child in the same ordered sequence. It sits between the maximum
        ' report size combo and the bad-password matching list.
        Dim image As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage1()
        parser.AddParsedSubObject(image)
        Dim literal10 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control699()
        parser.AddParsedSubObject(literal10)
        Dim regExMatchingList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlUseRegExMatchingBadPasswords()
        parser.AddParsedSubObject(regExMatchingList)
        Dim literal11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control703()
        parser.AddParsedSubObject(literal11)
        Dim sortNavTreeList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSortNavTree()
        parser.AddParsedSubObject(sortNavTreeList)
        Dim literal12 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control707()
        parser.AddParsedSubObject(literal12)
        Dim urlIconList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowIconForURLFields()
        parser.AddParsedSubObject(urlIconList)
        Dim literal13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control711()
        parser.AddParsedSubObject(literal13)
        Dim allowDocumentsList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowDocuments()
        parser.AddParsedSubObject(allowDocumentsList)
        Dim literal14 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control715()
        parser.AddParsedSubObject(literal14)
        Dim hidePrivPasswordsList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlHidePrivAccountPasswords()
        parser.AddParsedSubObject(hidePrivPasswordsList)
        Dim literal15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control719()
        parser.AddParsedSubObject(literal15)
        Dim restrictPrivPermsList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlRestrictPrivAccountPerms()
        parser.AddParsedSubObject(restrictPrivPermsList)
        Dim literal16 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control723()
        parser.AddParsedSubObject(literal16)
        Dim purgeDiscoveryBox As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPurgeDiscoveryHistory()
        parser.AddParsedSubObject(purgeDiscoveryBox)
        Dim literal17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control724()
        parser.AddParsedSubObject(literal17)
        Dim maxDocumentSizeCombo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlMaxDocumentSize()
        parser.AddParsedSubObject(maxDocumentSizeCombo)
        Dim literal18 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control735()
        parser.AddParsedSubObject(literal18)
        Dim documentTypesBox As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAllowedDocumentTypes()
        parser.AddParsedSubObject(documentTypesBox)
        Dim literal19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control736()
        parser.AddParsedSubObject(literal19)
        Dim guidedTourList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlDisableGuidedTour()
        parser.AddParsedSubObject(guidedTourList)
        ' literal20 carries the permalink caption, hideEmailsList is that setting, and literal21
        ' closes the tab's div. These last three adds must stay in this order.
        Dim literal20 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control740()
        parser.AddParsedSubObject(literal20)
        Dim hideEmailsList As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlHideEmailsInPermalinks()
        parser.AddParsedSubObject(hideEmailsList)
        Dim literal21 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control744()
        parser.AddParsedSubObject(literal21)
        ' The view is traced only after all children are attached, so the trace entry refers to
        ' the complete subtree.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 160790
        traceData(3) = 11539
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control745() As Global.System.Web.UI.LiteralControl
        ' Contains only HTML comments that mark the end of one tab and the start of the next. They
        ' reach the browser as page-source comments and add no visible layout.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172329
        traceData(3) = 152
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control746() As Global.System.Web.UI.LiteralControl
        ' Opens the padded div that wraps the Mobile Access settings. It also prints the tab's
        ' introduction and the caption for the enable switch, whose note says per-list permissions
        ' are needed as well.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for Mobile Access to Passwordstate." & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                                       " & vbCrLf & "                    <strong>Allow Mobile clients to access Passwordstate:</strong>&nbsp;(Permissions needs to be set at the Password List level if this option is enabled)" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172539
        traceData(3) = 446
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control748() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        ' "Yes" maps to the string "True" and is added first, so in this list index 0 means
        ' enabled.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control749() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control747(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Adds Yes and then No. The positions set here determine the selected index each value
        ' receives.
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control748()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control749()
        __ctrl.Add(secondItem)
    End Sub

    '''<summary>
    '''Control MobileAccessEnabled.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAccessEnabled() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Builds the Yes/No switch for mobile access. Besides the usual skin, ID and horizontal
        ' layout, it is the only control in this file that carries a client-side click handler.
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Storing the instance in the page field first gives the page's own code a direct handle
        ' to read the posted choice.
        Me.MobileAccessEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessEnabled"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' IAttributeAccessor writes a raw attribute into the rendered markup, so a click calls the
        ' browser function mobileAccessClicked. That function has to exist in the page's script,
        ' or the click raises a script error, and renaming it here requires renaming it there.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "mobileAccessClicked();")
        ' The Yes/No items come from control747, which produces "True" at index 0 and "False" at
        ' index 1.
        Me.__BuildControl__control747(ctrl.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172985
        traceData(3) = 309
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control750() As Global.System.Web.UI.LiteralControl
        ' Caption for the default mobile-access flag applied when new permissions are added to
        ' password lists. It points administrators to a separate page for changing existing
        ' permissions in bulk.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When adding new permissions to Password Lists, enabled Mobile Access by default:</strong>&nbsp;(Permissions can also be changed in bulk on the page Administration -> Passwordstate Administration -> Password Lists)<br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173294
        traceData(3) = 313
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control752() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control753() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Same Yes/No shape as control747, but built from its own item instances. Changing one list's
    ''' items therefore leaves the other list untouched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control751(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control752()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control753()
        __ctrl.Add(secondItem)
    End Sub

    '''<summary>
    '''Control MobileAccessPermissionsDefault.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAccessPermissionsDefault() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Builds the default-permission switch. Unlike MobileAccessEnabled it has no click
        ' attribute, so changing it runs no page script.
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.MobileAccessPermissionsDefault = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPermissionsDefault"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Its values follow the same pattern: "True" for Yes at index 0 and "False" for No at
        ' index 1.
        Me.__BuildControl__control751(ctrl.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173607
        traceData(3) = 287
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control754() As Global.System.Web.UI.LiteralControl
        ' Caption for the authentication method choice. The RadComboBoxItem builders that follow
        ' supply its options.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use the following authentication method for the Mobile Client:</strong><br />" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173894
        traceData(3) = 167
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control756() As Global.Telerik.Web.UI.RadComboBoxItem
        ' RadComboBoxItem is a Telerik control, so unlike ListItem it takes the page skin and is
        ' traced. Its Value is a string code, and the Text shown here is "Mobile Pin Number" with
        ' code "0".
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Mobile Pin Number"
        ' Codes are stored as strings. Comparing them with numbers requires converting them first,
        ' for example CInt("0") gives 0.
        item.Value = "0"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174288
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control757() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Authentication"
        item.Value = "1"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174380
        traceData(3) = 76
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control758() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Forms Account Authentication"
        ' The codes do not follow the builder sequence: control756 to control759 carry "0", "1",
        ' "19" and "2". A code cannot be inferred from an item's position, so lookups have to
        ' match on Value rather than on index.
        item.Value = "19"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174486
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control759() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        ' This item carries "2", after the "19" of the previous builder. From here on, control759
        ' to control766 carry consecutive codes "2" to "9".
        item.Value = "2"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174590
        traceData(3) = 69
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control760() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "3"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174689
        traceData(3) = 69
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control761() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "4"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174788
        traceData(3) = 65
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control762() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "5"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174883
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control763() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "6"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 174976
        traceData(3) = 67
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control764() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "7"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175073
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "8"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175165
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control766() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SecurID Authentication"
        item.Value = "9"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175261
        traceData(3) = 67
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control767() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "YubiKey Authentication"
        ' This item carries "21", out of sequence with the "9" before it and the "10" after it.
        ' The codes are therefore neither contiguous nor ordered.
        item.Value = "21"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175358
        traceData(3) = 68
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control768() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Mobile Pin Number"
        ' From here the entries pair an AD step with a second method. They use codes "10" to "16",
        ' one per builder from control768 to control774, each one higher than the last.
        item.Value = "10"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175456
        traceData(3) = 70
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control769() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Email Temporary Pin Code"
        ' The code "11" continues the run from "10". The matching single-method entry, the
        ' temporary email pin code, uses "2", so the combined codes are not a fixed offset from
        ' the single ones.
        item.Value = "11"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175556
        traceData(3) = 77
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and AuthAnvil Authentication"
        item.Value = "12"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175663
        traceData(3) = 77
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Google Authenticator"
        item.Value = "13"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175770
        traceData(3) = 73
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Duo Authentication"
        item.Value = "14"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175873
        traceData(3) = 71
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and SafeNet Authentication"
        item.Value = "15"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 175974
        traceData(3) = 75
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control774() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and One-Time Password"
        ' The final combined entry uses "16". Adding another option here needs a Value unused by
        ' every other item, because the combo tells items apart only by these strings.
        item.Value = "16"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 176079
        traceData(3) = 70
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function
End Class
End Namespace
