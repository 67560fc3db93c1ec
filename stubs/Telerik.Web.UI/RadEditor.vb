' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadEditor and its settings.
Namespace Telerik.Web.UI

    ''' <summary>A textarea whose Content posts back; the other settings are kept only.</summary>
    Public Class RadEditor
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Textarea)
        End Sub

        ''' <summary>
        ''' Content is returned exactly as stored or posted; Telerik's editor passes its content
        ''' through ContentFilters, which this stub ignores.
        ''' </summary>
        Public Property Content As String
            Get
                Return CStr(If(ViewState("Content"), ""))
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property

        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolsFile As String = ""
        Public Property ToolbarMode As EditorToolbarMode
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "editor"
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            ' The browser drops the first newline after <textarea>; Write (not WriteLine) keeps the writer from indenting.
            writer.Write(vbLf & HttpUtility.HtmlEncode(Content))
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted IsNot Nothing AndAlso posted <> Content Then Content = posted
            Return False
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class EditorCssFile
        Public Property Value As String = ""
    End Class

    Public Class EditorCssFileCollection
        Inherits Collection(Of EditorCssFile)
    End Class

    Public Enum EditorNewLineModes
        [Default]
    End Enum

    Public Enum EditorToolbarMode
        [Default]
    End Enum

    <Flags>
    Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    <Flags>
    Public Enum EditModes
        ''' <summary>
        ''' Only None exists here; Telerik's EditModes also offers Design, Html, Preview and All.
        ''' </summary>
        None = 0
    End Enum

    <Flags>
    Public Enum EditorFilters
        None = 0
    End Enum

End Namespace
