' The program's alerts control (~/UIComponents/Alerts.ascx), with only what the CRM master sets; it renders nothing.
Namespace ASP
    Public Class uicomponents_alerts_ascx
        Inherits System.Web.UI.UserControl

        Public Property CurrentModule As String
    End Class
End Namespace
