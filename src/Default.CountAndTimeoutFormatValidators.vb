' Builds the validators for mobile brute force, password-generator retries, password-reset delay
' and purge, security-group sync pause, ping size, timeouts, header padding, audit rows, AD login
' pause, host offline days, heartbeat fields and private password list title, plus whitespace
' literals. Each builder creates the control, stores it in the page field of the same name and
' applies the skin. It then sets the target, display and message, fills a five-slot array for
' __PageInspector_SetTraceData, and returns the control. The required-field validators here
' complete pairs whose format checks sit beside them or in the other partial file.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Checks MobileBrutForceAttempts with the strict positive-integer pattern. An empty box passes
    ''' here because regex validators skip blank input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator27() As RegularExpressionValidator
        ' result stays unset until just before the return. Returning it gives the caller exactly
        ' the validator built below.
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        ' The unqualified name resolves to the page field of the same name, so this is the same
        ' assignment as Me.RegularExpressionValidator27.
        RegularExpressionValidator27 = validator
        ' Skin values land first, and the assignments below replace any that overlap, for example
        ' a skinned Display value.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator27"
        validator.ControlToValidate = "MobileBrutForceAttempts"
        validator.Display = ValidatorDisplay.None
        ' Worked cases: "3" and "+3" pass, "3.0" passes because only zeros follow the dot, and
        ' "0", "03" and "3.5" fail.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Mobile Client Brute Force field on the Mobile Access Options tab"
        ' self is only a second reference to the current page, so the call below through it
        ' behaves as a call on Me.
        Dim self As admin_systemsettings_default_aspx = Me
        ' New Object(4) sets an upper bound of 4, so the array has five slots, indices 0 to 4, one
        ' for each assignment that follows.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        ' Under Option Strict On these Integer and Boolean stores are allowed, because putting a
        ' value into an Object slot boxes it without any narrowing conversion.
        traceData(2) = 277317
        traceData(3) = 344
        traceData(4) = False
        ' Every slot is filled before the call. A slot left unassigned would go across as Nothing.
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Returns a literal of one line break and eight spaces, written unchanged into the response.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1300() As LiteralControl
        Dim result As LiteralControl
        ' The text is fixed at construction and never changed later, so each call yields a fresh
        ' literal with identical content.
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 277661
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Checks PasswordGenComplianceRetries with the strict pattern. "+3" and "3.0" pass, while
    ''' "3.5" fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator28() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator28 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator28"
        validator.ControlToValidate = "PasswordGenComplianceRetries"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Password Generator Compliance Retries field on the Miscellaneous tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 277671
        traceData(3) = 353
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal built in the same five-slot sequence as the validators, with True in the
    ''' last slot.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1301() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 278024
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' DelayPasswordResetTasks uses the strict pattern, so a delay of "0" is rejected and the
    ''' smallest accepted entry is "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator29() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator29 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator29"
        validator.ControlToValidate = "DelayPasswordResetTasks"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Delay Password Reset Tasks field on the Password Reset Options tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 278034
        traceData(3) = 346
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Whitespace-only literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1302() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 278380
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' PurgeFailedResetHistory is validated like the other strict fields. "90" passes, while "090"
    ''' fails because the first digit cannot be zero.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator53() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator53 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator53"
        validator.ControlToValidate = "PurgeFailedResetHistory"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Purge Historic Failed Reset field on the Password Reset Options tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 278390
        traceData(3) = 347
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal; only output whitespace depends on it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1303() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 278737
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' SecurityGroupSyncPause uses the digits-only word-boundary pattern, which the validator
    ''' applies to the whole text. "0" and "15" pass, while "-15" and "1.5" fail.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator30() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator30 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator30"
        validator.ControlToValidate = "SecurityGroupSyncPause"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the pause between synchronizing Security Groups"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 278747
        traceData(3) = 308
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Literal of one line break and an eight-space indent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1304() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 279055
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' PingPacketSize uses the strict pattern, which limits the form and not the size. "32" passes,
    ''' "100000" passes too, and "0" fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator31() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator31 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator31"
        validator.ControlToValidate = "PingPacketSize"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Ping Packet Size field"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 279065
        traceData(3) = 293
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1305() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 279358
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' OpenTimeout is validated with the strict pattern. "15.000" is accepted and "15,0" is not,
    ''' because a comma is outside every allowed class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator37() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator37 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator37"
        validator.ControlToValidate = "OpenTimeout"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the establishing a connection to Host field"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 279368
        traceData(3) = 307
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal, rendered verbatim.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1306() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 279675
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' OperationTimeout uses the same strict pattern as OpenTimeout, so both fields accept the same
    ''' set of entries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator38() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator38 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator38"
        validator.ControlToValidate = "OperationTimeout"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the maximum time that any operation can run field"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 279685
        traceData(3) = 318
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1307() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 280003
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' HeaderColumnPadding uses the strict pattern, so a padding of "0" is rejected even though it
    ''' is an integer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator49() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator49 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator49"
        validator.ControlToValidate = "HeaderColumnPadding"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the bottom padding for labels next to the main logo"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 280013
        traceData(3) = 323
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Whitespace-only literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1308() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 280336
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' AuditArchiveActiveRows uses the digits-only pattern. "0" and "5000" pass, while "5,000"
    ''' fails because the comma splits the digit run.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator50() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator50 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator50"
        validator.ControlToValidate = "AuditArchiveActiveRows"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the number of active auditing data records to keep"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 280346
        traceData(3) = 311
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1309() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 280657
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' PauseADLoginError is checked for digits only, so "0" passes and "10s" fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator51() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator51 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator51"
        validator.ControlToValidate = "PauseADLoginError"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the Failed AD Login Pause field"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 280667
        traceData(3) = 287
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Holds two line breaks, each followed by eight spaces, so the output gets a line of only
    ''' spaces before the indented text that follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1310() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        " & vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 280954
        traceData(3) = 20
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Requires ManagedHostOfflineDays to be non-blank after trimming. RegularExpressionValidator32
    ''' further down checks its format, and each validator fails on its own.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator4 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator4"
        validator.ControlToValidate = "ManagedHostOfflineDays"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Managed Host Offline Days is a required field - found on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 280974
        traceData(3) = 245
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1311() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 281219
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Non-blank rule for UnmanagedHostOfflineDays, paired with the format check in
    ''' RegularExpressionValidator33.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator5 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator5"
        validator.ControlToValidate = "UnmanagedHostOfflineDays"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Unmanaged Host Offline Days is a required field - found on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 281229
        traceData(3) = 249
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1312() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 281478
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Non-blank rule for HBPingRequests, completing the pair whose format check is
    ''' RegularExpressionValidator34.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator21() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator21 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator21"
        validator.ControlToValidate = "HBPingRequests"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Heartbeat Ping Requests is a required field - found on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 281488
        traceData(3) = 236
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1313() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 281724
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Non-blank rule for HBPingTimeout, paired with RegularExpressionValidator35.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator22() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator22 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator22"
        validator.ControlToValidate = "HBPingTimeout"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Heartbeat Ping Timeout is a required field - found on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 281734
        traceData(3) = 234
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1314() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 281968
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Non-blank rule for HBOpenPortTimeout, paired with RegularExpressionValidator36.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator23() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator23 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator23"
        validator.ControlToValidate = "HBOpenPortTimeout"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Heartbeat Open Port Timeout is a required field - found on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 281978
        traceData(3) = 243
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Spacing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1315() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 282221
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' PrivatePasswordListTitle is only checked for presence. "   " fails because the text is
    ''' trimmed first, while any visible character passes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator24() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator24 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator24"
        validator.ControlToValidate = "PrivatePasswordListTitle"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Private Password List Title is a required field"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 282231
        traceData(3) = 225
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Two line breaks and an indent, giving a blank line in the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1316() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 282456
        traceData(3) = 12
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Format check for ManagedHostOfflineDays under the strict pattern. "7" and "7.0" pass, while
    ''' "0" and "7.5" fail, and RequiredFieldValidator4 handles the blank case.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator32() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator32 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator32"
        validator.ControlToValidate = "ManagedHostOfflineDays"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Managed Host Offline Days field on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 282468
        traceData(3) = 327
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1317() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 282795
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Format check for UnmanagedHostOfflineDays, mirroring RegularExpressionValidator32. A leading
    ''' "+" is allowed, so "+30" passes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator33() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator33 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator33"
        validator.ControlToValidate = "UnmanagedHostOfflineDays"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Unmanaged Host Offline Days field on the Hosts tab"
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 282805
        traceData(3) = 331
        traceData(4) = False
        self.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Last spacing literal in this group: one line break and eight spaces, rendered unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1318() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim self As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 283136
        traceData(3) = 10
        traceData(4) = True
        self.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

End Class
End Namespace
