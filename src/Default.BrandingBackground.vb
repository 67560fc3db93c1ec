' Builds the server-side control tree for the branding tab's background settings, and for the
' start of the tab that checks for new builds, on an admin system-settings page. Each builder
' method creates one Telerik or ASP.NET control, or a literal holding the raw HTML between
' controls, and sets its properties. Named controls are stored in the page's fields before they
' are returned. __BuildControlBrandingPage then adds the returned objects, one after another, as
' children of the BrandingPage page view. The background combo box and its colour picker sit
' inside an AJAX panel. The clear button and the upload control hand their events to named
' client-side script functions. Literal fragments open and close table cells and fieldsets, so the
' order of the AddParsedSubObject calls is what keeps the rendered markup balanced.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control538 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control538() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds one entry of the background-colour drop-down; the item is created and returned
        ' here, and only becomes visible once __BuildControl__control522 adds it to the combo
        ' box's Items collection.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The theme skin is applied before any property is assigned, so the Text and Value set
        ' below override whatever the skin supplies for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' Text and Value hold the same string, so the combo box's selected value is exactly the
        ' palette name the user sees, for example "Solstice".
        __ctrl.Text = "Solstice"

        __ctrl.Value = "Solstice"

        ' The trace call receives the finished item and a fixed set of arguments; its last
        ' argument is False here, as for every non-literal control in this class, and True for the
        ' LiteralControl builders.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132678, 60, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control539 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control539() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' Same pattern as the item above: display text and stored value are identical, so choosing
        ' this entry yields the value "Technic".
        __ctrl.Text = "Technic"

        __ctrl.Value = "Technic"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132796, 58, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control540 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control540() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' Selecting this entry makes the combo box report "Trek" as both its text and its value.
        __ctrl.Text = "Trek"

        __ctrl.Value = "Trek"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132912, 52, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control541 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control541() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' Selecting this entry makes the combo box report "Urban" as both its text and its value.
        __ctrl.Text = "Urban"

        __ctrl.Value = "Urban"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133022, 54, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control542 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control542() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' This is the last entry added to the list, so it appears at the bottom of the drop-down,
        ' with text and value both "Verve".
        __ctrl.Text = "Verve"

        __ctrl.Value = "Verve"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133134, 54, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control522 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control522(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the background palette combo box with twenty items, passed in as the combo's Items
        ' collection rather than the combo itself. Each item is built by its own method and added
        ' straight away, so its position in the drop-down follows the order of these calls. For
        ' example, the item from __BuildControl__control538 is the sixteenth added and sits at
        ' index 15.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control523()

        ' Add appends to the end of the collection; moving any pair of build-and-add calls changes
        ' where that palette appears in the list.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control524()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control525()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control526()

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control527()

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control528()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control529()

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control530()

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl9 = Me.__BuildControl__control531()

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl10 = Me.__BuildControl__control532()

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl11 = Me.__BuildControl__control533()

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl12 = Me.__BuildControl__control534()

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl13 = Me.__BuildControl__control535()

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl14 = Me.__BuildControl__control536()

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl15 = Me.__BuildControl__control537()

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl16 = Me.__BuildControl__control538()

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl17 = Me.__BuildControl__control539()

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl18 = Me.__BuildControl__control540()

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl19 = Me.__BuildControl__control541()

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem

        ' The item from __BuildControl__control542 is added twentieth and last, so it takes index
        ' 19, the final position.
        __ctrl20 = Me.__BuildControl__control542()

        __ctrl.Add(__ctrl20)

    End Sub

    '''<summary>
    '''BackgroundColorPalette control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox

        ' Creates the drop-down from which the page background palette is chosen. The page field
        ' is assigned as soon as the control exists, so code elsewhere on the page that reads
        ' BackgroundColorPalette refers to this same instance.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.BackgroundColorPalette = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "BackgroundColorPalette"

        ' Skin is set explicitly after ApplyStyleSheetSkin, so this value wins over any skin from
        ' the theme.
        __ctrl.Skin = "Metro"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0, System.Web.UI.WebControls.UnitType.Pixel)

        ' With AutoPostBack on, each change of selection submits the page at once instead of
        ' waiting for a separate save action.
        __ctrl.AutoPostBack = True

        ' Validation is turned off for that postback, so validators elsewhere on the settings page
        ' cannot block a palette change.
        __ctrl.CausesValidation = False

        ' The items are added only after the combo box's own properties are set, by passing its
        ' Items collection to the method that appends all twenty entries.
        Me.__BuildControl__control522(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 130721, 2601, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control543 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control543() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Static HTML shown between the palette drop-down and the colour picker: two line breaks
        ' and the bold caption for the page background colour.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                <br /><br />" & vbCrLf & "                                                <strong>Page Background Color:</strong>" & vbCrLf & "                                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133322, 201, True)

        Return __ctrl

    End Function

    '''<summary>
    '''BackgroundPalettePreview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBackgroundPalettePreview() As Global.Telerik.Web.UI.RadColorPicker

        ' Creates the colour picker that sits beside the palette drop-down, stores it in the
        ' page's BackgroundPalettePreview field and sets it to the fixed width also used by the
        ' combo box.
        Dim __ctrl As Global.Telerik.Web.UI.RadColorPicker

        __ctrl = New Global.Telerik.Web.UI.RadColorPicker

        Me.BackgroundPalettePreview = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "BackgroundPalettePreview"

        ' Custom colours are enabled, so the picker is not limited to the colours of its preset.
        __ctrl.EnableCustomColor = True

        __ctrl.Skin = "Metro"

        ' The preset is chosen by casting the integer 7 to Telerik's ColorPreset enumeration
        ' rather than naming an enum member.
        __ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)

        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133523, 208, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control544 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control544() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A line break and indentation only; it keeps the whitespace of the page markup after the
        ' colour picker.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133731, 54, True)

        Return __ctrl

    End Function

    '''<summary>
    '''BackgroundColorPalettePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBackgroundColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel

        ' Builds the AJAX panel that groups the palette drop-down and the colour picker. Because
        ' the combo box posts back from inside this panel, RadAjaxPanel can handle that postback
        ' as a partial update rather than a full page reload.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.BackgroundColorPalettePanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "BackgroundColorPalettePanel"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control521()

        ' Children are added through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses, so they enter the panel's control collection in the order of these calls.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox

        ' The combo box is added after the opening literal and before the caption literal, so its
        ' drop-down renders above the "Page Background Color" caption.
        __ctrl2 = Me.__BuildControlBackgroundColorPalette()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control543()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadColorPicker

        ' The colour picker follows the caption literal, so it renders beneath that caption and
        ' before the trailing whitespace literal.
        __ctrl4 = Me.__BuildControlBackgroundPalettePreview()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control544()

        __parser.AddParsedSubObject(__ctrl5)

        ' The panel is traced only after all five of its children have been added.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 130597, 3211, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control545 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the table cell that holds the AJAX panel, adds a 10px spacer cell and opens the
        ' cell where the information icon and note follow; the tags are opened and closed across
        ' several literals, so they must stay in this order.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""vertical-align: top; width: 10px;""></td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                     ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133808, 296, True)

        Return __ctrl

    End Function

    '''<summary>
    '''Image10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image

        ' Creates the small information icon placed in front of the readability note and stores it
        ' in the page's Image10 field.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image10 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image10"

        ' The leading "~" is resolved against the application root when the control renders, so
        ' the path does not depend on which folder this page lives in.
        __ctrl.ImageUrl = "~/images/red-info-16.png"

        ' AbsBottom aligns the icon's bottom with the bottom of the text line, so it sits level
        ' with the note that follows.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134104, 100, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control546 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' One long fragment of markup. It holds the readability note, closes the background table
        ' and fieldset, renders the fieldset with the guidance on custom CSS, and opens the
        ' fieldset for the login screen background image. The button and upload control built next
        ' are placed inside that last fieldset.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Note: It is recommended you use white or light background colors for better readability." & vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 10px""></td>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                    <fieldset style=""width: 340px; height: 330px;"">" & vbCrLf & "                                    <legend class=""title"">Custom CSS</legend>" & vbCrLf & "                                        If you would like to customize certain CSS for Passwordstate as well, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/App_Themes folder</strong>.<br /><br />" & vbCrLf & "                                        You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in Passwordstate." & vbCrLf & "                                       " & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        " & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Login Screen Background Image</legend>" & vbCrLf & "                                  Please select the background image you would like to show on the login screens in Passwordstate (gif, png, or jpg).                    " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134204, 1720, True)

        Return __ctrl

    End Function

    '''<summary>
    '''ClearBackgroundButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlClearBackgroundButton() As Global.Telerik.Web.UI.RadButton

        ' Creates the button that clears the login screen background and stores it in the page's
        ' ClearBackgroundButton field.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton

        __ctrl = New Global.Telerik.Web.UI.RadButton

        Me.ClearBackgroundButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ClearBackgroundButton"

        __ctrl.Skin = "Metro"

        __ctrl.Text = "Clear Background"

        ' The click is handled in the browser by the script function of exactly this name;
        ' renaming either the function or this string breaks the button without any server-side
        ' error.
        __ctrl.OnClientClicked = "clearBackgrounButtonPressed"

        __ctrl.CausesValidation = False

        ' AutoPostBack is off, so a click does not submit the page; all of its effect comes from
        ' the client function named above.
        __ctrl.AutoPostBack = False

        ' The style is written as a raw HTML attribute through IAttributeAccessor. Floating left
        ' with a right margin places the button beside the upload control, which is also floated
        ' left.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135924, 250, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control547 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace only, between the clear button and the upload control.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                             ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136174, 33, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control548 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control548(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)

        ' Sets the upload control's "Select" button caption. It is reached through the control's
        ' Localization object, which is passed in rather than the control itself.
        __ctrl.Select = "Upload Background"

    End Sub

    '''<summary>
    '''AsyncUpload4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAsyncUpload4() As Global.Telerik.Web.UI.RadAsyncUpload

        ' Creates the upload control for the login screen background image and stores it in the
        ' page's AsyncUpload4 field.
        Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl = New Global.Telerik.Web.UI.RadAsyncUpload

        Me.AsyncUpload4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AsyncUpload4"

        __ctrl.Skin = "Metro"

        ' Failure, selection, completion and removal of an upload are each passed to the script
        ' function of the given name, so these strings must match functions defined in the page's
        ' client script.
        __ctrl.OnClientFileUploadFailed = "onUploadFailed"

        __ctrl.OnClientFileSelected = "onFileSelected"

        __ctrl.OnClientFileUploaded = "onFileUploaded4"

        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved4"

        ' Only one file input is offered, so a single background image can be chosen at a time.
        __ctrl.MaxFileInputsCount = 1

        ' The allowed extensions are .png, .gif, .jpg and .jpeg, matching the formats named in the
        ' instructions above the control; a file with any other extension is rejected by the
        ' control.
        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}

        ' TimeSpan.Parse reads "00:05:00" as hours:minutes:seconds, which gives five minutes for
        ' the temporary-file lifetime.
        __ctrl.TemporaryFileExpiration = System.TimeSpan.Parse("00:05:00")

        ' With TargetFolder set, RadAsyncUpload saves the uploaded file into this
        ' application-relative folder when the page posts back, which is the same folder used for
        ' logo uploads.
        __ctrl.TargetFolder = "~/images/logos/"

        ' Floated left so that it lines up on one row with the clear button.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        ' The caption is applied after all other properties, through the control's Localization
        ' object.
        Me.__BuildControl__control548(__ctrl.Localization)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136207, 525, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control549 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Two line breaks that separate the button row from the preview image below it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136732, 72, True)

        Return __ctrl

    End Function

    '''<summary>
    '''LoginScreenBackground control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLoginScreenBackground() As Global.System.Web.UI.HtmlControls.HtmlImage

        ' Creates the image element that previews the login screen background and stores it in the
        ' page's LoginScreenBackground field. As an HtmlImage it renders as a plain img tag and
        ' has no theme skin applied.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.LoginScreenBackground = __ctrl

        __ctrl.ID = "LoginScreenBackground"

        __ctrl.Src = ""

        ' The preview is sized to 100% of its container in both width and height, so the image is
        ' stretched to fill the fieldset.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136804, 90, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control550 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the login-background fieldset and the div that wraps the whole branding tab; it
        ' must stay the last child added to BrandingPage.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf & "                    </div>" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136894, 83, True)

        Return __ctrl

    End Function

    '''<summary>
    '''BrandingPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBrandingPage() As Global.Telerik.Web.UI.RadPageView

        ' Builds the branding tab's page view by adding 49 children in render order. Literals
        ' alternate with controls, such as title text boxes, labels, logo images, restore buttons
        ' and upload controls, then the base colour panel and the background section. Each child
        ' builder also stores its named control in the matching page field, so after this method
        ' has run those fields refer to the instances that will be rendered.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The page field is set before any children are built, so BrandingPage is already in place
        ' while the nested builders run.
        Me.BrandingPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "BrandingPage"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control466()

        ' One IParserAccessor reference is reused for all 49 additions; each call appends to the
        ' page view's control collection.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl2 = Me.__BuildControlShowBuilNoToAllUsers()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control470()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox

        __ctrl4 = Me.__BuildControlPageTitle()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control471()

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox

        __ctrl6 = Me.__BuildControlHeaderColumnPadding()

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control472()

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Label

        __ctrl8 = Me.__BuildControlTitleLabel()

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control474()

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl10 = Me.__BuildControlLogoBaseColorDiv()

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control477()

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadButton

        __ctrl12 = Me.__BuildControlRestoreLogoButton()

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control478()

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl14 = Me.__BuildControlAsyncUpload1()

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control480()

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox

        __ctrl16 = Me.__BuildControlDialogTitle()

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control481()

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Label

        __ctrl18 = Me.__BuildControlDialogLabel()

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control483()

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl20 = Me.__BuildControlDialogLogo()

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.LiteralControl

        __ctrl21 = Me.__BuildControl__control484()

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadButton

        __ctrl22 = Me.__BuildControlRestoreDialogLogoButton()

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.LiteralControl

        __ctrl23 = Me.__BuildControl__control485()

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl24 = Me.__BuildControlAsyncUpload2()

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.LiteralControl

        __ctrl25 = Me.__BuildControl__control487()

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.TextBox

        __ctrl26 = Me.__BuildControlMobileTitle()

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As Global.System.Web.UI.LiteralControl

        __ctrl27 = Me.__BuildControl__control488()

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.Label

        __ctrl28 = Me.__BuildControlLabel4()

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As Global.System.Web.UI.LiteralControl

        __ctrl29 = Me.__BuildControl__control490()

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl30 = Me.__BuildControlMobileLogo()

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As Global.System.Web.UI.LiteralControl

        __ctrl31 = Me.__BuildControl__control491()

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadButton

        __ctrl32 = Me.__BuildControlRestoreMobileLogoButton()

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As Global.System.Web.UI.LiteralControl

        __ctrl33 = Me.__BuildControl__control492()

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl34 = Me.__BuildControlAsyncUpload3()

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As Global.System.Web.UI.LiteralControl

        __ctrl35 = Me.__BuildControl__control494()

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.RadAjaxPanel

        ' The base colour panel is the last group added before the background section, which
        ' starts with the information icon and text built next.
        __ctrl36 = Me.__BuildControlBaseColorPalettePanel()

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As Global.System.Web.UI.LiteralControl

        __ctrl37 = Me.__BuildControl__control519()

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.Image

        __ctrl38 = Me.__BuildControlImage11()

        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As Global.System.Web.UI.LiteralControl

        __ctrl39 = Me.__BuildControl__control520()

        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.Telerik.Web.UI.RadAjaxPanel

        ' The background palette panel is added as the 40th child; the literal that follows it
        ' closes the table cell that the panel sits in.
        __ctrl40 = Me.__BuildControlBackgroundColorPalettePanel()

        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As Global.System.Web.UI.LiteralControl

        __ctrl41 = Me.__BuildControl__control545()

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.Image

        __ctrl42 = Me.__BuildControlImage10()

        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As Global.System.Web.UI.LiteralControl

        __ctrl43 = Me.__BuildControl__control546()

        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As Global.Telerik.Web.UI.RadButton

        ' The clear button and then the upload control are added as consecutive siblings (children
        ' 44 and 46, separated by whitespace), which is what lets their left floats place them on
        ' one row.
        __ctrl44 = Me.__BuildControlClearBackgroundButton()

        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As Global.System.Web.UI.LiteralControl

        __ctrl45 = Me.__BuildControl__control547()

        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl46 = Me.__BuildControlAsyncUpload4()

        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As Global.System.Web.UI.LiteralControl

        __ctrl47 = Me.__BuildControl__control549()

        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As Global.System.Web.UI.HtmlControls.HtmlImage

        ' The preview image is added after the upload control and its line breaks, so it renders
        ' below the button row.
        __ctrl48 = Me.__BuildControlLoginScreenBackground()

        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As Global.System.Web.UI.LiteralControl

        __ctrl49 = Me.__BuildControl__control550()

        __parser.AddParsedSubObject(__ctrl49)

        ' The page view is traced only after all 49 children are in place.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117868, 19131, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control551 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Emits HTML comments that mark the end of the branding tab and the start of the tab for
        ' new builds; they are sent to the browser as written and have no effect on rendering.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Branding Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136999, 127, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control552 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Introductory text for the new-builds tab, with two notes and the caption of the
        ' drop-down that sets how often to check.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    To check for new builds of Passwordstate, please select the appropriate options below, then click on the 'Save' button." & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>Note 1:</strong> If new builds are found, you will receive a new notification in the Notification Centre.<br />" & vbCrLf & "                    <strong>Note 2:</strong>  If you want to manually check for any new builds, you can do this on the Backups and Upgrades screen, by clicking on the 'Upgrade Now' button." & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Check for new builds every:</strong>&nbsp;<br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137184, 720, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control554 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control554() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the first option of the check-interval drop-down. Unlike the palette items, its
        ' Text and Value differ.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Do not check for new builds"

        ' The value is a day count held as a string, and "0" is paired with the text that turns
        ' the check off; reading it back therefore gives "0" rather than the text.
        __ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138081, 72, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control555 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control555() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Every 7 Days"

        ' Picking "Every 7 Days" makes the drop-down's selected value "7", the same number written
        ' in the text.
        __ctrl.Value = "7"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138183, 57, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control556 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control556() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Every 14 Days"

        ' Following the same rule, "Every 14 Days" gives the value "14", so the stored value is
        ' always the number of days written in the option's text.
        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138270, 59, False)

        Return __ctrl

    End Function
End Class
End Namespace
