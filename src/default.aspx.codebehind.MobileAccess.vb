' Declares two RadioButtonList controls and two Telerik RadComboBox controls as WithEvents fields,
' so handlers in this partial class can attach to their events with Handles clauses.
Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    Protected WithEvents MobileAccessEnabled As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents MobileAccessPermissionsDefault As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents MobileAuthenticationOption As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents MobileTheme As Global.Telerik.Web.UI.RadComboBox

End Class
