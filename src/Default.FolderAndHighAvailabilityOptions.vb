' Builds the control tree for three tabs of the system settings page: the email options, folder
' options and high availability views, each a Telerik RadPageView. Each page-view builder creates
' its view, stores it in a page field, then calls one builder per child and appends each result
' through IParserAccessor.AddParsedSubObject in a fixed order, so literal HTML fragments alternate
' with the input controls they label. Input builders store their control in a page field before
' configuring it, so the rest of the partial class can read and set values through those fields
' once the tree exists. List controls are filled by separate helpers that receive the list's Items
' collection and add items one by one. Two stand-alone literals carry the HTML comments that mark
' where one tab's markup ends and the next begins.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this builder rather than into it, so
        ''' breakpoints here are skipped under default debugger settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEmailOptionsPage() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView
            __ctrl = New Telerik.Web.UI.RadPageView
            ' The page field is assigned right after construction, before any property is set, so
            ' the field and the child added to the tree are the same instance and later code sees
            ' every setting made below.
            Me.EmailOptionsPage = __ctrl
            ' The stylesheet skin is applied before the ID and any other property, so the explicit
            ' settings that follow override theme values; moving this call later would let the
            ' theme overwrite them.
            __ctrl.ApplyStyleSheetSkin(Me)
            ' FindControl and the rendered client id are derived from this ID, so renaming it
            ' breaks any lookup by this string.
            __ctrl.ID = "EmailOptionsPage"
            Dim __ctrl1 As System.Web.UI.LiteralControl
            __ctrl1 = Me.__BuildControl__control564
            ' One parser accessor is obtained and reused for every child, so the children join the
            ' page view's Controls collection in exactly the order of these calls.
            Dim __parser1 As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The opening literal goes in first so its text renders ahead of the first radio list.
            __parser1.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
            __ctrl2 = Me.__BuildControlFailedLoginAttemptsAlert
            ' Each input is appended immediately after the literal built before it, which keeps
            ' every label next to its control in the output.
            __parser1.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control568
            __parser1.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList
            __ctrl4 = Me.__BuildControlSendSelfDestructFromUser
            __parser1.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control572
            __parser1.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As System.Web.UI.WebControls.TextBox
            __ctrl6 = Me.__BuildControlFailedLoginThresholdCount
            __parser1.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.LiteralControl
            __ctrl7 = Me.__BuildControl__control573
            __parser1.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As System.Web.UI.WebControls.TextBox
            __ctrl8 = Me.__BuildControlFailedLoginThresholdTime
            __parser1.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.LiteralControl
            __ctrl9 = Me.__BuildControl__control574
            __parser1.AddParsedSubObject(__ctrl9)
            Dim __ctrl10 As System.Web.UI.WebControls.TextBox
            __ctrl10 = Me.__BuildControlExcessiveEvents
            __parser1.AddParsedSubObject(__ctrl10)
            Dim __ctrl11 As System.Web.UI.LiteralControl
            __ctrl11 = Me.__BuildControl__control575
            __parser1.AddParsedSubObject(__ctrl11)
            Dim __ctrl12 As System.Web.UI.WebControls.TextBox
            __ctrl12 = Me.__BuildControlExcessiveMinutes
            __parser1.AddParsedSubObject(__ctrl12)
            Dim __ctrl13 As System.Web.UI.LiteralControl
            __ctrl13 = Me.__BuildControl__control576
            __parser1.AddParsedSubObject(__ctrl13)
            Dim __ctrl14 As Telerik.Web.UI.RadComboBox
            ' Two combo boxes are added in sequence with one literal between them; swapping the
            ' calls would swap their positions on the tab.
            __ctrl14 = Me.__BuildControlSendAccessRequestsToSecurityAdmins
            __parser1.AddParsedSubObject(__ctrl14)
            Dim __ctrl15 As System.Web.UI.LiteralControl
            __ctrl15 = Me.__BuildControl__control581
            __parser1.AddParsedSubObject(__ctrl15)
            Dim __ctrl16 As Telerik.Web.UI.RadComboBox
            __ctrl16 = Me.__BuildControlSendAccessRequestsTo
            __parser1.AddParsedSubObject(__ctrl16)
            Dim __ctrl17 As System.Web.UI.LiteralControl
            __ctrl17 = Me.__BuildControl__control585
            __parser1.AddParsedSubObject(__ctrl17)
            Dim __ctrl18 As Telerik.Web.UI.RadComboBox
            __ctrl18 = Me.__BuildControlExportPasswordsAlert
            __parser1.AddParsedSubObject(__ctrl18)
            Dim __ctrl19 As System.Web.UI.LiteralControl
            __ctrl19 = Me.__BuildControl__control590
            __parser1.AddParsedSubObject(__ctrl19)
            Dim __ctrl20 As System.Web.UI.WebControls.TextBox
            __ctrl20 = Me.__BuildControlEmailServer
            __parser1.AddParsedSubObject(__ctrl20)
            Dim __ctrl21 As System.Web.UI.LiteralControl
            __ctrl21 = Me.__BuildControl__control591
            __parser1.AddParsedSubObject(__ctrl21)
            Dim __ctrl22 As System.Web.UI.WebControls.TextBox
            __ctrl22 = Me.__BuildControlPortNumber
            __parser1.AddParsedSubObject(__ctrl22)
            Dim __ctrl23 As System.Web.UI.LiteralControl
            __ctrl23 = Me.__BuildControl__control592
            __parser1.AddParsedSubObject(__ctrl23)
            Dim __ctrl24 As System.Web.UI.WebControls.TextBox
            __ctrl24 = Me.__BuildControlMB_SMTPAddress
            __parser1.AddParsedSubObject(__ctrl24)
            Dim __ctrl25 As System.Web.UI.LiteralControl
            __ctrl25 = Me.__BuildControl__control593
            __parser1.AddParsedSubObject(__ctrl25)
            Dim __ctrl26 As System.Web.UI.WebControls.RadioButtonList
            __ctrl26 = Me.__BuildControlUseMailboxtoSend
            __parser1.AddParsedSubObject(__ctrl26)
            Dim __ctrl27 As System.Web.UI.LiteralControl
            __ctrl27 = Me.__BuildControl__control597
            __parser1.AddParsedSubObject(__ctrl27)
            Dim __ctrl28 As System.Web.UI.WebControls.RadioButtonList
            __ctrl28 = Me.__BuildControlMailTLS
            __parser1.AddParsedSubObject(__ctrl28)
            Dim __ctrl29 As System.Web.UI.LiteralControl
            __ctrl29 = Me.__BuildControl__control601
            __parser1.AddParsedSubObject(__ctrl29)
            Dim __ctrl30 As System.Web.UI.HtmlControls.HtmlGenericControl
            ' MailboxSettings is an HtmlGenericControl, a server-side HTML element, so everything
            ' its builder places inside it can be shown or hidden through its Visible property as
            ' one unit.
            __ctrl30 = Me.__BuildControlMailboxSettings
            __parser1.AddParsedSubObject(__ctrl30)
            Dim __ctrl31 As System.Web.UI.LiteralControl
            __ctrl31 = Me.__BuildControl__control607
            __parser1.AddParsedSubObject(__ctrl31)
            Dim __ctrl32 As System.Web.UI.WebControls.LinkButton
            ' The test button is the last input on the tab; only the closing literal from
            ' control609 follows it.
            __ctrl32 = Me.__BuildControlTestButton
            __parser1.AddParsedSubObject(__ctrl32)
            Dim __ctrl33 As System.Web.UI.LiteralControl
            __ctrl33 = Me.__BuildControl__control609
            __parser1.AddParsedSubObject(__ctrl33)
            ' Trace data is registered only after all children are attached, so it refers to the
            ' completed view.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139189, 11000, False})
            ' The view is returned without being attached to a parent; the caller adds it to its
            ' own container.
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control610() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' The HTML comments inside this literal reach the browser unchanged and mark in the
            ' page source where the email tab's markup ends and the folder tab's begins.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Email Options Tab -->" & vbCrLf & vbCrLf &
                "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150189, 129, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control611() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Opens a padded div that is closed only by the literal from control631, so every
            ' folder input added between them renders inside it; removing either literal leaves
            ' the markup unbalanced.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                        Please select options for Folders in Passwordstate as appropriate." & vbCrLf &
                "                        <br /><br />" & vbCrLf & vbCrLf &
                "                        <strong>Allow Permissions on Folders to be managed manually (by default, permissions on nested Password Lists are propagated upwards to upper level Folders):</strong><br />" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150377, 434, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control613() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            ' Values are the strings "True" and "False", which Boolean.Parse accepts, while Text
            ' holds the Yes or No label the user sees.
            __ctrl.Value = "True"
            __ctrl.Text = "Yes"
            ' No ID, skin or trace call is applied because ListItem is not a Control, only an
            ' entry owned by its list.
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control614() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "False"
            __ctrl.Text = "No"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control612(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim __ctrl1 As System.Web.UI.WebControls.ListItem
            __ctrl1 = Me.__BuildControl__control613
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.ListItem
            __ctrl2 = Me.__BuildControl__control614
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlShowManageFolderPermissions() As System.Web.UI.WebControls.RadioButtonList
            Dim __ctrl As System.Web.UI.WebControls.RadioButtonList
            __ctrl = New System.Web.UI.WebControls.RadioButtonList
            ' Stored in the page field before configuration, following the same pattern as every
            ' other input builder here.
            Me.ShowManageFolderPermissions = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ShowManageFolderPermissions"
            ' Horizontal layout puts both choices on one row instead of stacking them.
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' AutoPostBack submits the form as soon as the selection changes, so the server can
            ' react right away; radio lists on this tab without it only reach the server with the
            ' next ordinary postback.
            __ctrl.AutoPostBack = True
            ' No item is marked Selected here, so the list starts with nothing chosen unless the
            ' page selects one later.
            Me.__BuildControl__control612(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150811, 316, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control615() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' The blank lines and spaces in this literal collapse in the browser; only the br tags
            ' create vertical spacing before the bold label.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf &
                "                        <br /><br />" & vbCrLf &
                "                                      " & vbCrLf &
                "                        <strong>Enable the 'Propagate Permissions Downwards' feature for top level Folders:</strong><br />" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151127, 254, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control617() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "True"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control618() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "False"
            __ctrl.Text = "No"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control616(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim __ctrl1 As System.Web.UI.WebControls.ListItem
            __ctrl1 = Me.__BuildControl__control617
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.ListItem
            __ctrl2 = Me.__BuildControl__control618
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAllowPermissionProp() As System.Web.UI.WebControls.RadioButtonList
            Dim __ctrl As System.Web.UI.WebControls.RadioButtonList
            __ctrl = New System.Web.UI.WebControls.RadioButtonList
            Me.AllowPermissionProp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AllowPermissionProp"
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Unlike ShowManageFolderPermissions, this list has no AutoPostBack, so changing it
            ' does not trigger an immediate round trip.
            Me.__BuildControl__control616(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151381, 288, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control619() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Holds the bold label for the parent-folder permission checkboxes that follow.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf &
                "                        <br /><br />" & vbCrLf & vbCrLf &
                "                        <strong>When creating nested Folders, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151669, 267, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control621() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "True"
            ' View and Modify are separate check items rather than radio choices, so either, both
            ' or neither may be ticked.
            __ctrl.Text = "View"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control622() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "True"
            __ctrl.Text = "Modify"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control620(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim __ctrl1 As System.Web.UI.WebControls.ListItem
            ' Add order sets display order, so View is shown before Modify.
            __ctrl1 = Me.__BuildControl__control621
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.ListItem
            __ctrl2 = Me.__BuildControl__control622
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCreateFParentAccess() As System.Web.UI.WebControls.CheckBoxList
            Dim __ctrl As System.Web.UI.WebControls.CheckBoxList
            __ctrl = New System.Web.UI.WebControls.CheckBoxList
            Me.CreateFParentAccess = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CreateFParentAccess"
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' With AutoPostBack every tick or untick posts the form back, once per click.
            __ctrl.AutoPostBack = True
            Me.__BuildControl__control620(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151936, 306, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control623() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Starts with two line breaks, which the browser collapses; spacing comes from the br
            ' tags.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
                "                        <br /><br />" & vbCrLf &
                "                        " & vbCrLf &
                "                        <strong>Allow users who have modify rights to Password Folders to delete those Folders:</strong><br />" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152242, 220, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control625() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "True"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control626() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "False"
            __ctrl.Text = "No"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control624(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim __ctrl1 As System.Web.UI.WebControls.ListItem
            __ctrl1 = Me.__BuildControl__control625
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.ListItem
            __ctrl2 = Me.__BuildControl__control626
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderModifyDelete() As System.Web.UI.WebControls.RadioButtonList
            Dim __ctrl As System.Web.UI.WebControls.RadioButtonList
            __ctrl = New System.Web.UI.WebControls.RadioButtonList
            ' Assigned to FolderModifyDelete before configuration so the field and tree child are
            ' the same instance.
            Me.FolderModifyDelete = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FolderModifyDelete"
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Filled with the Yes/True then No/False pair from control625 and control626.
            Me.__BuildControl__control624(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152462, 287, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control627() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Holds the label for the rename and permalink edit option that follows.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf &
                "                        <br /><br />" & vbCrLf & vbCrLf &
                "                        <strong>Allow users who have modify rights to Password Folders to update the Folder Name, Description and Permalink fields:</strong><br />" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152749, 256, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control629() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "True"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control630() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As System.Web.UI.WebControls.ListItem
            __ctrl = New System.Web.UI.WebControls.ListItem
            __ctrl.Value = "False"
            __ctrl.Text = "No"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control628(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim __ctrl1 As System.Web.UI.WebControls.ListItem
            __ctrl1 = Me.__BuildControl__control629
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.ListItem
            __ctrl2 = Me.__BuildControl__control630
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderModifyEdit() As System.Web.UI.WebControls.RadioButtonList
            Dim __ctrl As System.Web.UI.WebControls.RadioButtonList
            __ctrl = New System.Web.UI.WebControls.RadioButtonList
            ' Assigned to FolderModifyEdit before configuration, following the same pattern as the
            ' other lists.
            Me.FolderModifyEdit = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FolderModifyEdit"
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Items come from control628, again Yes/True first and No/False second.
            Me.__BuildControl__control628(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153005, 285, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control631() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Closes the div opened in control611; it must stay paired with that literal for the
            ' markup to balance.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf &
                "                        <br /><br />" & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153290, 110, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderOptionsPage() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView
            __ctrl = New Telerik.Web.UI.RadPageView
            Me.FolderOptionsPage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FolderOptionsPage"
            Dim __ctrl1 As System.Web.UI.LiteralControl
            __ctrl1 = Me.__BuildControl__control611
            ' The accessor is cast once from the new view and reused for all eleven children.
            Dim __parser1 As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser1.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
            ' First input after the opening literal, so it sits inside the padded div.
            __ctrl2 = Me.__BuildControlShowManageFolderPermissions
            __parser1.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control615
            __parser1.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList
            __ctrl4 = Me.__BuildControlAllowPermissionProp
            __parser1.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control619
            __parser1.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As System.Web.UI.WebControls.CheckBoxList
            ' The checkbox list keeps its place between its caption literal and the delete
            ' option's caption.
            __ctrl6 = Me.__BuildControlCreateFParentAccess
            __parser1.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.LiteralControl
            __ctrl7 = Me.__BuildControl__control623
            __parser1.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As System.Web.UI.WebControls.RadioButtonList
            __ctrl8 = Me.__BuildControlFolderModifyDelete
            __parser1.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.LiteralControl
            __ctrl9 = Me.__BuildControl__control627
            __parser1.AddParsedSubObject(__ctrl9)
            Dim __ctrl10 As System.Web.UI.WebControls.RadioButtonList
            __ctrl10 = Me.__BuildControlFolderModifyEdit
            __parser1.AddParsedSubObject(__ctrl10)
            Dim __ctrl11 As System.Web.UI.LiteralControl
            ' The closing literal must be added last so the div wraps every input on this tab.
            __ctrl11 = Me.__BuildControl__control631
            __parser1.AddParsedSubObject(__ctrl11)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150318, 3104, False})
            ' Returned unattached; the caller places it among the other page views.
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control632() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Marks in the page source the end of the folder tab and the start of the high
            ' availability tab.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf &
                "                <!-- Beginning of High Availability Options Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153422, 141, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control633() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Opens the padded div closed by control638; the requiredField span renders an
            ' asterisk beside the interval caption, styled by that CSS class.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                        <br />" & vbCrLf &
                "                        Please specify how often the High Availability instance of Passwordstate should check for new or updated Images and Logos:" & vbCrLf &
                "                        <br /><br />" & vbCrLf &
                "                        Check every (mins) <span class=""requiredField"">*</span>" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153625, 375, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHACheckForImages() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox
            __ctrl = New System.Web.UI.WebControls.TextBox
            ' Stored in HACheckForImages before configuration so code elsewhere in the class reads
            ' the same box that renders.
            Me.HACheckForImages = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "HACheckForImages"
            ' MaxLength renders as the maxlength attribute, so the browser stops typing after four
            ' characters, for example 9999 as the largest whole number; the limit is applied by
            ' the browser only.
            __ctrl.MaxLength = 4
            ' Thirty pixels is roughly wide enough to show four digits.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154000, 91, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control634() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Caption for the role combo box that follows; the nbsp keeps a space before the line
            ' break.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf &
                "                        " & vbCrLf &
                "                        <strong>When a user accesses the High Availability instance of Passwordstate, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf &
                "                         ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154091, 287, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control636() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Telerik.Web.UI.RadComboBoxItem
            ' Unlike ListItem, RadComboBoxItem accepts a stylesheet skin, so it is skinned like
            ' the other controls.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "All Security Administrators"
            ' The tilde path is resolved against the application root at render time, so the icon
            ' resolves wherever the page is hosted.
            __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
            ' The values "1" and "SS" are compared as exact strings by whatever reads
            ' SelectedValue, so changing either breaks the match.
            __ctrl.Value = "1"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154562, 115, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control637() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Telerik.Web.UI.RadComboBoxItem
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "System Settings"
            __ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            ' Paired with the System Settings text and its own icon; the value differs in form
            ' from the first item's numeric string.
            __ctrl.Value = "SS"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154711, 110, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control635(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
            __ctrl1 = Me.__BuildControl__control636
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
            __ctrl2 = Me.__BuildControl__control637
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSendHAAccessEmail() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As Telerik.Web.UI.RadComboBox
            __ctrl = New Telerik.Web.UI.RadComboBox
            Me.SendHAAccessEmail = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SendHAAccessEmail"
            ' Setting Skin after ApplyStyleSheetSkin makes the Metro look override any skin value
            ' supplied by the theme.
            __ctrl.Skin = "Metro"
            ' A fixed 225 pixel width keeps the box the same size regardless of item text length.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(225, System.Web.UI.WebControls.UnitType.Pixel)
            ' The style is set through IAttributeAccessor as a plain attribute, adding 10 pixels
            ' of space above the combo box in the rendered output.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            ' Items are added after styling; the helper fills the combo box's own Items collection
            ' in place.
            Me.__BuildControl__control635(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154378, 529, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control638() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl
            ' Closes the div opened by control633, after three line breaks of spacing.
            __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154907, 90, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHighAvailabilityPage() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView
            __ctrl = New Telerik.Web.UI.RadPageView
            ' Stored in HighAvailabilityPage before configuration, like the other page views.
            Me.HighAvailabilityPage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "HighAvailabilityPage"
            Dim __ctrl1 As System.Web.UI.LiteralControl
            __ctrl1 = Me.__BuildControl__control633
            ' One accessor serves all five children, which are attached in the order the tab
            ' displays them.
            Dim __parser1 As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser1.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.TextBox
            ' The interval box follows its caption literal directly so the asterisk and box share
            ' a line.
            __ctrl2 = Me.__BuildControlHACheckForImages
            __parser1.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control634
            __parser1.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.RadComboBox
            ' The role combo box follows its own caption literal.
            __ctrl4 = Me.__BuildControlSendHAAccessEmail
            __parser1.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control638
            ' The closing literal goes last so the div encloses both inputs.
            __parser1.AddParsedSubObject(__ctrl5)
            ' Registered after all five children are attached, then the finished view is returned
            ' for the caller to place.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153563, 1456, False})
            Return __ctrl
        End Function

    End Class
End Namespace
