' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadAsyncUpload and uploaded files.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' File inputs (up to MaxFileInputsCount; 0 = no limit) behind a button captioned Localization.Select. In the browser,
    ''' choosing a file calls OnClientFileSelected, then OnClientFileUploaded, or OnClientFileUploadFailed (and drops the
    ''' file) when its extension is not allowed; removing it calls OnClientFileUploadRemoved. The chosen files go with the
    ''' next postback (the form is made multipart): they are saved into TargetFolder and listed in UploadedFiles.
    ''' </summary>
    Public Class RadAsyncUpload
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property AllowedFileExtensions As String() = New String() {}
        Public Property MaxFileInputsCount As Integer
        Public Property TargetFolder As String = ""
        ''' <summary>
        ''' This is never read here, since files are not held in a temporary store. In Telerik it
        ''' sets how long an uploaded temporary file is kept.
        ''' </summary>
        Public Property TemporaryFileExpiration As TimeSpan
        Public ReadOnly Property Localization As New AsyncUploadStrings()
        Public Property OnClientFileSelected As String = ""
        Public Property OnClientFileUploaded As String = ""
        Public Property OnClientFileUploadFailed As String = ""
        Public Property OnClientFileUploadRemoved As String = ""

        ''' <summary>The files that came with this postback (already saved into TargetFolder).</summary>
        Public ReadOnly Property UploadedFiles As New UploadedFileCollection()

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "upload"
            End Get
        End Property

        Private Function Extensions() As IEnumerable(Of String)
            Return AllowedFileExtensions.Select(Function(ext) ext.TrimStart("."c).ToLowerInvariant())
        End Function

        Private Function IsAllowed(fileName As String) As Boolean
            Return AllowedFileExtensions.Length = 0 OrElse Extensions().Contains(Path.GetExtension(fileName).TrimStart("."c).ToLowerInvariant())
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim form = Page.Form
            If form IsNot Nothing Then form.Enctype = "multipart/form-data"
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            AddData(writer, "max", MaxFileInputsCount.ToString())
            AddData(writer, "ext", String.Join(",", Extensions()))
            AddData(writer, "onselected", OnClientFileSelected)
            AddData(writer, "onuploaded", OnClientFileUploaded)
            AddData(writer, "onfailed", OnClientFileUploadFailed)
            AddData(writer, "onremoved", OnClientFileUploadRemoved)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            HiddenState.Render(writer, UniqueID, "")
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rad-upload-row")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID & "$file")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            RenderButton(writer, "rad-upload-select", If(Localization.Select = "", "Select", Localization.Select), False)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rad-upload-name")
            writer.RenderBeginTag(HtmlTextWriterTag.Span)
            writer.RenderEndTag()
            RenderButton(writer, "rad-upload-remove", "Remove", True)
            writer.RenderEndTag()
        End Sub

        Private Shared Sub RenderButton(writer As HtmlTextWriter, cssClass As String, caption As String, hidden As Boolean)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            writer.AddAttribute(HtmlTextWriterAttribute.Class, cssClass)
            If hidden Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            writer.RenderBeginTag(HtmlTextWriterTag.Button)
            writer.WriteEncodedText(caption)
            writer.RenderEndTag()
        End Sub

        ''' <summary>Saves the files posted with this control (allowed extensions only) into TargetFolder.</summary>
        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim files = Context.Request.Files
            Dim keys = files.AllKeys
            For i = 0 To files.Count - 1
                Dim posted = files(i)
                If keys(i) <> UniqueID & "$file" OrElse posted.ContentLength = 0 Then Continue For
                Dim name = Path.GetFileName(posted.FileName)
                If name = "" OrElse Not IsAllowed(name) Then Continue For
                ' Without a TargetFolder, the file is only listed and is not kept anywhere.
                ' Telerik keeps it in its temporary folder so the page can save it.
                If TargetFolder <> "" Then
                    Dim folder = MapFolder(TargetFolder)
                    Directory.CreateDirectory(folder)
                    posted.SaveAs(Path.Combine(folder, name))
                End If
                UploadedFiles.Add(New UploadedFile(name))
            Next
            Return False
        End Function

        ''' <summary>
        ''' This is empty, so no server event follows the upload, whereas Telerik raises
        ''' FileUploaded for each file.
        ''' </summary>
        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class AsyncUploadStrings
        Public Property [Select] As String = ""
    End Class

    Public Class UploadedFileCollection
        Inherits Collection(Of UploadedFile)
    End Class

    Public Class UploadedFile
        Friend Sub New(fileName As String)
            Me.FileName = fileName
        End Sub

        ''' <summary>The file's name (without the client's folder).</summary>
        Public ReadOnly Property FileName As String
    End Class

End Namespace
