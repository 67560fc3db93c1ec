' Builds the Hosts tab of the system settings page as a Telerik RadPageView.
' __BuildControlHostsPage creates the page view and appends, in a fixed order, static HTML
' literals mixed with radio button lists and text boxes, so the rendered markup reads as sentences
' with input fields placed inside them. Each input builder first stores its new control in a field
' of the page, then applies the skin and sets the ID, layout and postback behaviour. Radio lists
' get their options from a helper that takes the list's Items collection. The literals just before
' and after the page view hold HTML comments that mark where the neighbouring tabs begin and end.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder. It returns the HTML comments
    ''' that close the previous tab and open the Hosts tab. __BuildControlHostsPage does not add
    ''' this literal, so it renders outside the HostsPage view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As LiteralControl
        Dim result As LiteralControl
        ' The vbCrLf and space runs are written out exactly as given, which keeps the indentation
        ' of the page source in the rendered HTML.
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of High Availability Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                ")
        ' The array always has five slots. Slot 0 holds the control and slot 1 holds Nothing.
        ' Across the builders, slot 4 is True for literals and False for input controls and the
        ' page view.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 155019
        traceData(3) = 140
        traceData(4) = True
        ' The array is passed on before the control is returned, so the call runs once for each
        ' build of this literal.
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Opens the padded div and the first fieldset. The text stops right after the bold label, so
    ''' the VirtualMachineType list built next renders directly under it. control649 closes this
    ''' fieldset and control666 closes the div, so tags added here must stay balanced with those two
    ''' literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control640() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings for Hosts below as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">New Host Record Default Settings</legend>" & vbCrLf & vbCrLf & "                            <strong>When adding new Host records into Passwordstate, use the following as the Default Virtual Machine Type:</strong><br />" & vbCrLf & "                            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 155210
        traceData(3) = 566
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Each option builder sets Value and Text separately. Value is what a posted selection carries
    ''' and what SelectedValue returns, and Text is only the visible label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control642() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "Amazon"
        item.Text = "Amazon"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control643() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "Azure"
        item.Text = "Azure"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' This is the only one of the seven machine-type options whose Text differs from its Value.
    ''' Code that reads SelectedValue gets the shorter Value string, not the label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "Google"
        item.Text = "Google Cloud"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "HyperV"
        item.Text = "HyperV"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control646() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "VirtualBox"
        item.Text = "VirtualBox"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control647() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "VMware"
        item.Text = "VMware"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "Xen"
        item.Text = "Xen"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds the seven machine-type options in display order. None of them sets Selected, so on a
    ''' fresh build no option is checked and SelectedIndex is -1 until something else picks one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control641(ByVal items As ListItemCollection)
        Dim amazonItem As ListItem = __BuildControl__control642()
        items.Add(amazonItem)
        Dim azureItem As ListItem = __BuildControl__control643()
        items.Add(azureItem)
        Dim googleItem As ListItem = __BuildControl__control644()
        items.Add(googleItem)
        Dim hyperVItem As ListItem = __BuildControl__control645()
        items.Add(hyperVItem)
        Dim virtualBoxItem As ListItem = __BuildControl__control646()
        items.Add(virtualBoxItem)
        Dim vmwareItem As ListItem = __BuildControl__control647()
        items.Add(vmwareItem)
        Dim xenItem As ListItem = __BuildControl__control648()
        items.Add(xenItem)
    End Sub

    ''' <summary>
    ''' The field is assigned before any property is set, so it refers to this exact instance.
    ''' ApplyStyleSheetSkin runs before the explicit properties, which means those assignments
    ''' override any values the skin set for them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlVirtualMachineType() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        VirtualMachineType = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "VirtualMachineType"
        ' Horizontal repeat direction lays the seven options out side by side on one line under
        ' the label.
        list.RepeatDirection = RepeatDirection.Horizontal
        ' AutoPostBack is left at its default of False, so this list posts only with the form.
        ' CausesValidation matters only when the list itself triggers a postback.
        list.CausesValidation = False
        ' Options are added after the ID is set, and their order on screen follows the order of
        ' the Add calls in the helper.
        __BuildControl__control641(list.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 155776
        traceData(3) = 760
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    ''' <summary>
    ''' Closes the machine-type fieldset and opens the heartbeat fieldset. The text ends inside a
    ''' left-floated bold span with a trailing non-breaking space, so the ManagedHostOfflineDays box
    ''' renders inline, and control650 closes the strong and span tags.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control649() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Host Heartbeat Polling</legend>" & vbCrLf & "                        Each Host will be polled daily to check the online status, during the hours specified for the relevant Operating System. The polling hours per Operating System can be changed on the screen Administration -> Passwordstate Administration -> Host Types and Operating Systems." & vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If a Managed Host cannot be reached for &nbsp;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 156536
        traceData(3) = 717
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The days box is 50 pixels wide. MaxLength only limits how many characters can be typed, and
    ''' nothing here restricts the text to digits.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlManagedHostOfflineDays() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        ManagedHostOfflineDays = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ManagedHostOfflineDays"
        Dim size As New Unit(50.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 100
        ' With AutoPostBack False, editing the number does not submit the page, and the value
        ' travels only with the next full form post.
        box.AutoPostBack = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 157253
        traceData(3) = 120
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As LiteralControl
        Dim result As LiteralControl
        ' Finishes the sentence around the days box, for example "cannot be reached for 7 Days in
        ' a row, then". It closes the span opened in control649.
        Dim literal As New LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 157373
        traceData(3) = 62
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The three managed-host actions use the string values "0", "1" and "2". Selected True on "Do
    ''' Nothing" makes it the checked option when the list is first built.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control652() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do Nothing"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control653() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Set the Host to Unmanaged"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control654() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Delete the Host"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Reordering these Add calls changes only the display order. Each item carries an explicit
    ''' Value, so the posted values stay the same.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control651(ByVal items As ListItemCollection)
        Dim doNothingItem As ListItem = __BuildControl__control652()
        items.Add(doNothingItem)
        Dim unmanagedItem As ListItem = __BuildControl__control653()
        items.Add(unmanagedItem)
        Dim deleteItem As ListItem = __BuildControl__control654()
        items.Add(deleteItem)
    End Sub

    ''' <summary>
    ''' Unlike the machine-type list, AutoPostBack is True here, so picking an action submits the
    ''' page at once. CausesValidation False keeps that postback from running the page validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlManagedHostOfflineProcess() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        ManagedHostOfflineProcess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ManagedHostOfflineProcess"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.CausesValidation = False
        list.AutoPostBack = True
        ' The style goes through IAttributeAccessor as a raw attribute. The list then floats left
        ' next to the preceding span, matching the float used in the surrounding literals.
        CType(list, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control651(list.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 157435
        traceData(3) = 471
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control655() As LiteralControl
        Dim result As LiteralControl
        ' Starts the unmanaged-host sentence with the same float-left span and trailing
        ' non-breaking space pattern as control649, so the next days box sits inline.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If an Unmanaged Host cannot be reached for &nbsp;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 157906
        traceData(3) = 152
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Same shape as ManagedHostOfflineDays: 50 pixels wide, at most 100 characters, and no
    ''' postback on change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUnmanagedHostOfflineDays() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        UnmanagedHostOfflineDays = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UnmanagedHostOfflineDays"
        Dim size As New Unit(50.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 158058
        traceData(3) = 122
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control656() As LiteralControl
        Dim result As LiteralControl
        ' Closes the unmanaged-host span. Its text is identical to control650 but it is a separate
        ' instance, because a control can sit only once in the tree.
        Dim literal As New LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 158180
        traceData(3) = 62
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The unmanaged options reuse "0" for "Do Nothing", but "1" means "Delete the Host" here. In
    ''' the managed list "1" means "Set the Host to Unmanaged", so code reading these values must
    ''' tell the two lists apart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control658() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do Nothing"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control659() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Delete the Host"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Only two options are added, so a posted value from this list is either "0" or "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control657(ByVal items As ListItemCollection)
        Dim doNothingItem As ListItem = __BuildControl__control658()
        items.Add(doNothingItem)
        Dim deleteItem As ListItem = __BuildControl__control659()
        items.Add(deleteItem)
    End Sub

    ''' <summary>
    ''' Mirrors __BuildControlManagedHostOfflineProcess: the same immediate postback, no validation
    ''' and left float. Only the option set supplied by control657 differs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUnmanagedHostOfflineProcess() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        UnmanagedHostOfflineProcess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "UnmanagedHostOfflineProcess"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.CausesValidation = False
        list.AutoPostBack = True
        CType(list, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control657(list.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 158242
        traceData(3) = 383
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As LiteralControl
        Dim result As LiteralControl
        ' Opens the packet-size sentence. The PingPacketSize box follows inline, and control661
        ' closes it with " bytes".
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, use a Packet Size of ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 158625
        traceData(3) = 126
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The four heartbeat number boxes (packet size, request count, ping timeout and port timeout)
    ''' share one setup: 50 pixels wide, MaxLength 100 and AutoPostBack False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPingPacketSize() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        PingPacketSize = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PingPacketSize"
        Dim size As New Unit(50.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 158751
        traceData(3) = 112
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As LiteralControl
        Dim result As LiteralControl
        ' Ends the packet-size line and begins the echo-request sentence, which runs on through
        ' HBPingRequests, control662 and HBPingTimeout.
        Dim literal As New LiteralControl(" bytes</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, send ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 158863
        traceData(3) = 123
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHBPingRequests() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        HBPingRequests = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HBPingRequests"
        Dim size As New Unit(50.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 158986
        traceData(3) = 112
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control662() As LiteralControl
        Dim result As LiteralControl
        ' A short fragment placed between the request-count box and the timeout box, so the line
        ' reads, for example, "send 4 echo requests, with a timeout of 1000 milliseconds".
        Dim literal As New LiteralControl(" echo requests, with a timeout of ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 159098
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHBPingTimeout() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        HBPingTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HBPingTimeout"
        Dim size As New Unit(50.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 159132
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As LiteralControl
        Dim result As LiteralControl
        ' Closes the ping line and opens the open-port timeout sentence, whose milliseconds unit
        ' comes from control664.
        Dim literal As New LiteralControl(" milliseconds</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>For the Heartbeat Open Port Test, use a timeout of ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 159243
        traceData(3) = 145
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHBOpenPortTimeout() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        HBOpenPortTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HBOpenPortTimeout"
        Dim size As New Unit(50.0, UnitType.Pixel)
        box.Width = size
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 159388
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As LiteralControl
        Dim result As LiteralControl
        ' The text notes that the port test runs only when the ping test fails. It then closes the
        ' heartbeat fieldset and opens the connectivity timeout fieldset, ending with a label and
        ' a non-breaking space before the OpenTimeout box.
        Dim literal As New LiteralControl(" milliseconds</strong> (port test is only executed if ping test fails)" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Host Connectivity Timeout Settings</legend>" & vbCrLf & vbCrLf & "                        Specify timeout settings for the execution Discovery, Reset and Password Validation Scripts." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Specify the timeout period for establishing a connection to the remote Host:</strong>&nbsp;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 159503
        traceData(3) = 577
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The two connectivity boxes are 100 pixels wide, twice the heartbeat boxes. They do not set
    ''' AutoPostBack, so it keeps its default of False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOpenTimeout() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        OpenTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "OpenTimeout"
        box.MaxLength = 100
        Dim size As New Unit(100.0, UnitType.Pixel)
        box.Width = size
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 160080
        traceData(3) = 89
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control665() As LiteralControl
        Dim result As LiteralControl
        ' Ends the connection-timeout line with its milliseconds unit and introduces the operation
        ' timeout label. The duplicated "the" is part of the displayed text.
        Dim literal As New LiteralControl(" milliseconds" & vbCrLf & "                        <br />   <br />    " & vbCrLf & vbCrLf & "                        <strong>Specify the the maximum time that any operation can run:</strong>&nbsp;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 160169
        traceData(3) = 165
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOperationTimeout() As TextBox
        Dim result As TextBox
        Dim box As New TextBox()
        OperationTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "OperationTimeout"
        box.MaxLength = 100
        Dim size As New Unit(100.0, UnitType.Pixel)
        box.Width = size
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 160334
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = box
        Return result
    End Function

    ''' <summary>
    ''' Closes the connectivity fieldset and the padded div opened in control640. Removing this
    ''' literal would leave both tags open in the rendered page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(" milliseconds" & vbCrLf & "                        <br /> " & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & "                                                             " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 160428
        traceData(3) = 220
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the Hosts tab. Each AddParsedSubObject call appends to the page view's children, so
    ''' the call order here is the render order. Most literals begin or end in the middle of a
    ''' sentence or tag, so moving an input also means moving the literals on both sides of it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As Global.Telerik.Web.UI.RadPageView
        Dim result As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        ' The view is stored in the HostsPage field before its children are added, so that field
        ' points to the same view that ends up holding all of them.
        HostsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "HostsPage"
        Dim introLiteral As LiteralControl = __BuildControl__control640()
        ' The same IParserAccessor reference is reused for every child, so all of them land
        ' directly in this view and not in a nested container.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        Dim virtualMachineTypeList As RadioButtonList = __BuildControlVirtualMachineType()
        parser.AddParsedSubObject(virtualMachineTypeList)
        Dim heartbeatLiteral As LiteralControl = __BuildControl__control649()
        parser.AddParsedSubObject(heartbeatLiteral)
        Dim managedDaysBox As TextBox = __BuildControlManagedHostOfflineDays()
        parser.AddParsedSubObject(managedDaysBox)
        Dim managedDaysLiteral As LiteralControl = __BuildControl__control650()
        parser.AddParsedSubObject(managedDaysLiteral)
        Dim managedProcessList As RadioButtonList = __BuildControlManagedHostOfflineProcess()
        parser.AddParsedSubObject(managedProcessList)
        Dim unmanagedLiteral As LiteralControl = __BuildControl__control655()
        parser.AddParsedSubObject(unmanagedLiteral)
        Dim unmanagedDaysBox As TextBox = __BuildControlUnmanagedHostOfflineDays()
        parser.AddParsedSubObject(unmanagedDaysBox)
        Dim unmanagedDaysLiteral As LiteralControl = __BuildControl__control656()
        parser.AddParsedSubObject(unmanagedDaysLiteral)
        Dim unmanagedProcessList As RadioButtonList = __BuildControlUnmanagedHostOfflineProcess()
        parser.AddParsedSubObject(unmanagedProcessList)
        Dim packetSizeLiteral As LiteralControl = __BuildControl__control660()
        parser.AddParsedSubObject(packetSizeLiteral)
        Dim packetSizeBox As TextBox = __BuildControlPingPacketSize()
        parser.AddParsedSubObject(packetSizeBox)
        Dim pingRequestsLiteral As LiteralControl = __BuildControl__control661()
        parser.AddParsedSubObject(pingRequestsLiteral)
        Dim pingRequestsBox As TextBox = __BuildControlHBPingRequests()
        parser.AddParsedSubObject(pingRequestsBox)
        Dim pingTimeoutLiteral As LiteralControl = __BuildControl__control662()
        parser.AddParsedSubObject(pingTimeoutLiteral)
        Dim pingTimeoutBox As TextBox = __BuildControlHBPingTimeout()
        parser.AddParsedSubObject(pingTimeoutBox)
        Dim openPortLiteral As LiteralControl = __BuildControl__control663()
        parser.AddParsedSubObject(openPortLiteral)
        Dim openPortBox As TextBox = __BuildControlHBOpenPortTimeout()
        parser.AddParsedSubObject(openPortBox)
        Dim connectivityLiteral As LiteralControl = __BuildControl__control664()
        parser.AddParsedSubObject(connectivityLiteral)
        Dim openTimeoutBox As TextBox = __BuildControlOpenTimeout()
        parser.AddParsedSubObject(openTimeoutBox)
        Dim operationLiteral As LiteralControl = __BuildControl__control665()
        parser.AddParsedSubObject(operationLiteral)
        Dim operationTimeoutBox As TextBox = __BuildControlOperationTimeout()
        parser.AddParsedSubObject(operationTimeoutBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control666()
        parser.AddParsedSubObject(closingLiteral)
        ' The view's trace call comes after all children are added, so it runs after every nested
        ' builder's own trace call.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 155159
        traceData(3) = 5511
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = pageView
        Return result
    End Function

    ''' <summary>
    ''' Marks the end of the Hosts tab and the start of the Miscellaneous tab. Like control639, it
    ''' is not a child of HostsPage, so it renders after that view.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 160670
        traceData(3) = 120
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function
End Class
End Namespace
