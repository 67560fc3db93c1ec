' Builds the Telerik drop-downs and the static markup around them for picking a sync time: an hour
' list, a minute list in five-minute steps, and a list of schedule intervals whose first entry is
' "Once a day only". Each item builder creates one RadComboBoxItem, applies the page skin, sets
' Text and Value, and reports the item to __PageInspector_SetTraceData before returning it.
' Collection fillers call the item builders in a fixed order and add each result, so call order is
' display order. The combo builders store the new box in the page fields AD_HourRadComboBox and
' AD_MinuteRadComboBox, style it, and then fill its Items.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the hour item shown and submitted as "14"; it is added at index 14 of the hour list
    ''' by __BuildControl__control96.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem
        ' A new item per call, so each combo owns distinct item instances and nothing is shared
        ' between lists.
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text and Value are set, so these explicit settings take
        ' precedence over any values the page's stylesheet theme supplies.
        item.ApplyStyleSheetSkin(Me)
        ' Text and Value are the same string, so the value read back from the combo is exactly the
        ' two-digit text the user saw, for example "14", and parsing it gives the hour.
        item.Text = "14"
        item.Value = "14"
        ' Registers the finished item with the page inspector; the array values are fixed for this
        ' item and are passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40145, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour item "15", index 15 in the hour list; built exactly like the "14" item, differing only
    ''' in text, value and trace data.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40251, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour item "16"; like its neighbours it reuses the create, skin, set, trace, return sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40357, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40463, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour item "18"; text and value stay two-character strings throughout the hour list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40569, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40675, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour item "20"; each hour builder is called once, from __BuildControl__control96, so it runs
    ''' once per combo build.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40781, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40887, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40993, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour item "23", the last one added to the hour list, so the largest hour the combo offers is
    ''' 23.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41099, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the hour combo's item collection. The Add calls run in the order written, so index in
    ''' the collection follows call order: the first call, control97, lands at index 0 and
    ''' control111 at index 14, which matches its text "14". The single local variable is reused
    ''' safely because each item is added before the variable is overwritten. Reordering these calls
    ''' reorders the list the user sees.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control97()
        __ctrl.Add(item)
        item = Me.__BuildControl__control98()
        __ctrl.Add(item)
        item = Me.__BuildControl__control99()
        __ctrl.Add(item)
        item = Me.__BuildControl__control100()
        __ctrl.Add(item)
        item = Me.__BuildControl__control101()
        __ctrl.Add(item)
        item = Me.__BuildControl__control102()
        __ctrl.Add(item)
        item = Me.__BuildControl__control103()
        __ctrl.Add(item)
        item = Me.__BuildControl__control104()
        __ctrl.Add(item)
        item = Me.__BuildControl__control105()
        __ctrl.Add(item)
        item = Me.__BuildControl__control106()
        __ctrl.Add(item)
        item = Me.__BuildControl__control107()
        __ctrl.Add(item)
        item = Me.__BuildControl__control108()
        __ctrl.Add(item)
        item = Me.__BuildControl__control109()
        __ctrl.Add(item)
        item = Me.__BuildControl__control110()
        __ctrl.Add(item)
        ' From here on the added items are the ones built above, "14" through "23", completing the
        ' 24 entries of the hour list.
        item = Me.__BuildControl__control111()
        __ctrl.Add(item)
        item = Me.__BuildControl__control112()
        __ctrl.Add(item)
        item = Me.__BuildControl__control113()
        __ctrl.Add(item)
        item = Me.__BuildControl__control114()
        __ctrl.Add(item)
        item = Me.__BuildControl__control115()
        __ctrl.Add(item)
        item = Me.__BuildControl__control116()
        __ctrl.Add(item)
        item = Me.__BuildControl__control117()
        __ctrl.Add(item)
        item = Me.__BuildControl__control118()
        __ctrl.Add(item)
        item = Me.__BuildControl__control119()
        __ctrl.Add(item)
        item = Me.__BuildControl__control120()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the hour combo, publishes it through the AD_HourRadComboBox field, sets its look and
    ''' fills it. Called while the page's control tree is built; it returns the combo for the caller
    ''' to place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAD_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is set before any configuration, so page code using AD_HourRadComboBox refers
        ' to this same instance once the build has run.
        Me.AD_HourRadComboBox = combo
        ' Skin is applied first so the ID, skin name and sizes set below are the values that take
        ' effect.
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_HourRadComboBox"
        combo.Skin = "Metro"
        ' The drop-down is 280 pixels wide while the box itself is only 45 pixels, so the closed
        ' box fits a two-digit value and the open list has room for the layout given by the CSS
        ' class set next.
        combo.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        combo.Width = New Global.System.Web.UI.WebControls.Unit(45.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Items are added last, after all visual properties are set; the collection passed is the
        ' combo's own Items, so the filler writes directly into it.
        Me.__BuildControl__control96(combo.Items)
        ' Reports the combo to the page inspector with values fixed for this control.
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 38395, 2886, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static label text that follows the hour combo in the rendered page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.LiteralControl
        ' The line breaks and spaces are emitted verbatim as part of the output HTML; "&nbsp;"
        ' keeps the word "Hour" from wrapping away from the box.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 41281, 106, True})
        Return literal
    End Function

    ''' <summary>
    ''' Minute item "00", the first entry of the minute list at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' The leading zero is part of both text and value, so code comparing the selected value
        ' must use "00" or "05", not "0" or "5"; parsing to an integer removes the difference.
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41647, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute item "05"; minute items step by five, so the index in the list times five gives the
    ''' minute, here index 1 gives 5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41749, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41851, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute item "15", index 3, and 3 times 5 is 15.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41953, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42055, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42157, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute item "30", index 6 in the minute list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42259, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42361, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42463, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute item "45", index 9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42565, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42667, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute item "55", index 11, the last minute offered; no value between the five-minute steps
    ''' can be chosen from this list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42769, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the minute combo with twelve items in ascending order, "00" to "55". As with the hour
    ''' list, the order of these calls is the order shown, and each item is added before the local
    ''' variable is reused.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control122(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control123()
        __ctrl.Add(item)
        item = Me.__BuildControl__control124()
        __ctrl.Add(item)
        item = Me.__BuildControl__control125()
        __ctrl.Add(item)
        item = Me.__BuildControl__control126()
        __ctrl.Add(item)
        item = Me.__BuildControl__control127()
        __ctrl.Add(item)
        item = Me.__BuildControl__control128()
        __ctrl.Add(item)
        item = Me.__BuildControl__control129()
        __ctrl.Add(item)
        item = Me.__BuildControl__control130()
        __ctrl.Add(item)
        item = Me.__BuildControl__control131()
        __ctrl.Add(item)
        item = Me.__BuildControl__control132()
        __ctrl.Add(item)
        item = Me.__BuildControl__control133()
        __ctrl.Add(item)
        item = Me.__BuildControl__control134()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the minute combo in the same way as the hour combo: field assigned first, skin
    ''' applied, same skin name, widths and drop-down CSS class, then the items added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAD_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' Page code reaches this combo through AD_MinuteRadComboBox, which refers to this instance
        ' after the build.
        Me.AD_MinuteRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_MinuteRadComboBox"
        combo.Skin = "Metro"
        combo.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        ' Same 45-pixel box width as the hour combo, enough for the two-character minute values.
        combo.Width = New Global.System.Web.UI.WebControls.Unit(45.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Fills Items only after the combo's properties are set, matching the order used for the
        ' hour combo.
        Me.__BuildControl__control122(combo.Items)
        ' Reports the combo to the page inspector with values fixed for this control.
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 41387, 1556, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup placed after the minute combo; it ends the time row of the table and begins
    ''' the row that holds the interval choice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl
        ' Closes the current cell and row, opens a new row with the "Or on a schedule every:"
        ' label cell, a spacer cell and an open third cell; the next control renders inside that
        ' cell, so later literals must close the cell and row for the table to stay well-formed.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;Minute" & vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">Or on a schedule every:</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 42943, 564, True})
        Return literal
    End Function

    ''' <summary>
    ''' First interval item; its text and value differ, unlike the hour and minute items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Once a day only"
        ' Value "0" is paired with the text "Once a day only", so a selected value of 0 means no
        ' repeating interval and the time from the hour and minute lists applies.
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43753, 60, False})
        Return item
    End Function

    ''' <summary>
    ''' Interval item "5 Minutes"; the value holds only the number of minutes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5 Minutes"
        ' No leading zero here, "5" rather than "05", so interval values parse to whole minutes
        ' without padding.
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43875, 54, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10 Minutes"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43991, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Interval item "15 Minutes" with value "15"; intervals step by five minutes like the minute
    ''' list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15 Minutes"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44109, 56, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20 Minutes"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44227, 56, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25 Minutes"
        item.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44345, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Interval item "30 Minutes", value "30".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30 Minutes"
        item.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44463, 56, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35 Minutes"
        item.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44581, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Interval item "40 Minutes", value "40"; text is the value followed by " Minutes", the same
    ''' pattern as every interval item after the first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40 Minutes"
        ' Value "40" is a plain count of minutes, consistent with the other interval values.
        item.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44699, 56, False})
        Return item
    End Function
End Class
End Namespace
