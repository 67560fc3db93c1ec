' Builds part of the control tree for a system settings page's Active Directory options tab: a
' drop-down of sync intervals, a text box for the pause between directory calls, and the literal
' markup around them. Each item function creates one combo item whose Value is the interval in
' minutes as text. __BuildControl__control136 adds its items to a collection in a fixed order.
' __BuildControlADSyncInterval passes that method its own Items collection, and
' __BuildControlActiveDirectoryOptionsPage adds the combo, the text box and the literals to the
' page view in render order. Each builder stores its control in the page's field before returning
' it.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Makes the "45 Minutes" entry; its Value "45" is already in minutes, so no conversion
    ''' applies. The DebuggerNonUserCode attribute makes the debugger step over this method, as it
    ''' does for every builder below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.RadComboBoxItem
        ' A new item is made on every call, so each combo gets its own instances and never shares
        ' one with another list.
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The page's stylesheet skin is applied before Text and Value are set, so these explicit
        ' values take precedence over anything the skin sets.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45 Minutes"
        ' Value is the whole number of minutes as a string; Text is only the label shown to the
        ' user.
        item.Value = "45"
        ' Registers the item with the page's trace hook along with fixed numbers; the item is
        ' returned unchanged afterwards.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44817, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "50 Minutes" entry, Value "50"; the minute entries step by 5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50 Minutes"
        item.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44935, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "55 Minutes" entry, Value "55", the last entry below one hour.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55 Minutes"
        item.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45053, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "1 Hour" entry; the unit changes in Text but Value stays in minutes: 1 × 60 =
    ''' "60".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1 Hour"
        item.Value = "60"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45171, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "2 Hours" entry: 2 × 60 = 120, so Value is "120". The same rule, hours × 60, gives
    ''' the Value of every hour entry below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2 Hours"
        item.Value = "120"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45285, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "3 Hours" entry: 3 × 60 = "180".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3 Hours"
        item.Value = "180"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45401, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "4 Hours" entry: 4 × 60 = "240".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4 Hours"
        item.Value = "240"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45517, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "5 Hours" entry: 5 × 60 = "300".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5 Hours"
        item.Value = "300"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45633, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "6 Hours" entry: 6 × 60 = "360".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "6 Hours"
        item.Value = "360"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45749, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "7 Hours" entry: 7 × 60 = "420".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "7 Hours"
        item.Value = "420"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45865, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "8 Hours" entry: 8 × 60 = "480".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "8 Hours"
        item.Value = "480"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45981, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "9 Hours" entry: 9 × 60 = "540".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "9 Hours"
        item.Value = "540"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46097, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "10 Hours" entry: 10 × 60 = "600".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10 Hours"
        item.Value = "600"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46213, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "11 Hours" entry: 11 × 60 = "660".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11 Hours"
        item.Value = "660"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46330, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "12 Hours" entry: 12 × 60 = "720".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12 Hours"
        item.Value = "720"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46447, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "13 Hours" entry: 13 × 60 = "780".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13 Hours"
        item.Value = "780"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46564, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "14 Hours" entry: 14 × 60 = "840".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14 Hours"
        item.Value = "840"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46681, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "15 Hours" entry: 15 × 60 = "900".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15 Hours"
        item.Value = "900"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46798, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "16 Hours" entry: 16 × 60 = "960".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16 Hours"
        item.Value = "960"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46915, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "17 Hours" entry: 17 × 60 = "1020", the first Value with four digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17 Hours"
        item.Value = "1020"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47032, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "18 Hours" entry: 18 × 60 = "1080".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18 Hours"
        item.Value = "1080"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47150, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "19 Hours" entry: 19 × 60 = "1140".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19 Hours"
        item.Value = "1140"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47268, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "20 Hours" entry: 20 × 60 = "1200".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20 Hours"
        item.Value = "1200"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47386, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "21 Hours" entry: 21 × 60 = "1260".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21 Hours"
        item.Value = "1260"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47504, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "22 Hours" entry: 22 × 60 = "1320".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22 Hours"
        item.Value = "1320"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47622, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "23 Hours" entry: 23 × 60 = "1380".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23 Hours"
        item.Value = "1380"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47740, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Makes the "24 Hours" entry: 24 × 60 = "1440", the largest interval offered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "24 Hours"
        item.Value = "1440"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47858, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the given item collection by calling each item builder once and adding its result. Add
    ''' order is the order the user sees, so a new interval must be inserted at the matching call to
    ''' keep the list ascending.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control136(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' One local variable is reused for every item; each Add keeps its own reference, so
        ' reassigning the variable does not affect items already added.
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control137()
        __ctrl.Add(item)
        item = __BuildControl__control138()
        __ctrl.Add(item)
        item = __BuildControl__control139()
        __ctrl.Add(item)
        item = __BuildControl__control140()
        __ctrl.Add(item)
        item = __BuildControl__control141()
        __ctrl.Add(item)
        item = __BuildControl__control142()
        __ctrl.Add(item)
        item = __BuildControl__control143()
        __ctrl.Add(item)
        item = __BuildControl__control144()
        __ctrl.Add(item)
        item = __BuildControl__control145()
        __ctrl.Add(item)
        ' From here the entries run 45, 50, 55 minutes, then whole hours from 1 to 24.
        item = __BuildControl__control146()
        __ctrl.Add(item)
        item = __BuildControl__control147()
        __ctrl.Add(item)
        item = __BuildControl__control148()
        __ctrl.Add(item)
        item = __BuildControl__control149()
        __ctrl.Add(item)
        item = __BuildControl__control150()
        __ctrl.Add(item)
        item = __BuildControl__control151()
        __ctrl.Add(item)
        item = __BuildControl__control152()
        __ctrl.Add(item)
        item = __BuildControl__control153()
        __ctrl.Add(item)
        item = __BuildControl__control154()
        __ctrl.Add(item)
        item = __BuildControl__control155()
        __ctrl.Add(item)
        item = __BuildControl__control156()
        __ctrl.Add(item)
        item = __BuildControl__control157()
        __ctrl.Add(item)
        item = __BuildControl__control158()
        __ctrl.Add(item)
        item = __BuildControl__control159()
        __ctrl.Add(item)
        item = __BuildControl__control160()
        __ctrl.Add(item)
        item = __BuildControl__control161()
        __ctrl.Add(item)
        item = __BuildControl__control162()
        __ctrl.Add(item)
        item = __BuildControl__control163()
        __ctrl.Add(item)
        item = __BuildControl__control164()
        __ctrl.Add(item)
        item = __BuildControl__control165()
        __ctrl.Add(item)
        item = __BuildControl__control166()
        __ctrl.Add(item)
        item = __BuildControl__control167()
        __ctrl.Add(item)
        item = __BuildControl__control168()
        __ctrl.Add(item)
        item = __BuildControl__control169()
        __ctrl.Add(item)
        item = __BuildControl__control170()
        __ctrl.Add(item)
        item = __BuildControl__control171()
        __ctrl.Add(item)
        ' The 24-hour entry is added last, so it is the final choice in the list.
        item = __BuildControl__control172()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the sync interval drop-down, sizes it, turns on postback, and fills it with the
    ''' interval items before the page view adds it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlADSyncInterval() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' The page field is set before any property, so the field and the tree hold the same
        ' instance that is configured below.
        ADSyncInterval = combo
        ' Skin first, then explicit Skin, sizes and postback, so these settings override the
        ' stylesheet skin.
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "ADSyncInterval"
        combo.Skin = "Metro"
        ' The combo is 180 pixels wide.
        Dim size As New Global.System.Web.UI.WebControls.Unit(180.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.Width = size
        ' The same Unit variable is reused for the drop-down's maximum height of 220 pixels; Unit
        ' is a structure, so the Width set above keeps its 180 pixels.
        size = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.MaxHeight = size
        ' With AutoPostBack on, changing the selection sends the form back to the server straight
        ' away instead of waiting for a submit.
        combo.AutoPostBack = True
        ' The combo's own Items collection is passed in, so the items belong to this combo once
        ' the call returns.
        __BuildControl__control136(combo.Items)
        ' Trace data is recorded after the items are added, so the combo is registered already
        ' filled.
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 43507, 4549, False})
        Return combo
    End Function

    ''' <summary>
    ''' Produces the static markup after the interval drop-down: it closes the nested tables holding
    ''' the schedule controls and prints the label for the pause setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control173() As Global.System.Web.UI.LiteralControl
        ' The text is emitted as-is, so its closing tags must match the tags the earlier literals
        ' opened, or the page layout breaks.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                        </table>" & vbCrLf &
            vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                                 " & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                   <strong>When synchronizing Security Groups, or querying the status of an AD User Account, pause for (x) seconds between consecutive calls to Active Directory</strong>:<br />" & vbCrLf &
            "                               ")
        ' The trailing True in this array differs from the False passed for the combo, items, text
        ' box and page view.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48056, 597, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the text box for the pause, in seconds, between consecutive Active Directory calls;
    ''' it is rendered between the label literal and the "(Setting to 0 will cause no pause)"
    ''' literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSecurityGroupSyncPause() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' Linking the field first lets page code read the entered value through
        ' SecurityGroupSyncPause.
        SecurityGroupSyncPause = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SecurityGroupSyncPause"
        ' MaxLength limits typed input to 100 characters in the browser; the text itself is not
        ' checked here to be a number.
        textBox.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = size
        ' Starts empty; a value shown on the page must be set by other code after this builder
        ' runs.
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 48653, 108, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Produces the text right after the pause box: the note that 0 means no pause, then the tags
    ''' closing the options block and the tab's container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control174() As Global.System.Web.UI.LiteralControl
        ' The text begins with a space so the note does not touch the text box when rendered.
        Dim literal As New Global.System.Web.UI.LiteralControl(" (Setting to 0 will cause no pause)" & vbCrLf &
            "                                 </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48761, 215, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Active Directory options tab. It alternates literal markup and input controls so
    ''' the page renders them in exactly the order they are added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlActiveDirectoryOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        ' Assigned before any children are added, so page code can reach the tab through
        ' ActiveDirectoryOptionsPage.
        ActiveDirectoryOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "ActiveDirectoryOptionsPage"
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control73()
        ' Children go through IParserAccessor.AddParsedSubObject, the interface the page view uses
        ' to accept parsed content, rather than through the Controls collection directly.
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        ' The opening literal must come first; moving any later call changes where that control
        ' appears in the rendered tab.
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlADSyncAutoAddUsers())
        parser.AddParsedSubObject(__BuildControl__control77())
        parser.AddParsedSubObject(__BuildControlSyncADEnabledStatus())
        parser.AddParsedSubObject(__BuildControl__control81())
        parser.AddParsedSubObject(__BuildControlSyncADDeleteStatus())
        parser.AddParsedSubObject(__BuildControl__control86())
        parser.AddParsedSubObject(__BuildControlADNoSecurityGroups())
        parser.AddParsedSubObject(__BuildControl__control91())
        parser.AddParsedSubObject(__BuildControlSyncEmailAddress())
        parser.AddParsedSubObject(__BuildControl__control95())
        parser.AddParsedSubObject(__BuildControlAD_HourRadComboBox())
        parser.AddParsedSubObject(__BuildControl__control121())
        parser.AddParsedSubObject(__BuildControlAD_MinuteRadComboBox())
        parser.AddParsedSubObject(__BuildControl__control135())
        ' The interval combo sits between the markup before it and the pause label after it; it is
        ' built, filled and returned by its builder in this one call.
        parser.AddParsedSubObject(__BuildControlADSyncInterval())
        parser.AddParsedSubObject(__BuildControl__control173())
        parser.AddParsedSubObject(__BuildControlSecurityGroupSyncPause())
        parser.AddParsedSubObject(__BuildControl__control174())
        ' Trace data for the page view is recorded only after all children have been added.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 33244, 15754, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Produces the markup between tabs, closing comments for the Active Directory tab and opening
    ''' comments for the IP address ranges tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control175() As Global.System.Web.UI.LiteralControl
        ' Only HTML comments and whitespace are emitted, so this literal adds nothing visible to
        ' the page.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Active Directory Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Allowed IP Address Ranges Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48998, 151, True})
        Return literal
    End Function
End Class
End Namespace
