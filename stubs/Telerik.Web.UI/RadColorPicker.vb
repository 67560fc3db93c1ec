' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadColorPicker.
Namespace Telerik.Web.UI

    ''' <summary>A span holding an input type=color that shows and posts SelectedColor; Preset is rendered as data-preset.</summary>
    Public Class RadColorPicker
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Span)
        End Sub

        Public Property Preset As ColorPreset
        ''' <summary>
        ''' EnableCustomColor is stored but never read in this stub; Telerik's RadColorPicker uses
        ''' it to offer a custom colour selector beside the palette.
        ''' </summary>
        Public Property EnableCustomColor As Boolean

        Public Property SelectedColor As Color
            Get
                Dim argb = ViewState("SelectedColor")
                Return If(argb Is Nothing, Color.Empty, Color.FromArgb(CInt(argb)))
            End Get
            Set(value As Color)
                ViewState("SelectedColor") = If(value.IsEmpty, Nothing, CObj(value.ToArgb()))
            End Set
        End Property

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "colorpicker"
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            ' Here Preset only becomes a data-preset attribute; Telerik's picker renders that
            ' preset's palette of swatches rather than a native colour input.
            AddData(writer, "preset", Preset.ToString())
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim c = SelectedColor
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, String.Format("#{0:x2}{1:x2}{2:x2}", c.R, c.G, c.B))
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted Is Nothing OrElse posted.Length <> 7 OrElse Not posted.StartsWith("#") Then Return False
            SelectedColor = Color.FromArgb(255, Color.FromArgb(Convert.ToInt32(posted.Substring(1), 16)))
            Return False
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    ''' <summary>Default and the palettes the page offers (BaseColorPalette, BackgroundColorPalette items).</summary>
    Public Enum ColorPreset
        [Default]
        Apex
        Aspect
        Civic
        Concourse
        Equity
        Flow
        Foundry
        Median
        Metro
        [Module]
        Office
        Opulent
        Oriel
        Origin
        Paper
        Solstice
        Technic
        Trek
        Urban
        Verve
    End Enum

End Namespace
