' Stand-in for the Telerik control suite (Telerik.Web.UI), which no registry here serves: RadComboBox and its items.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' A select of its Items (ToolTip as title, Sort honoured); with CheckBoxes a multiple select whose selected
    ''' options are the checked items. The choice posts back; AutoPostBack posts on change.
    ''' The item list (with selected/checked state) is kept in ViewState, so items added by code survive postbacks.
    ''' </summary>
    Public Class RadComboBox
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public Property CheckBoxes As Boolean
        ''' <summary>
        ''' EnableCheckAllItemsCheckBox, DropDownCssClass, DropDownWidth and MaxHeight are stored
        ''' but never read here, while Telerik's combo box applies them to its drop-down as a
        ''' check-all box, the drop-down's class, its width and its height limit.
        ''' </summary>
        Public Property EnableCheckAllItemsCheckBox As Boolean
        Public Property DropDownCssClass As String = ""
        Public Property DropDownWidth As Unit
        Public Property MaxHeight As Unit
        Public Property Sort As RadComboBoxSort

        ''' <summary>Index of the first selected item; with none selected, 0 (the option a select shows), or -1 if empty or CheckBoxes.</summary>
        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Items.Count - 1
                    If Items(i).Selected Then Return i
                Next
                Return If(CheckBoxes OrElse Items.Count = 0, -1, 0)
            End Get
            Set(value As Integer)
                For i = 0 To Items.Count - 1
                    Items(i).Selected = (i = value)
                Next
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim index = SelectedIndex
                Return If(index < 0, Nothing, Items(index))
            End Get
        End Property

        ''' <summary>Value of the selected item; setting it selects the first item with that value (none if no item has it).</summary>
        Public Property SelectedValue As String
            Get
                Dim item = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(value As String)
                SelectedIndex = Items.IndexOf(FindItemByValue(value))
            End Set
        End Property

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Items.FirstOrDefault(Function(item) item.Value = value)
        End Function

        Protected Overrides ReadOnly Property ClientKind As String
            Get
                Return "combobox"
            End Get
        End Property

        Private ReadOnly Property CheckedKey As String
            Get
                Return UniqueID & "$checked"
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If AutoPostBack Then RequirePostBackScript()
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, If(CheckBoxes, CheckedKey, UniqueID))
            If CheckBoxes Then writer.AddAttribute(HtmlTextWriterAttribute.Multiple, "multiple")
            MyBase.AddAttributesToRender(writer)
            AddData(writer, "uid", UniqueID)
            If AutoPostBack Then AddData(writer, "autopostback", "true")
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim shown As IEnumerable(Of RadComboBoxItem) = Items
            If Sort = RadComboBoxSort.Ascending Then shown = Items.OrderBy(Function(item) item.Text, StringComparer.CurrentCultureIgnoreCase)
            Dim selected = SelectedItem
            For Each item In shown
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If If(CheckBoxes, item.Checked, item Is selected) Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            MyBase.Render(writer)
            ' A multiple select posts nothing when no option is selected: this input makes the page call LoadPostData anyway.
            If CheckBoxes AndAlso IsEnabled Then HiddenState.Render(writer, UniqueID, "1")
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            If CheckBoxes Then
                Dim posted = If(postCollection.GetValues(CheckedKey), New String() {})
                For Each item In Items
                    item.Checked = posted.Contains(item.Value)
                Next
                Return False
            End If
            Dim value = postCollection(postDataKey)
            Dim found = If(value Is Nothing, Nothing, FindItemByValue(value))
            If found IsNot Nothing Then SelectedIndex = Items.IndexOf(found)
            Return False
        End Function

        ''' <summary>
        ''' This is empty and LoadPostData always returns False, so this stub never raises a change
        ''' event, whereas Telerik's RadComboBox raises SelectedIndexChanged when the posted choice
        ''' differs.
        ''' </summary>
        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Dim saved = Items.Select(Function(item) New Object() {item.Text, item.Value, item.ToolTip, item.ImageUrl, item.Selected, item.Checked}).ToArray()
            Return New Pair(MyBase.SaveViewState(), saved)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each values As Object() In CType(state.Second, Object())
                ' ImageUrl is saved and restored but never rendered here; Telerik's combo box
                ' shows it as an image beside the item's text.
                Items.Add(New RadComboBoxItem(CStr(values(0)), CStr(values(1))) With {
                    .ToolTip = CStr(values(2)), .ImageUrl = CStr(values(3)), .Selected = CBool(values(4)), .Checked = CBool(values(5))})
            Next
        End Sub
    End Class

    Public Class RadComboBoxItem
        Inherits Control

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String = ""
        Public Property ImageUrl As String = ""
        Public Property Selected As Boolean
        Public Property Checked As Boolean
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

    Public Enum RadComboBoxSort
        None
        Ascending
    End Enum

End Namespace
