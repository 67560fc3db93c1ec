' Builds the branding part of the system settings page by hand: a Telerik combo box of named
' palettes and a color picker preview are created, skinned and configured, then placed with
' literal HTML inside an AJAX panel. After the panel comes markup that closes that table and opens
' the Page Background Color fieldset. Each builder makes one control, stores it in its page field
' when it has one, applies the page skin before setting properties, records trace data and returns
' it. The panel builder calls the others in a fixed order, and that order is the render order.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Builds one palette entry; every item builder below has this shape and differs only in
        ''' the palette name and its fixed trace values, so adding a palette means a new builder
        ''' plus a call in the list builder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control504() As RadComboBoxItem
            ' A fresh item is created on each call, so every build of the page gets its own
            ' entries.
            Dim item As New RadComboBoxItem()
            ' The page skin is applied before Text and Value are set, so these explicit
            ' assignments, not the skin, decide what the entry shows.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Median"
            ' Text and Value are the same string, so code reading the selected value gets the
            ' palette name exactly as displayed, for example "Median".
            item.Value = "Median"
            ' Hands the finished item, with no extra object, two fixed numbers and a False flag,
            ' to the page's trace hook; in the builders shown here the flag is True only for
            ' literal text controls.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127282, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control505() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Metro"
            item.Value = "Metro"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127388, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control506() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Module"
            item.Value = "Module"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127492, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control507() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Office"
            item.Value = "Office"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127598, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control508() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Opulent"
            item.Value = "Opulent"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127704, 58, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control509() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Oriel"
            item.Value = "Oriel"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127812, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control510() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Origin"
            item.Value = "Origin"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127916, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control511() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Paper"
            item.Value = "Paper"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 128022, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control512() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Solstice"
            item.Value = "Solstice"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 128126, 60, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control513() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Technic"
            item.Value = "Technic"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 128236, 58, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control514() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Trek"
            item.Value = "Trek"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 128344, 52, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control515() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Urban"
            item.Value = "Urban"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 128446, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control516() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Verve"
            item.Value = "Verve"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 128550, 54, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills the palette list with twenty items, one from each builder numbered 497 through
        ''' 516; the combo shows them in call order, so moving a call moves the entry, and a builder
        ''' whose call is removed never appears.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control496(ByVal items As RadComboBoxItemCollection)
            items.Add(__BuildControl__control497())
            items.Add(__BuildControl__control498())
            items.Add(__BuildControl__control499())
            items.Add(__BuildControl__control500())
            items.Add(__BuildControl__control501())
            items.Add(__BuildControl__control502())
            items.Add(__BuildControl__control503())
            items.Add(__BuildControl__control504())
            items.Add(__BuildControl__control505())
            items.Add(__BuildControl__control506())
            items.Add(__BuildControl__control507())
            items.Add(__BuildControl__control508())
            items.Add(__BuildControl__control509())
            items.Add(__BuildControl__control510())
            items.Add(__BuildControl__control511())
            items.Add(__BuildControl__control512())
            items.Add(__BuildControl__control513())
            items.Add(__BuildControl__control514())
            items.Add(__BuildControl__control515())
            items.Add(__BuildControl__control516())
        End Sub

        ''' <summary>
        ''' Builds the base palette dropdown that sits inside the AJAX panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBaseColorPalette() As RadComboBox
            Dim combo As New RadComboBox()
            ' The combo is stored in the page field before it is configured, so page code and
            ' event handlers work with this same instance.
            BaseColorPalette = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "BaseColorPalette"
            ' Set after ApplyStyleSheetSkin, so this Metro skin wins over any theme value for the
            ' property.
            combo.Skin = "Metro"
            ' 200 pixels, the same width as the preview picker, so both line up in the column.
            combo.Width = New Unit(200.0R, UnitType.Pixel)
            ' Any change of selection posts back at once; because the combo sits inside the AJAX
            ' panel, that postback updates the panel rather than reloading the whole page.
            combo.AutoPostBack = True
            ' The postback skips page validation, so choosing a palette still works when other
            ' fields on the settings page are invalid.
            combo.CausesValidation = False
            ' Items are added last, straight into this combo's own Items collection.
            __BuildControl__control496(combo.Items)
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 126311, 2411, False})
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control517() As LiteralControl
            ' Static markup between the combo and the picker: two line breaks and the bold Base
            ' Color label, so the picker renders below the dropdown under that heading.
            Dim literal As New LiteralControl(vbCrLf & "                                        <br /><br />" &
                vbCrLf & "                                        <strong>Base Color:</strong>" &
                vbCrLf & "                                        ")
            ' The True flag marks this as literal text; the two numbers are fixed for this
            ' control.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128722, 166, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the color preview picker shown below the palette list, stored in its page field
        ''' before configuration like the combo.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBasePalettePreview() As RadColorPicker
            Dim picker As New RadColorPicker()
            BasePalettePreview = picker
            picker.ApplyStyleSheetSkin(Me)
            picker.ID = "BasePalettePreview"
            ' Lets the user enter a color outside the preset swatches.
            picker.EnableCustomColor = True
            picker.Skin = "Metro"
            ' The preset comes from a raw number cast to ColorPreset rather than a named member;
            ' changing the number changes which built-in swatch set appears.
            picker.Preset = CType(7, ColorPreset)
            picker.Width = New Unit(200.0R, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {picker, Nothing, 128888, 194, False})
            Return picker
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control518() As LiteralControl
            ' Whitespace only, keeping the rendered HTML indented before the panel closes.
            Dim literal As New LiteralControl(vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129082, 46, True})
            Return literal
        End Function

        ''' <summary>
        ''' Assembles the AJAX panel from five children, in this order: intro text, palette combo,
        ''' Base Color label, preview picker and closing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBaseColorPalettePanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            BaseColorPalettePanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "BaseColorPalettePanel"
            Dim introText As LiteralControl = __BuildControl__control495()
            ' The panel is used through IParserAccessor so children are added the same way markup
            ' parsing adds them; each call appends, so swapping two calls swaps their positions on
            ' the page.
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(introText)
            Dim paletteCombo As RadComboBox = __BuildControlBaseColorPalette()
            parser.AddParsedSubObject(paletteCombo)
            Dim baseColorText As LiteralControl = __BuildControl__control517()
            parser.AddParsedSubObject(baseColorText)
            Dim previewPicker As RadColorPicker = __BuildControlBasePalettePreview()
            parser.AddParsedSubObject(previewPicker)
            Dim closingText As LiteralControl = __BuildControl__control518()
            parser.AddParsedSubObject(closingText)
            ' The panel's trace data is recorded only after all five children are attached.
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 126201, 2950, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control519() As LiteralControl
            ' Closes the table cell holding the panel, then opens a 10 px spacer cell and a new
            ' top-aligned cell for the info note that follows.
            Dim literal As New LiteralControl(vbCrLf & "                                        </td>" &
                vbCrLf & "                                                <td style=""vertical-align: top; width: 10px;""></td>" &
                vbCrLf & "                                                <td style=""vertical-align: top;"">" &
                vbCrLf & "                                                     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129151, 286, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the small info icon shown before the default-color note; the URL starts with ~ so
        ''' it resolves from the application root, not from this page's folder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage11() As Image
            Dim img As New Image()
            Image11 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image11"
            img.ImageUrl = "~/images/red-info-16.png"
            ' AbsBottom aligns the icon's bottom with the bottom of the line, keeping it level
            ' with the note text.
            img.ImageAlign = ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 129437, 100, False})
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control520() As LiteralControl
            ' Starts with a non-breaking space so the note stays one space right of the icon. It
            ' then closes the note cell, row, table, fieldset and outer cell, and opens a spacer
            ' cell and a fixed 360 by 330 px fieldset for the page background color. The inner
            ' table, row and cell it opens stay open, so the markup after it must close them.
            Dim literal As New LiteralControl("&nbsp;Default color is #0080af." &
                vbCrLf & "                                                </td>" &
                vbCrLf & "                                            </tr>" &
                vbCrLf & "                                        </table>" &
                vbCrLf & "                                    </fieldset>" &
                vbCrLf & "                                </td>" &
                vbCrLf & "                                <td style=""vertical-align: top; width: 10px""></td>" &
                vbCrLf & "                                <td style=""vertical-align: top;"">" &
                vbCrLf & "                                    <fieldset style=""width: 360px; height: 330px;"">" &
                vbCrLf & "                                    <legend class=""title"">Page Background Color</legend>" &
                vbCrLf & "                                        Please select the Page Background Color to use throughout Passwordstate.<br /><br />" &
                vbCrLf & "                                        <table style=""border: 0px;"">" &
                vbCrLf & "                                            <tr>" &
                vbCrLf & "                                                <td style=""vertical-align: top;"">" &
                vbCrLf & "                                                <strong>Color Palette</strong>" &
                vbCrLf & "                                                ")
            ' Literal text, so the trace flag is True, as for the other literals.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129537, 1060, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control521() As LiteralControl
            ' Whitespace between the Color Palette heading and the next control, kept for the
            ' rendered indentation.
            Dim literal As New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130667, 54, True})
            Return literal
        End Function

        ''' <summary>
        ''' Starts a second run of palette entries. Each one is built as its own object rather than
        ''' reusing items from the first list, so editing one list leaves the other untouched.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control523() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Apex"
            item.Value = "Apex"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130974, 52, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control524() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Aspect"
            item.Value = "Aspect"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131084, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control525() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Civic"
            item.Value = "Civic"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131198, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control526() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Concourse"
            item.Value = "Concourse"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131310, 62, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control527() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Equity"
            item.Value = "Equity"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131430, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control528() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Flow"
            item.Value = "Flow"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131544, 52, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control529() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Foundry"
            item.Value = "Foundry"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131654, 58, False})
            Return item
        End Function

        ''' <summary>
        ''' Median begins the run of names that match the first list in the same order: Median,
        ''' Metro, Module, Office, Opulent, Oriel, Origin and Paper.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control530() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Median"
            item.Value = "Median"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131770, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control531() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Metro"
            item.Value = "Metro"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131884, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control532() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Module"
            item.Value = "Module"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131996, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control533() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Office"
            item.Value = "Office"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132110, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control534() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Opulent"
            item.Value = "Opulent"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132224, 58, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control535() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Oriel"
            item.Value = "Oriel"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132340, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control536() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Origin"
            item.Value = "Origin"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132452, 56, False})
            Return item
        End Function

        ''' <summary>
        ''' Paper is the last entry built in this run; like the others, it only shows once a list
        ''' builder adds it to a combo's Items collection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control537() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Paper"
            item.Value = "Paper"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132566, 54, False})
            Return item
        End Function

    End Class
End Namespace
