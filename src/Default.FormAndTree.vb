' Builds the page's top-level control tree. FrameworkInitialize calls __BuildControlTree, which
' appends the opening markup, the head, the form and the closing markup to the page in document
' order. The form builder then fills the form with the script manager, the ajax manager, a script
' block and the main panel, with literal markup between them. Each builder stores its control in
' the matching page field as it creates it, passes it to __PageInspector_SetTraceData, and returns
' it to the caller that appends it.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim result As System.Web.UI.HtmlControls.HtmlForm
        Dim form As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        ' The field is set before any children are added, so page code can use form1 as soon as
        ' the tree has been built.
        form1 = form
        form.ID = "form1"
        Dim literal1 As System.Web.UI.LiteralControl = __BuildControl__control8()
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim literal2 As System.Web.UI.LiteralControl
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim literal3 As System.Web.UI.LiteralControl
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
        Dim literal4 As System.Web.UI.LiteralControl
        Dim mainPanel As Telerik.Web.UI.RadAjaxPanel
        Dim literal5 As System.Web.UI.LiteralControl
        ' AddParsedSubObject appends in call order, so the sequence of calls below is the order
        ' the form renders its contents; moving a call moves that markup or control on the page.
        Dim parser As System.Web.UI.IParserAccessor = form
        parser.AddParsedSubObject(literal1)
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        literal2 = __BuildControl__control9()
        parser.AddParsedSubObject(literal2)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        literal3 = __BuildControl__control46()
        parser.AddParsedSubObject(literal3)
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        literal4 = __BuildControl__control47()
        parser.AddParsedSubObject(literal4)
        mainPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanel)
        literal5 = __BuildControl__control1353()
        parser.AddParsedSubObject(literal5)
        Dim page As admin_systemsettings_default_aspx = Me
        ' Five-slot array: the control, Nothing, two integers and a flag. Server controls such as
        ' this form pass False in the last slot, and literal markup passes True.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = form
        traceData(1) = Nothing
        traceData(2) = 19014
        traceData(3) = 272377
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = form
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1354() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        ' Closing body and html markup; __BuildControlTree adds it last, after the form, so it
        ' renders at the very end of the response.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 291391
        traceData(3) = 18
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControlTree(__ctrl As admin_systemsettings_default_aspx)
        ' Set on the page itself before any child exists, so view state for every control built
        ' below is always encrypted.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim literal1 As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim literal2 As System.Web.UI.LiteralControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim literal3 As System.Web.UI.LiteralControl
        ' The page follows the same ordered-append rule as the form: opening literal, head,
        ' literal, form, then closing literal, which is the page's render order.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        literal2 = __BuildControl__control7()
        parser.AddParsedSubObject(literal2)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        literal3 = __BuildControl__control1354()
        parser.AddParsedSubObject(literal3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first, and the string resource pointer is set before the tree
        ' is built.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Because the tree is built here, every child control exists before the page's Init and
        ' Load stages run.
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -267866064
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        ' Delegates straight to the base page, which runs the full page lifecycle for the request.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
