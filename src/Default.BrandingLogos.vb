' Builds the server controls for the branding section of an admin system-settings page. It covers
' the main logo wrapper, a title and logo for authentication dialogs, a title and logo for the
' mobile client, and the start of a base-colour palette. Each named builder creates one control
' and stores it in the matching page field before setting its ID, so server code can reach the
' same instance later. Literal builders supply the static HTML and whitespace between controls.
' Some literals open fieldsets, divs and tables that later literals close, so the markup nests
' correctly only when every piece renders in its set sequence.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the wrapper div for the main logo and adds three children: a leading literal, the
    ''' logo image and a trailing literal. The order of the AddParsedSubObject calls is the order in
    ''' which they render, so the image stays between the two literals.
    ''' </summary>
    Private Function __BuildControlLogoBaseColorDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.LogoBaseColorDiv = ctrl
        ctrl.ID = "LogoBaseColorDiv"
        ' The style is written straight into the style attribute, with no CSS class, so changing
        ' the look means editing this string.
        ctrl.Attributes("style") = "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = Me.__BuildControl__control475()
        ' The cast to IParserAccessor lets children be added the same way the page parser adds
        ' them. Each AddParsedSubObject call appends one more child to the div's Controls
        ' collection.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlImage
        ctrl2 = Me.__BuildControlPasswordstateLogo()
        parser.AddParsedSubObject(ctrl2)
        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = Me.__BuildControl__control476()
        parser.AddParsedSubObject(ctrl3)
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns layout whitespace only: two CR LF pairs followed by indentation. It keeps the source
    ''' layout between the neighbouring controls and adds no markup.
    ''' </summary>
    Private Function __BuildControl__control477() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the button that restores the first logo. The assignment to RestoreLogoButton happens
    ''' first, so the page field refers to this exact instance.
    ''' </summary>
    Private Function __BuildControlRestoreLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.RestoreLogoButton = ctrl
        ' The stylesheet skin is applied before any other property is set, so the explicit Skin,
        ' Text and style values below override whatever the theme supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ' OnClientClicked holds the name of a JavaScript function that the browser calls when the
        ' button is clicked. The 1, 2 and 3 suffixes on the three restore buttons keep each
        ' button's handler separate.
        ctrl.OnClientClicked = "restoreButton1Pressed"
        ' With CausesValidation off, clicking the button does not trigger the page's validators,
        ' so a restore is not blocked by invalid input elsewhere on the settings page.
        ctrl.CausesValidation = false
        ' Floating left places the button on the same line as the uploader, which also floats
        ' left.
        ctrl.Attributes("style") = "margin-right: 5px; float: left;"
        Return ctrl
    End Function

    Private Function __BuildControl__control478() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' Receives the Localization object that belongs to AsyncUpload1 rather than creating one. It
    ''' changes only the caption of the file-select button.
    ''' </summary>
    Private Sub __BuildControl__control479(ByVal ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the single-file uploader for the first logo. The client-side handler names tie this
    ''' uploader to its restore button's group.
    ''' </summary>
    Private Function __BuildControlAsyncUpload1() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As Global.Telerik.Web.UI.RadAsyncUpload
        ctrl = New Global.Telerik.Web.UI.RadAsyncUpload
        Me.AsyncUpload1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload1"
        ctrl.Skin = "Metro"
        ' onUploadFailed and onFileSelected are shared by all three uploaders. Only the uploaded
        ' and removed handlers carry a 1, 2 or 3 suffix, so per-logo behaviour lives in those
        ' handlers.
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded1"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"
        ' Allows exactly one file input, so the user picks at most one logo file at a time.
        ctrl.MaxFileInputsCount = 1
        ' Files with any other extension, for example ".bmp", are treated as invalid by the
        ' uploader. ".jpeg" is accepted alongside ".jpg".
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ' TimeSpan.Parse("00:05:00") gives five minutes. An uploaded temporary file is kept only
        ' for that long, so the postback that uses it has to arrive within that window.
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ' This is an application-relative path. AsyncUpload2 uses the same folder, so the main
        ' logo and the dialog logo are saved side by side.
        ctrl.TargetFolder = "~/images/logos/"
        ctrl.Attributes("style") = "float: left;"
        ' The localization caption is set last, after every other property of the uploader is in
        ' place.
        Me.__BuildControl__control479(ctrl.Localization)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the fieldset that was open around the main logo area. It then opens the
    ''' authentication-dialog fieldset with its legend and introductory text, and ends just before
    ''' the DialogTitle textbox. Because tags open in one literal and close in another, removing or
    ''' reordering any of these literals breaks the HTML nesting.
    ''' </summary>
    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <legend class=""title"">Dialog Title and Logo for Authentication Screens</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Please specify the Pa" & _
            "ge Title and Logo for any authentication Dialogs in Passwordstate.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Dialog Title Text:</strong> "
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the textbox for the dialog title. It is stored in DialogTitle so server code can read
    ''' and write its text.
    ''' </summary>
    Private Function __BuildControlDialogTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.DialogTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogTitle"
        ' MaxLength is rendered as the maxlength attribute, so the browser stops input at 100
        ' characters.
        ctrl.MaxLength = 100
        ' 300.0R is a Double literal. Combined with UnitType.Pixel it renders as a 300px width.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds two line breaks after the title textbox, separating it from the logo label.
    ''' </summary>
    Private Function __BuildControl__control481() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' The label text comes from a child literal, not from the Text property. The label renders its
    ''' child controls, which here is the literal "Dialog Logo".
    ''' </summary>
    Private Function __BuildControlDialogLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.DialogLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogLabel"
        ctrl.CssClass = "title"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = Me.__BuildControl__control482()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)
        Return ctrl
    End Function

    Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = "Dialog Logo"
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the recommended size hint (225 by 30) and opens a bordered white div. That div stays
    ''' open until control484, and the DialogLogo image renders inside it.
    ''' </summary>
    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = " (Recommended size = 225W x 30H, and either .png .gif or .jpg format)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div style=""padding: 10px; border: 1px; border-style: s" & _
            "olid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the dialog logo image and stores it in DialogLogo. Setting Src, Alt and Border here
    ''' fixes the image's starting attributes.
    ''' </summary>
    Private Function __BuildControlDialogLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage
        Me.DialogLogo = ctrl
        ctrl.ID = "DialogLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ' Border = 0 renders border="0", so the image has no border inside the framed div.
        ctrl.Border = 0
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the framed div opened in control483, then adds whitespace before the restore button.
    ''' </summary>
    Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' Matches RestoreLogoButton, but uses its own field, its own ID and the restoreButton2Pressed
    ''' handler.
    ''' </summary>
    Private Function __BuildControlRestoreDialogLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.RestoreDialogLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreDialogLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton2Pressed"
        ctrl.CausesValidation = false
        ctrl.Attributes("style") = "margin-right: 5px; float: left;"
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the dialog restore button and its uploader.
    ''' </summary>
    Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             "
        Return ctrl
    End Function

    ''' <summary>
    ''' Gives AsyncUpload2's select button the same caption used by the other uploaders.
    ''' </summary>
    Private Sub __BuildControl__control486(ByVal ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Identical to AsyncUpload1 apart from the ID, the page field and the numbered handlers
    ''' onFileUploaded2 and OnFileUploadRemoved2. It has the same extensions, the same five-minute
    ''' expiry and the same target folder.
    ''' </summary>
    Private Function __BuildControlAsyncUpload2() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As Global.Telerik.Web.UI.RadAsyncUpload
        ctrl = New Global.Telerik.Web.UI.RadAsyncUpload
        Me.AsyncUpload2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload2"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded2"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/images/logos/"
        ctrl.Attributes("style") = "float: left;"
        Me.__BuildControl__control486(ctrl.Localization)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the authentication-dialog fieldset and opens the mobile-client fieldset with its
    ''' legend and intro text. It stops right before the MobileTitle textbox, following the same
    ''' pattern as control480.
    ''' </summary>
    Private Function __BuildControl__control487() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset styl" & _
            "e=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <legend class=""title"">Mobile Client Title and Logo</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Please specify the Logo you w" & _
            "ould like to use for the Passwordstate Mobile Client." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <strong>Page Title Text:</strong> "
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile title textbox, with the same 100-character limit and 300px width as
    ''' DialogTitle.
    ''' </summary>
    Private Function __BuildControlMobileTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    ''' <summary>
    ''' Two line breaks after the mobile title textbox, separating it from the logo label.
    ''' </summary>
    Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a title-styled label whose visible text is the child literal "Mobile Client Logo".
    ''' </summary>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.CssClass = "title"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = Me.__BuildControl__control489()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)
        Return ctrl
    End Function

    Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = "Mobile Client Logo"
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the recommended size hint for the mobile logo (240 by 26) and opens the framed div that
    ''' holds MobileLogo. control491 closes that div.
    ''' </summary>
    Private Function __BuildControl__control490() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = " (Recommended size = 240W x 26H, and either .png .gif or .jpg format)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div style=""padding: 10px; border: 1px; border-style: s" & _
            "olid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile logo image and stores it in MobileLogo. It has the same starting
    ''' attributes as DialogLogo.
    ''' </summary>
    Private Function __BuildControlMobileLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage
        Me.MobileLogo = ctrl
        ctrl.ID = "MobileLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the framed div around MobileLogo, then adds whitespace before the restore button.
    ''' </summary>
    Private Function __BuildControl__control491() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' The third restore button. Its caption reads "Restore Mobile Logo", unlike the other two, and
    ''' it calls restoreButton3Pressed.
    ''' </summary>
    Private Function __BuildControlRestoreMobileLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.RestoreMobileLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreMobileLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Mobile Logo"
        ctrl.OnClientClicked = "restoreButton3Pressed"
        ctrl.CausesValidation = false
        ctrl.Attributes("style") = "margin-right: 5px; float: left;"
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the mobile restore button and its uploader.
    ''' </summary>
    Private Function __BuildControl__control492() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             "
        Return ctrl
    End Function

    ''' <summary>
    ''' Gives AsyncUpload3's select button the shared caption.
    ''' </summary>
    Private Sub __BuildControl__control493(ByVal ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Configured like the other two uploaders, but with numbered handlers 3. Its TargetFolder
    ''' differs, so mobile logos are saved apart from the main and dialog logos.
    ''' </summary>
    Private Function __BuildControlAsyncUpload3() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As Global.Telerik.Web.UI.RadAsyncUpload
        ctrl = New Global.Telerik.Web.UI.RadAsyncUpload
        Me.AsyncUpload3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload3"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded3"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved3"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ' This folder is the only setting, besides the ID and handler names, that sets this
        ' uploader apart from AsyncUpload1 and AsyncUpload2.
        ctrl.TargetFolder = "~/mobile/images/"
        ctrl.Attributes("style") = "float: left;"
        Me.__BuildControl__control493(ctrl.Localization)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the mobile fieldset and opens the base-colour section. That section is an outer table
    ''' row and cell, a fixed-size fieldset (360 by 330 pixels) with its legend and text, and a
    ''' nested palette table. The literal ends inside the palette table's first cell and closes none
    ''' of these elements, so whatever renders next lands in that cell.
    ''' </summary>
    Private Function __BuildControl__control494() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <table style=""" & _
            "border: 0px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <fieldset style=""width: 360px" & _
            "; height: 330px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <legend class=""title"">Base Color</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Plea" & _
            "se select the Base Color to use throughout Passwordstate.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <strong>Color Palette</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <table style=""border: 0px;""" & _
            ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""vertical-align: top;" & _
            """>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        Return ctrl
    End Function

    ''' <summary>
    ''' Indentation only, inside the palette table cell.
    ''' </summary>
    Private Function __BuildControl__control495() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates a palette entry. Text and Value are the same string, so the selected value read on
    ''' postback matches the name shown to the user. The item is returned unattached, and the order
    ''' in which items are added decides the list order.
    ''' </summary>
    Private Function __BuildControl__control497() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Apex"
        ctrl.Value = "Apex"
        Return ctrl
    End Function

    ''' <summary>
    ''' A palette entry that follows the same Text equals Value rule as the previous one.
    ''' </summary>
    Private Function __BuildControl__control498() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Aspect"
        ctrl.Value = "Aspect"
        Return ctrl
    End Function

    Private Function __BuildControl__control499() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Civic"
        ctrl.Value = "Civic"
        Return ctrl
    End Function

    ''' <summary>
    ''' Another palette entry. Each builder returns a new RadComboBoxItem instance, so no item is
    ''' shared between lists.
    ''' </summary>
    Private Function __BuildControl__control500() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Concourse"
        ctrl.Value = "Concourse"
        Return ctrl
    End Function

    Private Function __BuildControl__control501() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Equity"
        ctrl.Value = "Equity"
        Return ctrl
    End Function

    Private Function __BuildControl__control502() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Flow"
        ctrl.Value = "Flow"
        Return ctrl
    End Function

    ''' <summary>
    ''' The last palette entry built here. Like the others, it calls ApplyStyleSheetSkin before
    ''' setting Text and Value, so those explicit values take precedence over the theme.
    ''' </summary>
    Private Function __BuildControl__control503() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Foundry"
        ctrl.Value = "Foundry"
        Return ctrl
    End Function

End Class
End Namespace
