Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class crm_crmhome_master
    Inherits Global.CRM_CRMHome

    Private __Template_head As ITemplate
    Private __Template_ContentPlaceHolder1 As ITemplate
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/CRM/CRMHome.master"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
        ContentPlaceHolders.Add("head")
        ContentPlaceHolders.Add("contentplaceholder1")
    End Sub

    <TemplateContainer(GetType(MasterPage))>
    <TemplateInstanceAttribute(TemplateInstance.Single)>
    Public Overridable Property Template_head() As ITemplate
        Get
            Return __Template_head
        End Get
        Set(ByVal value As ITemplate)
            __Template_head = value
        End Set
    End Property

    <TemplateInstanceAttribute(TemplateInstance.Single)>
    <TemplateContainer(GetType(MasterPage))>
    Public Overridable Property Template_ContentPlaceHolder1() As ITemplate
        Get
            Return __Template_ContentPlaceHolder1
        End Get
        Set(ByVal value As ITemplate)
            __Template_ContentPlaceHolder1 = value
        End Set
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControltitName() As HtmlTitle
        Dim title As New HtmlTitle()
        titName = title
        title.ID = "titName"
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(New LiteralControl("Customer Relationship Management"))
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlMeta
        Dim meta As New HtmlMeta()
        DirectCast(meta, IAttributeAccessor).SetAttribute("charset", "utf-8")
        Return meta
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlMeta
        Dim meta As New HtmlMeta()
        DirectCast(meta, IAttributeAccessor).SetAttribute("http-equiv", "X-UA-Compatible")
        meta.Content = "IE=Edge;chrome=1"
        Return meta
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim link As New HtmlLink()
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        link.Href = "../Img/favicon.ico"
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "../css/EMRStyle.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "../css/EMRPatientRecord.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As HtmlMeta
        Dim meta As New HtmlMeta()
        meta.Name = "viewport"
        meta.Content = "width=device-width, initial-scale=1"
        Return meta
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlMeta
        Dim meta As New HtmlMeta()
        meta.Name = "description"
        meta.Content = "Ellíder Patient Portal- Login Screen"
        Return meta
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "CSS/Responsive.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "js/style.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "CSS/liquid-slider.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "CSS/animate.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "CSS/inner_css.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "CSS/buttons.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "css/style.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "js/jquery-ui-1.10.0.custom.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "../CSS/jquery.datetimepicker.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "../CSS/jquery-DT-pagination.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhead1() As HtmlHead
        Dim htmlHeadControl As New HtmlHead("head")
        head1 = htmlHeadControl
        htmlHeadControl.ID = "head1"
        Dim title As HtmlTitle = __BuildControltitName()
        Dim parser As IParserAccessor = htmlHeadControl
        parser.AddParsedSubObject(title)
        parser.AddParsedSubObject(__BuildControl__control2())
        parser.AddParsedSubObject(__BuildControl__control3())
        parser.AddParsedSubObject(__BuildControl__control4())
        parser.AddParsedSubObject(__BuildControl__control5())
        parser.AddParsedSubObject(__BuildControl__control6())
        parser.AddParsedSubObject(__BuildControl__control7())
        parser.AddParsedSubObject(__BuildControl__control8())
        parser.AddParsedSubObject(__BuildControl__control9())
        parser.AddParsedSubObject(__BuildControl__control10())
        parser.AddParsedSubObject(__BuildControl__control11())
        parser.AddParsedSubObject(__BuildControl__control12())
        parser.AddParsedSubObject(__BuildControl__control13())
        parser.AddParsedSubObject(__BuildControl__control14())
        parser.AddParsedSubObject(__BuildControl__control15())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script src=""../jqueryui/js/jquery.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControl__control16())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 832, True))
        parser.AddParsedSubObject(__BuildControl__control17())
        parser.AddParsedSubObject(__BuildControl__control18())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(832, 5995, True))
        Return htmlHeadControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhead() As ContentPlaceHolder
        Dim placeHolder As New ContentPlaceHolder()
        head = placeHolder
        placeHolder.ID = "head"
        If ContentTemplates IsNot Nothing Then
            __Template_head = CType(ContentTemplates("head"), ITemplate)
        End If
        If __Template_head IsNot Nothing Then
            InstantiateInContentPlaceHolder(placeHolder, __Template_head)
        Else
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        End If
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim manager As New ScriptManager()
        ScriptManager1 = manager
        manager.ID = "ScriptManager1"
        manager.EnablePageMethods = True
        Return manager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlalert1() As uicomponents_alerts_ascx
        Dim alertControl As New uicomponents_alerts_ascx()
        alert1 = alertControl
        alertControl.InitializeAsUserControl(Me.Page)
        alertControl.ID = "alert1"
        alertControl.CurrentModule = "CM"
        Return alertControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDivTopMenuCRM() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        DivTopMenuCRM = div
        div.ID = "DivTopMenuCRM"
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "bedshift_popup_lft")
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "width: 46%;float:left;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblUser() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        lblUser = label
        label.ID = "lblUser"
        DirectCast(label, IAttributeAccessor).SetAttribute("style", "color:white;")
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlimgApp() As HtmlImage
        Dim image As New HtmlImage()
        imgApp = image
        image.ID = "imgApp"
        DirectCast(image, IAttributeAccessor).SetAttribute("title", "Application Selector")
        DirectCast(image, IAttributeAccessor).SetAttribute("style", "width: 20px; position: absolute;" & vbCrLf & "                        margin: 4px 0px 0px -28px; border: 1px solid rgb(199, 199, 196); background-color:white;" & vbCrLf & "                        cursor: pointer;")
        image.Src = "../img/IconSelectorColor.png"
        image.Alt = "App"
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnNurseCode() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdnNurseCode = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnNurseCode"
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlToolBar1() As uicomponents_toolbar_ascx
        Dim toolBarControl As New uicomponents_toolbar_ascx()
        ToolBar1 = toolBarControl
        toolBarControl.InitializeAsUserControl(Me.Page)
        toolBarControl.ID = "ToolBar1"
        toolBarControl.Autohide = True
        toolBarControl.ShowCaption = True
        Return toolBarControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlContentPlaceHolder1() As ContentPlaceHolder
        Dim placeHolder As New ContentPlaceHolder()
        ContentPlaceHolder1 = placeHolder
        placeHolder.ID = "ContentPlaceHolder1"
        If ContentTemplates IsNot Nothing Then
            __Template_ContentPlaceHolder1 = CType(ContentTemplates("ContentPlaceHolder1"), ITemplate)
        End If
        If __Template_ContentPlaceHolder1 IsNot Nothing Then
            InstantiateInContentPlaceHolder(placeHolder, __Template_ContentPlaceHolder1)
        Else
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        End If
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim manager As ScriptManager = __BuildControlScriptManager1()
        Dim alertControl As uicomponents_alerts_ascx
        Dim menuDiv, userLabel As HtmlGenericControl
        Dim appImage As HtmlImage
        Dim nurseCode As HtmlInputHidden
        Dim toolBarControl As uicomponents_toolbar_ascx
        Dim placeHolder As ContentPlaceHolder
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(manager)
        alertControl = __BuildControlalert1()
        parser.AddParsedSubObject(alertControl)
        menuDiv = __BuildControlDivTopMenuCRM()
        parser.AddParsedSubObject(menuDiv)
        userLabel = __BuildControllblUser()
        parser.AddParsedSubObject(userLabel)
        appImage = __BuildControlimgApp()
        parser.AddParsedSubObject(appImage)
        nurseCode = __BuildControlhdnNurseCode()
        parser.AddParsedSubObject(nurseCode)
        toolBarControl = __BuildControlToolBar1()
        parser.AddParsedSubObject(toolBarControl)
        placeHolder = __BuildControlContentPlaceHolder1()
        parser.AddParsedSubObject(placeHolder)
        form.SetRenderMethodDelegate(New RenderMethod(AddressOf __Renderform1))
        Return form
    End Function

    Private Sub __Renderform1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 6827, 725, True)
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "            <div  id=""DivUser"" class=""CRMColor"">" & vbCrLf & "              <!--  <div style=""text-align:right; margin-top:7px;margin-right: 2%; font-weight:bold;"">" & vbCrLf & "                ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write("</div> <!--top_bar-->" & vbCrLf & "                 <div id=""DivUserInfo"" style=""margin-top: 2px; margin-right:10px;"">" & vbCrLf & "                 ")
        parameterContainer.Controls(4).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 7552, 339, True)
        __w.Write(StrConv(CStr(IIf(Me.Session("UserName").ToString().Trim().Length > 0, Me.Session("UserName"), Me.Session("UserName"))), VbStrConv.ProperCase))
        __w.Write("</span><br />" & vbCrLf & "                         <span class=""TextNormal"">" & vbCrLf & "                             ")
        __w.Write(StrConv(CStr(Me.Session("Designation")), VbStrConv.ProperCase))
        Me.WriteUTF8ResourceString(__w, 7891, 412, True)
        __w.Write(StrConv(CStr(IIf(Me.Session("UserName").ToString().Trim().Length > 0, Me.Session("UserName"), Me.Session("UserName"))), VbStrConv.ProperCase))
        Me.WriteUTF8ResourceString(__w, 8303, 270, True)
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write(vbCrLf & "             </div>" & vbCrLf & "                 </div>" & vbCrLf & "        <div class=""clear"">" & vbCrLf & "        </div>" & vbCrLf & vbCrLf & vbCrLf & "        <!--side_menu_box-->" & vbCrLf & "        <div>" & vbCrLf & "            ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(7).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 8573, 366, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As crm_crmhome_master)
        Dim htmlHeadControl As HtmlHead
        Dim headHolder As ContentPlaceHolder
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        htmlHeadControl = __BuildControlhead1()
        parser.AddParsedSubObject(htmlHeadControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        headHolder = __BuildControlhead()
        parser.AddParsedSubObject(headHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "     "))
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
