' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: common base of the controls.
Namespace Telerik.Web.UI

    ''' <summary>A WebControl with a Skin name; marks its element for the client script (RadClient.js).</summary>
    Public MustInherit Class RadWebControl
        Inherits WebControl

        Protected Sub New(tag As HtmlTextWriterTag)
            MyBase.New(tag)
        End Sub

        Public Property Skin As String = ""

        ''' <summary>Kind of client object $find(ClientID) returns (data-rad attribute).</summary>
        Protected MustOverride ReadOnly Property ClientKind As String

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            AddData(writer, "rad", ClientKind)
        End Sub

        ''' <summary>Writes data-name="value" (skipped when value is empty).</summary>
        Protected Shared Sub AddData(writer As HtmlTextWriter, name As String, value As String)
            If Not String.IsNullOrEmpty(value) Then writer.AddAttribute("data-" & name, HttpUtility.HtmlAttributeEncode(value), False)
        End Sub

        ''' <summary>Makes the page render __doPostBack and its hidden fields.</summary>
        Protected Sub RequirePostBackScript()
            If Page IsNot Nothing Then Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        ''' <summary>Maps "~/x" or "/x" to a path on disk with the request's MapPath.</summary>
        Protected Function MapFolder(virtualPath As String) As String
            Return Context.Request.MapPath(AbsoluteVirtual(virtualPath))
        End Function

        Protected Shared Function AbsoluteVirtual(virtualPath As String) As String
            If virtualPath.StartsWith("~") Then Return VirtualPathUtility.ToAbsolute(virtualPath)
            Return virtualPath
        End Function
    End Class

End Namespace
