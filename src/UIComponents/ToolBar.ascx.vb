' The program's toolbar control (~/UIComponents/ToolBar.ascx), with only what the CRM master sets; it renders nothing.
Namespace ASP
    Public Class uicomponents_toolbar_ascx
        Inherits System.Web.UI.UserControl

        Public Property Autohide As Boolean
        Public Property ShowCaption As Boolean
    End Class
End Namespace
