' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadAjaxManager, RadAjaxPanel and the AJAX settings.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Client: $find(ClientID).ajaxRequest(argument) posts the page back to this control, which raises AjaxRequest.
    ''' The update is a full postback; AjaxSettings are kept only.
    ''' </summary>
    Public Class RadAjaxManager
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Span)
        End Sub

        ''' <summary>
        ''' Nothing in this stub reads these settings, so every control renders again on each
        ''' request. In Telerik they choose which controls an AJAX request updates.
        ''' </summary>
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Event AjaxRequest As EventHandler(Of AjaxRequestEventArgs)

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "ajaxmanager"
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RequirePostBackScript()
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            AddData(writer, "uid", UniqueID)
        End Sub

        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs(eventArgument))
        End Sub
    End Class

    Public Class AjaxRequestEventArgs
        Inherits EventArgs

        Public Sub New(argument As String)
            Me.Argument = argument
        End Sub

        Public ReadOnly Property Argument As String
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String = ""
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String = ""
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    ''' <summary>A div around its children.</summary>
    Public Class RadAjaxPanel
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "ajaxpanel"
            End Get
        End Property
    End Class

End Namespace
