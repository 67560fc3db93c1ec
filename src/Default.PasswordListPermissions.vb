' Builds the password-list permission section of a settings page as server controls: a combo box
' holding 142 items, then a run of HTML literals, each followed by a check-box list or
' radio-button list holding that setting's choices. Each builder function creates its control,
' stores it in the matching page field, applies the stylesheet skin before setting its own
' properties, fills Items through a separate Sub, passes the control to the page trace hook and
' returns it. The item functions only create ListItem objects with a Value, a Text and sometimes a
' Selected flag. Nothing here reads a selection. Every call creates new instances, so calling a
' builder twice gives two separate controls.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the CodePage combo box's item collection by building items 809 through 950 in
    ''' ascending order, adding each one right after it is built, for 142 items in all. The Add
    ''' order fixes each item's index: item809 lands at index 0 and item950 at index 141. Inserting,
    ''' removing or reordering a pair of lines here shifts the index of every later item, so any
    ''' code that selects an entry by index would then pick a different one. DebuggerNonUserCode
    ''' makes the debugger step over this method when only user code is debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control808(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item809 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control809()
        ' Add appends to the end of the collection and does not sort, so the drop-down shows
        ' entries in exactly this call order.
        __ctrl.Add(item809)
        Dim item810 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control810()
        __ctrl.Add(item810)
        Dim item811 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control811()
        __ctrl.Add(item811)
        Dim item812 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control812()
        __ctrl.Add(item812)
        Dim item813 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control813()
        __ctrl.Add(item813)
        Dim item814 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control814()
        __ctrl.Add(item814)
        Dim item815 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control815()
        __ctrl.Add(item815)
        Dim item816 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control816()
        __ctrl.Add(item816)
        Dim item817 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control817()
        __ctrl.Add(item817)
        Dim item818 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control818()
        __ctrl.Add(item818)
        Dim item819 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control819()
        __ctrl.Add(item819)
        Dim item820 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control820()
        __ctrl.Add(item820)
        Dim item821 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control821()
        __ctrl.Add(item821)
        Dim item822 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control822()
        __ctrl.Add(item822)
        Dim item823 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control823()
        __ctrl.Add(item823)
        Dim item824 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control824()
        __ctrl.Add(item824)
        Dim item825 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control825()
        __ctrl.Add(item825)
        Dim item826 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control826()
        __ctrl.Add(item826)
        Dim item827 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control827()
        __ctrl.Add(item827)
        Dim item828 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control828()
        __ctrl.Add(item828)
        Dim item829 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control829()
        __ctrl.Add(item829)
        Dim item830 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control830()
        __ctrl.Add(item830)
        Dim item831 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control831()
        __ctrl.Add(item831)
        Dim item832 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control832()
        __ctrl.Add(item832)
        Dim item833 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control833()
        __ctrl.Add(item833)
        Dim item834 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control834()
        __ctrl.Add(item834)
        Dim item835 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control835()
        __ctrl.Add(item835)
        Dim item836 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control836()
        __ctrl.Add(item836)
        Dim item837 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control837()
        __ctrl.Add(item837)
        Dim item838 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control838()
        __ctrl.Add(item838)
        Dim item839 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control839()
        __ctrl.Add(item839)
        Dim item840 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control840()
        __ctrl.Add(item840)
        Dim item841 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control841()
        __ctrl.Add(item841)
        Dim item842 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control842()
        __ctrl.Add(item842)
        Dim item843 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control843()
        __ctrl.Add(item843)
        Dim item844 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control844()
        __ctrl.Add(item844)
        Dim item845 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control845()
        __ctrl.Add(item845)
        Dim item846 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control846()
        __ctrl.Add(item846)
        Dim item847 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control847()
        __ctrl.Add(item847)
        Dim item848 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control848()
        __ctrl.Add(item848)
        Dim item849 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control849()
        __ctrl.Add(item849)
        Dim item850 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control850()
        __ctrl.Add(item850)
        Dim item851 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control851()
        __ctrl.Add(item851)
        Dim item852 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control852()
        __ctrl.Add(item852)
        Dim item853 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control853()
        __ctrl.Add(item853)
        Dim item854 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control854()
        __ctrl.Add(item854)
        Dim item855 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control855()
        __ctrl.Add(item855)
        Dim item856 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control856()
        __ctrl.Add(item856)
        Dim item857 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control857()
        __ctrl.Add(item857)
        Dim item858 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control858()
        __ctrl.Add(item858)
        Dim item859 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control859()
        __ctrl.Add(item859)
        Dim item860 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control860()
        __ctrl.Add(item860)
        Dim item861 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control861()
        __ctrl.Add(item861)
        Dim item862 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control862()
        __ctrl.Add(item862)
        Dim item863 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control863()
        __ctrl.Add(item863)
        Dim item864 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control864()
        __ctrl.Add(item864)
        Dim item865 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control865()
        __ctrl.Add(item865)
        Dim item866 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control866()
        __ctrl.Add(item866)
        Dim item867 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control867()
        __ctrl.Add(item867)
        Dim item868 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control868()
        __ctrl.Add(item868)
        Dim item869 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control869()
        __ctrl.Add(item869)
        Dim item870 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control870()
        __ctrl.Add(item870)
        Dim item871 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control871()
        __ctrl.Add(item871)
        Dim item872 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control872()
        __ctrl.Add(item872)
        Dim item873 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control873()
        __ctrl.Add(item873)
        Dim item874 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control874()
        __ctrl.Add(item874)
        Dim item875 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control875()
        __ctrl.Add(item875)
        Dim item876 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control876()
        __ctrl.Add(item876)
        Dim item877 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control877()
        __ctrl.Add(item877)
        Dim item878 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control878()
        __ctrl.Add(item878)
        Dim item879 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control879()
        __ctrl.Add(item879)
        Dim item880 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control880()
        __ctrl.Add(item880)
        Dim item881 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control881()
        __ctrl.Add(item881)
        Dim item882 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control882()
        __ctrl.Add(item882)
        Dim item883 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control883()
        __ctrl.Add(item883)
        Dim item884 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control884()
        __ctrl.Add(item884)
        Dim item885 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control885()
        __ctrl.Add(item885)
        Dim item886 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control886()
        __ctrl.Add(item886)
        Dim item887 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control887()
        __ctrl.Add(item887)
        Dim item888 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control888()
        __ctrl.Add(item888)
        Dim item889 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control889()
        __ctrl.Add(item889)
        Dim item890 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control890()
        __ctrl.Add(item890)
        Dim item891 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control891()
        __ctrl.Add(item891)
        Dim item892 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control892()
        __ctrl.Add(item892)
        Dim item893 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control893()
        __ctrl.Add(item893)
        Dim item894 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control894()
        __ctrl.Add(item894)
        Dim item895 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control895()
        __ctrl.Add(item895)
        Dim item896 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control896()
        __ctrl.Add(item896)
        Dim item897 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control897()
        __ctrl.Add(item897)
        Dim item898 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control898()
        __ctrl.Add(item898)
        Dim item899 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control899()
        __ctrl.Add(item899)
        Dim item900 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control900()
        __ctrl.Add(item900)
        Dim item901 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control901()
        __ctrl.Add(item901)
        Dim item902 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control902()
        __ctrl.Add(item902)
        Dim item903 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control903()
        __ctrl.Add(item903)
        Dim item904 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control904()
        __ctrl.Add(item904)
        Dim item905 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control905()
        __ctrl.Add(item905)
        Dim item906 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control906()
        __ctrl.Add(item906)
        Dim item907 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control907()
        __ctrl.Add(item907)
        Dim item908 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control908()
        __ctrl.Add(item908)
        Dim item909 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control909()
        __ctrl.Add(item909)
        Dim item910 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control910()
        __ctrl.Add(item910)
        Dim item911 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control911()
        __ctrl.Add(item911)
        Dim item912 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control912()
        __ctrl.Add(item912)
        Dim item913 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control913()
        __ctrl.Add(item913)
        Dim item914 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control914()
        __ctrl.Add(item914)
        Dim item915 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control915()
        __ctrl.Add(item915)
        Dim item916 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control916()
        __ctrl.Add(item916)
        Dim item917 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control917()
        __ctrl.Add(item917)
        Dim item918 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control918()
        __ctrl.Add(item918)
        Dim item919 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control919()
        __ctrl.Add(item919)
        Dim item920 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control920()
        __ctrl.Add(item920)
        Dim item921 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control921()
        __ctrl.Add(item921)
        Dim item922 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control922()
        __ctrl.Add(item922)
        Dim item923 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control923()
        __ctrl.Add(item923)
        Dim item924 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control924()
        __ctrl.Add(item924)
        Dim item925 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control925()
        __ctrl.Add(item925)
        Dim item926 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control926()
        __ctrl.Add(item926)
        Dim item927 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control927()
        __ctrl.Add(item927)
        Dim item928 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control928()
        __ctrl.Add(item928)
        Dim item929 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control929()
        __ctrl.Add(item929)
        Dim item930 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control930()
        __ctrl.Add(item930)
        Dim item931 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control931()
        __ctrl.Add(item931)
        Dim item932 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control932()
        __ctrl.Add(item932)
        Dim item933 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control933()
        __ctrl.Add(item933)
        Dim item934 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control934()
        __ctrl.Add(item934)
        Dim item935 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control935()
        __ctrl.Add(item935)
        Dim item936 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control936()
        __ctrl.Add(item936)
        Dim item937 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control937()
        __ctrl.Add(item937)
        Dim item938 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control938()
        __ctrl.Add(item938)
        Dim item939 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control939()
        __ctrl.Add(item939)
        Dim item940 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control940()
        __ctrl.Add(item940)
        Dim item941 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control941()
        __ctrl.Add(item941)
        Dim item942 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control942()
        __ctrl.Add(item942)
        Dim item943 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control943()
        __ctrl.Add(item943)
        Dim item944 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control944()
        __ctrl.Add(item944)
        Dim item945 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control945()
        __ctrl.Add(item945)
        Dim item946 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control946()
        __ctrl.Add(item946)
        Dim item947 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control947()
        __ctrl.Add(item947)
        Dim item948 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control948()
        __ctrl.Add(item948)
        Dim item949 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control949()
        __ctrl.Add(item949)
        Dim item950 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control950()
        ' item950 is the last entry, at index 141; an item added after this line would get index
        ' 142.
        __ctrl.Add(item950)
    End Sub

    ''' <summary>
    ''' Creates the CodePage combo box, sets its skin, size and padding, then fills it with the 142
    ''' items from the Sub above before returning it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCodePage() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ' Stores the control in the page field before any setup, so the field and the return value
        ' are the same object, and the field already refers to it while the items are being added
        ' below.
        Me.CodePage = ctrl
        ' Applies the page's stylesheet-theme skin first; the properties assigned on the following
        ' lines are set afterwards and so take precedence over skin values for the same
        ' properties. Moving this call below them would let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CodePage"
        ' Selects a named visual skin of the Telerik control, which is separate from the ASP.NET
        ' stylesheet skin applied on the line above.
        ctrl.Skin = "Metro"
        ' Width 420.0 with UnitType.Pixel renders as a fixed 420px, independent of the width of
        ' the surrounding container.
        ctrl.Width = New System.Web.UI.WebControls.Unit(420.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Caps the height of the drop-down part at 300px; when the entries need more space than
        ' that, the list scrolls inside this height instead of growing.
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Writes a raw style attribute through IAttributeAccessor rather than through a typed
        ' property, so the text padding-top: 10px is rendered as given and adds space above the
        ' control.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Passes the control's own Items collection, so the Sub's Add calls fill this control
        ' directly; it runs after the property setup, so the items go into an already configured
        ' control.
        Me.__BuildControl__control808(ctrl.Items)
        ' Passes the finished control to the page trace hook as the first array element; the
        ' remaining values are passed as they stand, with False as the last element, as for every
        ' control built in this file.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181031, 19557, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns a LiteralControl whose text is written to the response as it is, without HTML
    ''' encoding, so the br and strong tags render as markup. The three br tags put vertical space
    ''' between the combo box and the heading for nested lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control951() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating nested Password Lists, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf & "                        ")
        ' Literals pass True as the last element of the trace array, where the control builders in
        ' this file pass False.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 200588, 256, True})
        Return literal
    End Function

    ''' <summary>
    ''' View option of the parent-folder permission list. Its Value is True, the same as the Modify
    ''' option, so the two check boxes cannot be told apart by Value; code reading the list has to
    ''' use each item's Selected flag by position, with View at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control953() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    ''' <summary>
    ''' Modify option, which ends up at index 1 of CreatePLParentAccess because it is added after
    ''' View.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control954() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    ''' <summary>
    ''' Adds View first and Modify second, giving indexes 0 and 1. With horizontal layout they
    ''' appear left to right in that same order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control952(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim viewItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control953()
        __ctrl.Add(viewItem)
        Dim modifyItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control954()
        __ctrl.Add(modifyItem)
    End Sub

    ''' <summary>
    ''' Builds the check-box list of folder permissions shown under the nested-list heading. Neither
    ''' of its items sets Selected, so both boxes start unchecked until a value is assigned
    ''' elsewhere or the user ticks one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCreatePLParentAccess() As System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As System.Web.UI.WebControls.CheckBoxList = New System.Web.UI.WebControls.CheckBoxList()
        ' The page field is assigned before the items exist, so during the Items fill below the
        ' field already points at this list.
        Me.CreatePLParentAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreatePLParentAccess"
        ' Lays the check boxes out in a single row instead of the default vertical stack.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Each tick or untick submits the form at once, so the server gets a postback for every
        ' single change to this list.
        ctrl.AutoPostBack = True
        ' The items are added after AutoPostBack and layout are set; the order of these
        ' assignments does not change which items the list holds.
        Me.__BuildControl__control952(ctrl.Items)
        ' Passes this check-box list to the trace hook in the same way as the combo box above.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 200844, 307, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading literal for the modify-permission options. It ends in a non-breaking space rather
    ''' than a br tag, unlike the headings that end with a line break.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control955() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Modify permissions for Password Lists can:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 201151, 157, True})
        Return literal
    End Function

    ''' <summary>
    ''' Add Passwords option, index 0 of ModifyPermission. Like the other two options in that list
    ''' its Value is True, so only its position and Selected flag identify it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control957() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Add Passwords"
        Return item
    End Function

    ''' <summary>
    ''' Edit Passwords option, index 1 of ModifyPermission, with the same Value True as its
    ''' neighbours.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control958() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Edit Passwords"
        Return item
    End Function

    ''' <summary>
    ''' Delete Passwords option, index 2 of ModifyPermission, again with Value True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control959() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Delete Passwords"
        Return item
    End Function

    ''' <summary>
    ''' Adds Add, Edit and Delete in that order, giving indexes 0, 1 and 2. Reordering these calls
    ''' changes which check box a given index refers to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control956(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim addItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control957()
        __ctrl.Add(addItem)
        Dim editItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control958()
        __ctrl.Add(editItem)
        Dim deleteItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control959()
        __ctrl.Add(deleteItem)
    End Sub

    ''' <summary>
    ''' Builds the three-box list for what modify permission allows. As with CreatePLParentAccess,
    ''' no item starts checked, and the list follows the same create, store, skin, configure, fill
    ''' and trace sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlModifyPermission() As System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As System.Web.UI.WebControls.CheckBoxList = New System.Web.UI.WebControls.CheckBoxList()
        Me.ModifyPermission = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ModifyPermission"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Posts the page back on every change to any of the three boxes, just as the parent-access
        ' list does.
        ctrl.AutoPostBack = True
        ' Fills the list from the Sub that adds the three password options.
        Me.__BuildControl__control956(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 201308, 408, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading literal for the Yes/No choice about deleting a list; two br tags separate it from
    ''' the check boxes above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control960() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users who have modify rights to a Password List to delete the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 201716, 199, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes option with Value True. In this list the two options carry different values, so
    ''' SelectedValue alone tells the choice apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control962() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option with Value False; choosing it makes the list's SelectedValue the string False,
    ''' which Boolean.Parse turns into False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control963() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control961(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control962()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control963()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No radio list for deleting a list. No item is pre-selected, so SelectedIndex
    ''' stays at -1 until a value is set elsewhere or the user picks one. AutoPostBack is not set,
    ''' so a change here only reaches the server with the next form submit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPLModifyDelete() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.PLModifyDelete = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PLModifyDelete"
        ' Places Yes and No side by side on one line.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control961(ctrl.Items)
        ' Passes this radio list to the trace hook with the same array shape as the other
        ' controls.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 201915, 283, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading literal for the recycle-bin rule; it starts with a line break and blank indentation
    ''' before the two br tags.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control964() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>To access the Recycle Bin for Password Lists, you must have the following permissions on the Password List:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 202198, 248, True})
        Return literal
    End Function

    ''' <summary>
    ''' Administrator Rights option with Value True. The two options of this list reduce the choice
    ''' to one Boolean string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control966() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Administrator Rights"
        Return item
    End Function

    ''' <summary>
    ''' Modify Rights option with Value False; picking it gives SelectedValue False, while
    ''' Administrator Rights gives True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control967() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "Modify Rights"
        Return item
    End Function

    ''' <summary>
    ''' Adds Administrator Rights at index 0 and Modify Rights at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control965(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim adminItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control966()
        __ctrl.Add(adminItem)
        Dim modifyItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control967()
        __ctrl.Add(modifyItem)
    End Sub

    ''' <summary>
    ''' Builds the two-way radio list for recycle-bin access. Neither option sets Selected, so no
    ''' choice is shown until one is assigned elsewhere or the user picks one, and there is no
    ''' AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmptyRecycleAdmin() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.EmptyRecycleAdmin = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmptyRecycleAdmin"
        ' Horizontal layout puts both options on one line, in the order they are added.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control965(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 202446, 314, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading literal for the security-administrator rule. The text is long and contains a quoted
    ''' word, and it is written out as it stands, with a br tag after the closing strong tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control968() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                                              " & vbCrLf & "                        <strong>When administering Password List permissions from within the 'Administration' area, prevent Security Administrators from granting themselves permissions to passwords - either via their own account, or security groups which they are a member of:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 202760, 435, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes option with Value True, built with its Selected flag set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control970() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        ' Marks Yes as the initial choice, so a newly built list reports SelectedIndex 0 and
        ' SelectedValue True. On postback, restored view state or posted form data replaces this
        ' starting selection.
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option with Value False and no Selected flag, so it starts unchosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control971() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1. Because Yes is pre-selected, swapping the two calls
    ''' would move the default choice to index 1 without changing which option it is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control969(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control970()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control971()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No radio list for the security-administrator rule. It has the same shape as
    ''' PLModifyDelete, but it starts on Yes because of the Selected flag set in control970, and it
    ''' has no AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventSecAdminPLPermissions() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.PreventSecAdminPLPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventSecAdminPLPermissions"
        ' Horizontal layout shows Yes and No side by side.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control969(ctrl.Items)
        ' Passes this radio list to the trace hook.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203195, 313, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading literal for copying permissions when a list is created. The line with the strong tag
    ''' carries one more leading space than the other headings, and it is written as it stands.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control972() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>When users create a Password List and copy permissions from another Password List or Template, also add permissions for the user creating the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 203508, 300, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes option with Value True, also pre-selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control974() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        ' Makes Yes the starting choice for AddCreatorToTemplatePermissions, so a new list reads
        ' SelectedValue True until this is changed by postback data or by other code.
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option with Value False and no initial selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control975() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1, the same order as the other Yes/No lists in this
    ''' file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control973(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control974()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control975()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No radio list for adding the creator's permissions when permissions are
    ''' copied from another list or template. Yes starts selected, set in control974.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddCreatorToTemplatePermissions() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.AddCreatorToTemplatePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddCreatorToTemplatePermissions"
        ' Horizontal layout keeps both options on one line.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control973(ctrl.Items)
        ' Passes this radio list to the trace hook in the same way as the other controls.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203808, 316, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading literal for hiding the inbuilt templates; it ends in a non-breaking space rather
    ''' than a br tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control976() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the Inbuilt Password List Templates from all users:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 204124, 197, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes option with Value True and no Selected flag, so unlike the two pre-selected Yes items
    ''' above it does not start selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control978() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function
End Class
End Namespace
