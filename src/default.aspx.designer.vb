Imports System.Reflection
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/systemsettings/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/systemsettings/Default.aspx"
                dependencies(1) = "~/admin/systemsettings/default.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 232
            traceData(3) = 68
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
            Dim result As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                result = helperType.GetMethod(helperName)
            Else
                result = Nothing
            End If
            Return result
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_BeginRenderTracing(ByVal ParamArray parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal ParamArray parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim result As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 336
            traceData(3) = 81
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-3.4.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8806.min.js""></script>" & vbCrLf &
                "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf &
                "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf &
                "    ")
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 417
            traceData(3) = 312
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            Dim result As System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 729
            traceData(3) = 15
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim result As System.Web.UI.WebControls.Literal
            Dim ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 746
            traceData(3) = 43
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "    <style type=""text/css"">" & vbCrLf &
                "        .tdStyle" & vbCrLf &
                "        {" & vbCrLf &
                "        " & vbTab & "height: 30px;" & vbCrLf &
                "        " & vbTab & "vertical-align: text-top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .style1" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 100%;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style2" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 190px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style3" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style7" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style10" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 405px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style11" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 396px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style12" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style13" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 177px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style14" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 437px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style15" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 26px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style17" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFakeInput" & vbCrLf &
                "        {" & vbCrLf &
                "            visibility: hidden;" & vbCrLf &
                "            width: 0;" & vbCrLf &
                "            padding: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFileInput" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 1; /* leave without the px, otherwise the upload button doesn't work*/" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .ruBrowse" & vbCrLf &
                "       {" & vbCrLf &
                "           background-position: 0 -46px !important;" & vbCrLf &
                "           width: 120px !important;" & vbCrLf &
                "       }" & vbCrLf &
                vbCrLf &
                "       #editor { " & vbCrLf &
                "            position: relative;" & vbCrLf &
                "            top: 0;" & vbCrLf &
                "            right: 0;" & vbCrLf &
                "            bottom: 0;" & vbCrLf &
                "            left: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        #editor {" & vbCrLf &
                "            border: 1px solid #DDD;" & vbCrLf &
                "            border-radius: 4px;" & vbCrLf &
                "            border-bottom-right-radius: 0px;" & vbCrLf &
                "            margin-top: 5px;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "         .wrap {" & vbCrLf &
                "            width: 880px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .cfgContent {" & vbCrLf &
                "            overflow: hidden;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .clearfix {" & vbCrLf &
                "            content: '';" & vbCrLf &
                "            clear: both;" & vbCrLf &
                "            display: block;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .thumbnailMode {" & vbCrLf &
                "            float: right;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .config {" & vbCrLf &
                "            margin-left: 40px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .config," & vbCrLf &
                "        .galleries," & vbCrLf &
                "        .contentMode {" & vbCrLf &
                "            float: left;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .contentMode {" & vbCrLf &
                "            margin-right: 20px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "   " & vbCrLf &
                "        .RadImageGallery .rigControlsSet {" & vbCrLf &
                "            display: none !important;" & vbCrLf &
                "        }" & vbCrLf &
                "        " & vbCrLf &
                "        div.RadImageGallery .rigActiveImage img {" & vbCrLf &
                "            padding: 0px !important;   " & vbCrLf &
                "            height: 100% !important;" & vbCrLf &
                "            width: 100% !important" & vbCrLf &
                "        }" & vbCrLf &
                "    </style>" & vbCrLf &
                " ")
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 789
            traceData(3) = 2911
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim result As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 3700
            traceData(3) = 15291
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Dim traceData(4) As Object
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 3756
            traceData(3) = 264
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            Me.WriteUTF8ResourceString(__w, 0, 264, True)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 4020
            traceData(3) = 43
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(Session("SelfDestructBackgroundImage"))
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 4063
            traceData(3) = 42
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write("';" & vbCrLf & "            var imageGallery = $find('")
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 4105
            traceData(3) = 30
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(RadImageGallery1.ClientID)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 4135
            traceData(3) = 13001
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            Me.WriteUTF8ResourceString(__w, 264, 13001, True)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 17136
            traceData(3) = 45
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 17181
            traceData(3) = 149
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(""").find('input').prop('disabled', '');" & vbCrLf &
                      "        }" & vbCrLf &
                      "        else {" & vbCrLf &
                      "            setRadVal('MobileAccessPermissionsDefault', 'False')" & vbCrLf &
                      "            $(""#")
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 17330
            traceData(3) = 45
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 17375
            traceData(3) = 1505
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            Me.WriteUTF8ResourceString(__w, 13265, 1505, True)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 18880
            traceData(3) = 34
            traceData(4) = False
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write(BrandingImageIndex.ClientID)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
            traceData = New Object(4) {}
            traceData(0) = __w
            traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
            traceData(2) = 18914
            traceData(3) = 54
            traceData(4) = True
            Me.__PageInspector_BeginRenderTracing(traceData)
            __w.Write("').value = args.get_itemIndex();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf)
            traceData = New Object(0) {}
            traceData(0) = __w
            Me.__PageInspector_EndRenderTracing(traceData)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim result As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
            Dim scriptsLiteral As LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim styleLiteral As LiteralControl
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            scriptsLiteral = __BuildControl__control4()
            parser.AddParsedSubObject(scriptsLiteral)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            styleLiteral = __BuildControl__control6()
            parser.AddParsedSubObject(styleLiteral)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 300
            traceData(3) = 18700
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 19000
            traceData(3) = 14
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     ")
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 19046
            traceData(3) = 7
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim result As Telerik.Web.UI.RadScriptManager
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 19053
            traceData(3) = 119
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Dim traceData(4) As Object
            traceData(0) = ctrl
            traceData(1) = Nothing
            traceData(2) = 19172
            traceData(3) = 6
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "ToggleDuoSecretKeyButton"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "DuoSecretKey"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control13()
            __ctrl.Add(updatedControl1)
            Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control14()
            __ctrl.Add(updatedControl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ToggleDuoSecretKeyButton"
            __BuildControl__control12(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PasswordstateLogo"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "DialogLogo"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MobileLogo"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "LoginScreenBackground"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "HiddenBackgroundFileName"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control17()
            __ctrl.Add(updatedControl1)
            Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(updatedControl2)
            Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
            __ctrl.Add(updatedControl3)
            Dim updatedControl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control20()
            __ctrl.Add(updatedControl4)
            Dim updatedControl5 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control21()
            __ctrl.Add(updatedControl5)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadAjaxManager1"
            __BuildControl__control16(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
            __ctrl.Add(updatedControl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "TestButton"
            __BuildControl__control23(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "BaseColorPalettePanel"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
            __ctrl.Add(updatedControl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BaseColorPalette"
            __BuildControl__control26(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "DefaultPasswordGenerator"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
            __ctrl.Add(updatedControl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "PreventPersonalGenerator"
            __BuildControl__control29(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "BackgroundColorPalettePanel"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control33()
            __ctrl.Add(updatedControl1)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BackgroundColorPalette"
            __BuildControl__control32(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SaveButton"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PasswordstateLogo"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function
    End Class
End Namespace
