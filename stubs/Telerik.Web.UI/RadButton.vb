' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadButton.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' A button. A click calls the global function named by OnClientClicked with (sender, args), then, when
    ''' AutoPostBack (the default), posts the page back.
    ''' </summary>
    Public Class RadButton
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Button)
        End Sub

        Public Property Text As String
            Get
                Return CStr(If(ViewState("Text"), ""))
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Property AutoPostBack As Boolean = True
        Public Property CausesValidation As Boolean = True
        Public Property OnClientClicked As String = ""

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "button"
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If AutoPostBack Then RequirePostBackScript()
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            MyBase.AddAttributesToRender(writer)
            AddData(writer, "uid", UniqueID)
            AddData(writer, "onclientclicked", OnClientClicked)
            If AutoPostBack Then AddData(writer, "autopostback", "true")
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Text)
        End Sub
    End Class

End Namespace
