' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadTabStrip, RadMultiPage, RadPageView.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' One tab per RadTab; a click (in the browser, no postback) selects the tab and shows the page view of the
    ''' same index in the multipage named by MultiPageID. The selected index posts back in a hidden input.
    ''' </summary>
    Public Class RadTabStrip
        Inherits SelectedIndexControl

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property Orientation As TabStripOrientation
        Public Property MultiPageID As String = ""
        Public Property CausesValidation As Boolean = True

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "tabstrip"
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            Dim multiPage = If(MultiPageID = "", Nothing, NamingContainer.FindControl(MultiPageID))
            AddData(writer, "multipage", If(multiPage Is Nothing, MultiPageID, multiPage.ClientID))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            MyBase.RenderContents(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rad-tabs")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rad-tab rad-tab-selected", "rad-tab"))
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadTab
        Inherits Control

        Public Property Text As String = ""
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    ''' <summary>A div of RadPageViews; only the one at SelectedIndex is shown. The index posts back in a hidden input.</summary>
    Public Class RadMultiPage
        Inherits SelectedIndexControl

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "multipage"
            End Get
        End Property

        Friend Function IndexOfPageView(view As RadPageView) As Integer
            Return Controls.OfType(Of RadPageView)().ToList().IndexOf(view)
        End Function

    End Class

    ''' <summary>A control whose selected index posts back in a hidden input (before its children).</summary>
    Public MustInherit Class SelectedIndexControl
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Protected Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            HiddenState.Render(writer, UniqueID, SelectedIndex)
            MyBase.RenderContents(writer)
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Integer.TryParse(postCollection(postDataKey), index) Then SelectedIndex = index
            Return False
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    ''' <summary>A div around its children, hidden unless its multipage selects it.</summary>
    Public Class RadPageView
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "pageview"
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            Dim multiPage = TryCast(Parent, RadMultiPage)
            If multiPage IsNot Nothing AndAlso multiPage.IndexOfPageView(Me) <> multiPage.SelectedIndex Then
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

    Friend Module HiddenState
        ''' <summary>Writes a hidden input that posts the control's state under its UniqueID.</summary>
        Sub Render(writer As HtmlTextWriter, name As String, value As Object)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, name)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Convert.ToString(value))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub
    End Module

End Namespace
