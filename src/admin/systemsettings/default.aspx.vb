' The code-behind of the System Settings screen.
Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ' Mono's System.Web has no Control.ValidateRequestMode, which the page sets to Disabled;
    ' web.config turns request validation off for the site (pages validateRequest="false").
    Protected Shadows Property ValidateRequestMode As System.Web.UI.ValidateRequestMode

End Class
