Partial Public Class CRM_CRMHome
    Inherits System.Web.UI.MasterPage

    ''' <summary>
    ''' The page framework binds each WithEvents field to the control with the same ID in the master
    ''' markup, so handlers can attach with Handles.
    ''' </summary>
    Protected WithEvents titName As HtmlTitle
    Protected WithEvents head1 As HtmlHead
    Protected WithEvents head As ContentPlaceHolder
    Protected WithEvents ScriptManager1 As ScriptManager
    ''' <summary>
    ''' Typed as the alerts and toolbar user controls so that code can set CurrentModule, Autohide
    ''' and ShowCaption on them.
    ''' </summary>
    Protected WithEvents alert1 As ASP.uicomponents_alerts_ascx
    Protected WithEvents DivTopMenuCRM As HtmlGenericControl
    Protected WithEvents lblUser As HtmlGenericControl
    Protected WithEvents imgApp As HtmlImage
    Protected WithEvents hdnNurseCode As HtmlInputHidden
    Protected WithEvents ToolBar1 As ASP.uicomponents_toolbar_ascx
    Protected WithEvents ContentPlaceHolder1 As ContentPlaceHolder
    Protected WithEvents form1 As HtmlForm
End Class
