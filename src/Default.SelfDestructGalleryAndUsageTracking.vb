' Builds the last part of the self-destruct settings tab and the start of the usage-tracking tab
' on the admin system settings page, as a tree of ASP.NET and Telerik controls. Each builder
' creates one control, applies the page's stylesheet skin, sets its properties, passes it to the
' page inspector trace hook and returns it. Container builders attach their children through
' IParserAccessor.AddParsedSubObject, so the order of calls inside a container is the order in
' which the pieces render. Builders for named controls also store the new instance in a page
' field, so code-behind can read that control's state on postback.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the static markup between the encryption key row and the colour-scheme picker. It
    ''' closes the open key table and its fieldset, renders the whole logo fieldset, and opens the
    ''' colour-scheme fieldset. That last fieldset stays open until the literal from
    ''' __BuildControl__control1229 closes it, so the tags in these strings must stay balanced
    ''' across the separate builders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1213() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Changing this key will also require you to change the 'Web.config' file in the Self Destruct Message site's folder.<br />" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            vbCrLf &
            "                             </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            "                        " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Self Destruct Site Logo</legend>" & vbCrLf &
            " " & vbCrLf &
            "                            If you would like to use your own Logo for the Self Destruct Message site, you can manually copy across a new file to one of the paths below - the file needs to be called logo.png and the recommended dimensions are 360W x 75H." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Embedded Site:</strong> If you are using the embedded Self Destruct Site within your Passwordstate folder, you can copy the file to 'c:\inetpub\passwordstate\selfdestruct\content\assets\images' <br />" & vbCrLf &
            "                            <strong>Separate Site:</strong> If you have installed the Self Destruct Message site separately, you can copy the file to 'c:\inetpub\passwordstateselfdestruct\content\assets\images' <br /><br />" & vbCrLf &
            "                                                    " & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Color Scheme, Background Image & Custom CSS</legend>" & vbCrLf &
            "                              Please select the color scheme and background image you would like to show on the Self Destruct Message Site.                    " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            If you would like to customize certain CSS for the Self Destruct site, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/content/assets/css/global</strong> folder within your Self Destruct folder. " & vbCrLf &
            "                            You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in the Self Destruct Site. " & vbCrLf &
            vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             ")
        ' Literal controls in this class pass True as the last element of the trace array, and the
        ' other traced controls pass False. The other numbers are fixed per control and are only
        ' handed to the hook.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 256162, 2363, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first entry of the colour-scheme combo box. Text is what the admin sees and Value
    ''' is the stylesheet file name that is posted back. Selecting "Blue" therefore yields
    ''' "default.css", not a name derived from the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1215() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before any property is set, so the explicit Text and Value below
        ' override anything the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Blue"
        __ctrl.Value = "default.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 258767, 59, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry whose posted Value is the stylesheet name shown below. It is built the
    ''' same way as the other entries, and its position comes only from the order in
    ''' __BuildControl__control1214.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1216() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyan"
        __ctrl.Value = "cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 258864, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry. The Value string is the file name that the selection maps to, so
    ''' changing it changes which stylesheet the saved setting names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1217() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Dark Cyan"
        __ctrl.Value = "dark-cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 258958, 66, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry pairing a hyphenated file name with a two-word label. Value and Text are
    ''' set independently, so they need not match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1218() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Dark Green"
        __ctrl.Value = "dark-green.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259062, 68, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry. As with its siblings, only Value is posted back, so a label change
    ''' alone does not affect stored settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1219() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Deep Orange"
        __ctrl.Value = "deep-orange.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259168, 70, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry for the gray stylesheet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1220() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Gray"
        __ctrl.Value = "gray.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259276, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry for the orange stylesheet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1221() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Orange"
        __ctrl.Value = "orange.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259370, 60, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Colour-scheme entry for the pink stylesheet, and the last of the eight items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1222() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Pink"
        __ctrl.Value = "pink.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259468, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the combo box's item collection in a fixed order, and that order is both the display
    ''' order and the item index. "Blue" / "default.css" is index 0 and "Pink" / "pink.css" is index
    ''' 7. Inserting an entry in the middle shifts every later index.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1214(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control1215())
        __ctrl.Add(__BuildControl__control1216())
        __ctrl.Add(__BuildControl__control1217())
        __ctrl.Add(__BuildControl__control1218())
        __ctrl.Add(__BuildControl__control1219())
        __ctrl.Add(__BuildControl__control1220())
        __ctrl.Add(__BuildControl__control1221())
        __ctrl.Add(__BuildControl__control1222())
    End Sub

    ''' <summary>
    ''' Creates the colour-scheme picker and wires it to the SelfDestructCSSFile field, so
    ''' code-behind works with this exact instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructCSSFile() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any configuration, so the page field and the control in the
        ' tree are one object from the start.
        Me.SelfDestructCSSFile = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructCSSFile"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(180.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With AutoPostBack on, changing the selection posts the page back immediately instead of
        ' waiting for a button.
        __ctrl.AutoPostBack = True
        ' The inline style goes through IAttributeAccessor and is rendered verbatim as a style
        ' attribute. The !important margin takes precedence over the skin's own CSS.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 3px !important;")
        ' Items are added after the width, height and skin are set. The collection is the
        ' control's own Items, so nothing is copied.
        __BuildControl__control1214(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 258525, 1093, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the wrapper div and the "galleries" div that hold the background-image gallery. The
    ''' literal from __BuildControl__control1229 closes both.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1223() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                   " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <div class=""wrap demo-container size-medium"">" & vbCrLf &
            "                                <div class=""galleries"">" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259618, 249, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal placed before the gallery inside galleriesPanel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1224() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259934, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Configures the gallery's image area in place: a 500-pixel-high display area with the next
    ''' and previous buttons hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1225(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryImageAreaSettings)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowNextPrevImageButtons = False
    End Sub

    ''' <summary>
    ''' Hooks the gallery's client-side navigating event to a JavaScript function named
    ''' imageNavigate. Only the name is stored here, so a function by that name must exist in the
    ''' page's script for the handler to run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1227(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryClientEvents)
        __ctrl.OnNavigating = "imageNavigate"
    End Sub

    ''' <summary>
    ''' Reaches the client events through ClientSettings.ClientEvents and delegates to
    ''' __BuildControl__control1227. The settings object belongs to the gallery and is modified
    ''' rather than replaced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1226(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryClientSettings)
        __BuildControl__control1227(__ctrl.ClientEvents)
    End Sub

    ''' <summary>
    ''' Creates the background-image gallery in thumbnail mode, 870 pixels wide, and stores it in
    ''' RadImageGallery1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadImageGallery1() As Global.Telerik.Web.UI.RadImageGallery
        Dim __ctrl As Global.Telerik.Web.UI.RadImageGallery = New Global.Telerik.Web.UI.RadImageGallery()
        Me.RadImageGallery1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.RenderMode = Global.Telerik.Web.UI.RenderMode.Lightweight
        __ctrl.ID = "RadImageGallery1"
        __ctrl.DisplayAreaMode = Global.Telerik.Web.UI.ImageGalleryDisplayAreaMode.Thumbnails
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(870.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Visible = True
        ' The gallery lists images from this site-rooted folder. An image is offered as a
        ' background choice when it is present in that folder.
        __ctrl.ImagesFolderPath = "/images/selfdestruct"
        ' ImageAreaSettings and ClientSettings are read from the gallery and filled in place by
        ' the helper builders. The order matters only so that the gallery exists first.
        __BuildControl__control1225(__ctrl.ImageAreaSettings)
        __BuildControl__control1226(__ctrl.ClientSettings)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259976, 585, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal placed after the gallery inside galleriesPanel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1228() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 260561, 38, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the gallery in a server-side Panel with the "galleries" CSS class and stores it in
    ''' galleriesPanel. Code-behind can then show, hide or inspect the block as a unit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlgalleriesPanel() As Global.System.Web.UI.WebControls.Panel
        Dim __ctrl As Global.System.Web.UI.WebControls.Panel = New Global.System.Web.UI.WebControls.Panel()
        Me.galleriesPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "galleriesPanel"
        __ctrl.CssClass = "galleries"
        ' The leading literal is built first so that it is added as the panel's first child. The
        ' gallery follows, then the trailing whitespace, matching the markup order.
        Dim __literal As Global.System.Web.UI.LiteralControl = __BuildControl__control1224()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__literal)
        __parser.AddParsedSubObject(__BuildControlRadImageGallery1())
        __parser.AddParsedSubObject(__BuildControl__control1228())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 259867, 744, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the two gallery divs, the colour-scheme fieldset and the tab's outer div. Every tag
    ''' closed here was opened by an earlier literal in this tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1229() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 260611, 191, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the self-destruct settings tab. It creates the page view, stores it in
    ''' SelfDestructPageView and adds thirty-one children in rendering order. The markup builders
    ''' between the named controls carry the HTML that positions them, so moving one call moves that
    ''' control's place in the page and can unbalance the surrounding tags.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructPageView() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.SelfDestructPageView = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructPageView"
        Dim __literal As Global.System.Web.UI.LiteralControl = __BuildControl__control1188()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__literal)
        __parser.AddParsedSubObject(__BuildControlSelfDestructManualButton())
        __parser.AddParsedSubObject(__BuildControl__control1190())
        __parser.AddParsedSubObject(__BuildControlDownloadSelfDestructButton())
        __parser.AddParsedSubObject(__BuildControl__control1192())
        __parser.AddParsedSubObject(__BuildControlSelfDestructForcePassphrase())
        __parser.AddParsedSubObject(__BuildControl__control1196())
        __parser.AddParsedSubObject(__BuildControlSelfDestructSeePhassphrase())
        __parser.AddParsedSubObject(__BuildControl__control1200())
        __parser.AddParsedSubObject(__BuildControlAllowSelfDestructViaAPI())
        __parser.AddParsedSubObject(__BuildControl__control1204())
        __parser.AddParsedSubObject(__BuildControlSendSelfDestructMessagesButton())
        __parser.AddParsedSubObject(__BuildControl__control1205())
        __parser.AddParsedSubObject(__BuildControlLabel6())
        __parser.AddParsedSubObject(__BuildControl__control1206())
        __parser.AddParsedSubObject(__BuildControlSelfDestructDefaultPassphrase())
        __parser.AddParsedSubObject(__BuildControl__control1207())
        __parser.AddParsedSubObject(__BuildControlLabel7())
        __parser.AddParsedSubObject(__BuildControl__control1208())
        __parser.AddParsedSubObject(__BuildControlSelfDestructURL())
        __parser.AddParsedSubObject(__BuildControl__control1209())
        __parser.AddParsedSubObject(__BuildControlLabel8())
        __parser.AddParsedSubObject(__BuildControl__control1210())
        __parser.AddParsedSubObject(__BuildControlSelfDestructEncryptionKey())
        __parser.AddParsedSubObject(__BuildControl__control1211())
        __parser.AddParsedSubObject(__BuildControlGenerateNewSelfDestructKeyButton())
        ' The warning and logo markup from __BuildControl__control1213 must come right after the
        ' key-generation button and before the colour-scheme combo box, because that literal both
        ' closes the key section and opens the colour-scheme fieldset.
        __parser.AddParsedSubObject(__BuildControl__control1213())
        __parser.AddParsedSubObject(__BuildControlSelfDestructCSSFile())
        __parser.AddParsedSubObject(__BuildControl__control1223())
        ' The gallery panel sits between the literal that opens its wrapper divs and the literal
        ' that closes them.
        __parser.AddParsedSubObject(__BuildControlgalleriesPanel())
        __parser.AddParsedSubObject(__BuildControl__control1229())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249552, 11272, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Markup between the tabs: HTML comments marking the end of the self-destruct tab and the
    ''' start of the usage-tracking tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1230() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Self Destruct Messages Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Usage Tracking Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 260824, 138, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal before the usage-tracking content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1231() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 261021, 22, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Explanatory text for the usage-tracking section, ending with the prompt that introduces the
    ''' position selector.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1232() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <br />" & vbCrLf &
            "                    It's possible to track usage statistics (web page visits) to the Passwordstate web site, by adding your own custom JavaScript code below, and select the position on the page where you want the code to be inserted. The code will be inserted on the main /default.aspx page." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     <strong>Insert the JavaScript code below:</strong>&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 261108, 464, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Default choice of the position selector. Selected is True only on this item, so a fresh page
    ''' posts back "0", meaning no code is inserted. These list items are not passed to the trace
    ''' hook, unlike the other controls here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1234() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "Do not insert any code"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Position "1": the script goes right after the opening HEAD tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1235() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "Just after the beginning of the HEAD tag"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Position "2": the script goes right before the closing HEAD tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1236() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Just before the end of the HEAD tag"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Position "3": the script goes right before the closing BODY tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1237() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "3"
        __ctrl.Text = "Just before the end of the BODY tag"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the four positions in value order, so each item's index equals its numeric Value.
    ''' Selecting "Just before the end of the HEAD tag" gives index 2 and SelectedValue "2".
    ''' Reordering these calls would break that match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1233(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control1234())
        __ctrl.Add(__BuildControl__control1235())
        __ctrl.Add(__BuildControl__control1236())
        __ctrl.Add(__BuildControl__control1237())
    End Sub

    ''' <summary>
    ''' Creates the horizontal radio list for the insertion position and stores it in
    ''' TrackingCodePosition. Code-behind reads its SelectedValue, which is one of the strings "0"
    ''' to "3".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackingCodePosition() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.TrackingCodePosition = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TrackingCodePosition"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1233(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 261572, 583, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Line break between the position selector and the code editor area.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1238() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262155, 74, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates a server-side div with the ID "editor" and stores it in the editor field. No
    ''' children or attributes are added here, so it renders as an empty div unless other code fills
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControleditor() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.editor = __ctrl
        __ctrl.ID = "editor"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262229, 38, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Line break after the editor area, closing out the usage-tracking content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1239() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
            "  " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    " & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262267, 74, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the padded container for the usage-tracking tab and stores it in UsageTrackingDIV. It
    ''' holds the explanatory text, the position radio list, a spacer, the editor div and a closing
    ''' spacer, added in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UsageTrackingDIV = __ctrl
        __ctrl.ID = "UsageTrackingDIV"
        ' Padding is set as a raw style attribute, because HtmlGenericControl has no typed padding
        ' property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px;")
        Dim __literal As Global.System.Web.UI.LiteralControl = __BuildControl__control1232()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__literal)
        __parser.AddParsedSubObject(__BuildControlTrackingCodePosition())
        __parser.AddParsedSubObject(__BuildControl__control1238())
        __parser.AddParsedSubObject(__BuildControleditor())
        __parser.AddParsedSubObject(__BuildControl__control1239())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 261043, 1304, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal that follows the usage-tracking container in the page markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1240() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262347, 18, True})
        Return __ctrl
    End Function
End Class
End Namespace
