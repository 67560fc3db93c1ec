' The code-behind of the System Settings screen.
Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ' Mono's System.Web has no Control.ValidateRequestMode, which the page sets to Disabled;
    ' web.config turns request validation off for the site (pages validateRequest="false").
    Protected Shadows Property ValidateRequestMode As System.Web.UI.ValidateRequestMode

    ' --- Settings: load and save ---
    ' The store: one XML file, ~/App_Data/SystemSettings.xml, holding the settings (keyed by their
    ' control's ID) and the Password Generator and Password Strength Policies. The shipped file
    ' holds the seed policies only; a setting is there once it has been saved.
    Private Shared ReadOnly StoreLock As New Object()
    Private storeDocument As XDocument
    Private savingAll As Boolean

    Private ReadOnly Property StorePath As String
        Get
            Return Server.MapPath("~/App_Data/SystemSettings.xml")
        End Get
    End Property

    Private Function Store() As XDocument
        If storeDocument Is Nothing Then
            SyncLock StoreLock
                storeDocument = XDocument.Load(StorePath)
            End SyncLock
        End If
        Return storeDocument
    End Function

    ' The stored value of a setting, or Nothing when it was never saved.
    Private Function StoredSetting(key As String) As String
        Dim setting As XElement = Store().Root.Element("Settings").Elements("Setting").FirstOrDefault(Function(e) CStr(e.Attribute("key")) = key)
        Return If(setting Is Nothing, Nothing, setting.Value)
    End Function

    ' Stores a setting. It is written to the file at once, except during Save, which writes the
    ' file once after storing every setting.
    Private Sub SetStoredSetting(key As String, value As String)
        Dim settings As XElement = Store().Root.Element("Settings")
        Dim setting As XElement = settings.Elements("Setting").FirstOrDefault(Function(e) CStr(e.Attribute("key")) = key)
        If setting Is Nothing Then
            setting = New XElement("Setting", New XAttribute("key", key))
            settings.Add(setting)
        End If
        setting.Value = If(value, "")
        If Not savingAll Then WriteStore()
    End Sub

    Private Sub WriteStore()
        SyncLock StoreLock
            Store().Save(StorePath)
        End SyncLock
    End Sub
    ' --- end Settings: load and save ---

End Class
