' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: script manager and script/code blocks.
Namespace Telerik.Web.UI

    ''' <summary>Writes the stand-ins' client script (RadClient.js, embedded) inline: it gives the page $find.</summary>
    Public Class RadScriptManager
        Inherits WebControl

        Private Shared _script As String

        Public Property AsyncPostBackTimeout As Integer

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If _script Is Nothing Then
                Using stream = GetType(RadScriptManager).Assembly.GetManifestResourceStream("Telerik.Web.UI.RadClient.js"),
                      reader As New StreamReader(stream)
                    _script = reader.ReadToEnd()
                End Using
            End If
            writer.Write("<script type=""text/javascript"">" & vbLf)
            writer.Write(_script)
            writer.Write(vbLf & "</script>")
        End Sub
    End Class

    ''' <summary>Renders its content (render method delegate or parsed children) as is.</summary>
    Public Class RadScriptBlock
        Inherits Control
    End Class

    ''' <summary>Renders its content (render method delegate or parsed children) as is.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
