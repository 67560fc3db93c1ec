' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadImageGallery and its settings.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Thumbnails of the images in ImagesFolderPath. In the browser a click selects one and calls
    ''' ClientSettings.ClientEvents.OnNavigating with (sender, args offering get_itemIndex()).
    ''' </summary>
    Public Class RadImageGallery
        Inherits RadWebControl

        Private Shared ReadOnly ImageExtensions As String() = {".png", ".jpg", ".jpeg", ".gif", ".bmp", ".svg", ".webp"}

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property RenderMode As RenderMode
        Public Property DisplayAreaMode As ImageGalleryDisplayAreaMode
        Public Property ImagesFolderPath As String = ""
        ''' <summary>
        ''' These settings are stored but never read, because this stub draws no image area, so
        ''' Height and the next/previous buttons have no effect, unlike Telerik's gallery, which
        ''' shows the selected image there.
        ''' </summary>
        Public ReadOnly Property ImageAreaSettings As New ImageGalleryImageAreaSettings()
        Public ReadOnly Property ClientSettings As New ImageGalleryClientSettings()

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "imagegallery"
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            AddData(writer, "onnavigating", ClientSettings.ClientEvents.OnNavigating)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If ImagesFolderPath = "" Then Return
            Dim folder = MapFolder(ImagesFolderPath)
            If Not Directory.Exists(folder) Then Return
            Dim names = Directory.GetFiles(folder).Select(Function(file) Path.GetFileName(file)).
                Where(Function(name) ImageExtensions.Contains(Path.GetExtension(name).ToLowerInvariant())).
                OrderBy(Function(name) name, StringComparer.OrdinalIgnoreCase)
            Dim baseUrl = ResolveUrl(AbsoluteVirtual(ImagesFolderPath)).TrimEnd("/"c) & "/"
            For Each name In names
                writer.AddAttribute(HtmlTextWriterAttribute.Src, baseUrl & HttpUtility.UrlPathEncode(name))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, name)
                writer.AddAttribute(HtmlTextWriterAttribute.Title, name)
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rad-thumb")
                AddData(writer, "name", name)
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

    Public Class ImageGalleryImageAreaSettings
        Public Property Height As Unit
        Public Property ShowNextPrevImageButtons As Boolean = True
    End Class

    Public Class ImageGalleryClientSettings
        Public ReadOnly Property ClientEvents As New ImageGalleryClientEvents()
    End Class

    Public Class ImageGalleryClientEvents
        Public Property OnNavigating As String = ""
    End Class

    Public Enum ImageGalleryDisplayAreaMode
        Thumbnails
    End Enum

    ''' <summary>
    ''' Only Lightweight exists here; Telerik's RenderMode also has Classic, Native, Mobile and
    ''' Auto.
    ''' </summary>
    Public Enum RenderMode
        Lightweight
    End Enum

End Namespace
