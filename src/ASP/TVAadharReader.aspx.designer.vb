Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
Public Class tv_tvaadharreader_aspx
    Inherits Global.TV_TVAadharReader
    Implements System.Web.SessionState.IRequiresSessionState

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/TV/TVAadharReader.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/TV/TVAadharReader.aspx"
            dependencies(1) = "~/TV/TVAadharReader.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Registration from Aadhar Card"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control4() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "css/style.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control5() As HtmlLink
        Dim ctrl As New HtmlLink()
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        ctrl.Href = "../Img/favicon.ico"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control6() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "js/style.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control8() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "js/theme.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control2() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Dim title As HtmlTitle = Me.__BuildControl__control3()
        Dim styleLink As HtmlLink
        Dim iconLink As HtmlLink
        Dim jqueryUiLink As HtmlLink
        Dim jsStyleLink As HtmlLink
        Dim themeLink As HtmlLink
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(title)
        styleLink = Me.__BuildControl__control4()
        parser.AddParsedSubObject(styleLink)
        iconLink = Me.__BuildControl__control5()
        parser.AddParsedSubObject(iconLink)
        jqueryUiLink = Me.__BuildControl__control6()
        parser.AddParsedSubObject(jqueryUiLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""../jqueryui/js/jquery-1.9.0.js""></script>" & vbCrLf & "    "))
        jsStyleLink = Me.__BuildControl__control7()
        parser.AddParsedSubObject(jsStyleLink)
        themeLink = Me.__BuildControl__control8()
        parser.AddParsedSubObject(themeLink)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 3710, True))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScriptManger1() As ScriptManager
        Dim ctrl As New ScriptManager()
        Me.ScriptManger1 = ctrl
        ctrl.ID = "ScriptManger1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnData() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdnData = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnData"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnClose() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnClose = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnClose"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "KButton")
        ctrl.Value = "Close"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAadharData() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.AadharData = ctrl
        ctrl.ID = "AadharData"
        CType(ctrl, IAttributeAccessor).SetAttribute("contenteditable", "true")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("spellcheck", "off")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnRead() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnRead = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnRead"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:none;")
        ctrl.Value = "ReadData"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlQRMessageDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.QRMessageDiv = ctrl
        ctrl.ID = "QRMessageDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Ready for Scanning...."))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlReaderDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.ReaderDiv = ctrl
        ctrl.ID = "ReaderDiv"
        ctrl.Visible = True
        Dim dataDiv As HtmlGenericControl
        Dim readButton As HtmlInputButton
        Dim messageDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table class=""ReadTable"" style=""width: 100%;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""text-align: center; font-size: 2em;"">" & vbCrLf & "                        "))
        dataDiv = Me.__BuildControlAadharData()
        parser.AddParsedSubObject(dataDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        readButton = Me.__BuildControlbtnRead()
        parser.AddParsedSubObject(readButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3710, 388, True))
        messageDiv = Me.__BuildControlQRMessageDiv()
        parser.AddParsedSubObject(messageDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblUID() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblUID = ctrl
        ctrl.ID = "lblUID"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblName() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblName = ctrl
        ctrl.ID = "lblName"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblGender() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblGender = ctrl
        ctrl.ID = "lblGender"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblYOB() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblYOB = ctrl
        ctrl.ID = "lblYOB"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblHouse() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblHouse = ctrl
        ctrl.ID = "lblHouse"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblStreet() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblStreet = ctrl
        ctrl.ID = "lblStreet"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblLM() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblLM = ctrl
        ctrl.ID = "lblLM"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblLOC() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblLOC = ctrl
        ctrl.ID = "lblLOC"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblVTC() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblVTC = ctrl
        ctrl.ID = "lblVTC"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblSubDistrict() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblSubDistrict = ctrl
        ctrl.ID = "lblSubDistrict"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblDistrict() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblDistrict = ctrl
        ctrl.ID = "lblDistrict"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblState() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblState = ctrl
        ctrl.ID = "lblState"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblPC() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblPC = ctrl
        ctrl.ID = "lblPC"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblDOB() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblDOB = ctrl
        ctrl.ID = "lblDOB"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblGName() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblGName = ctrl
        ctrl.ID = "lblGName"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnVerified() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnVerified = ctrl
        ctrl.Name = "btnVerified"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnVerified"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "KButton")
        ctrl.Value = "Verified"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnCancel() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnCancel = ctrl
        ctrl.Name = "btnCancel"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnCancel"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "KButton")
        ctrl.Value = "Cancel"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVerifyDataDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.VerifyDataDiv = ctrl
        ctrl.ID = "VerifyDataDiv"
        ctrl.Visible = False
        Dim uidLabel As HtmlGenericControl
        Dim subDistrictLabel As HtmlGenericControl
        Dim districtLabel As HtmlGenericControl
        Dim stateLabel As HtmlGenericControl
        Dim pinCodeLabel As HtmlGenericControl
        Dim dobLabel As HtmlGenericControl
        Dim guardianLabel As HtmlGenericControl
        Dim verifiedButton As HtmlInputButton
        Dim cancelButton As HtmlInputButton
        Dim nameLabel As HtmlGenericControl
        Dim genderLabel As HtmlGenericControl
        Dim yobLabel As HtmlGenericControl
        Dim houseLabel As HtmlGenericControl
        Dim streetLabel As HtmlGenericControl
        Dim regionLabel As HtmlGenericControl
        Dim subLocationLabel As HtmlGenericControl
        Dim locationLabel As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4098, 269, True))
        uidLabel = Me.__BuildControllblUID()
        parser.AddParsedSubObject(uidLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td>Name </td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        nameLabel = Me.__BuildControllblName()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Gender</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        genderLabel = Me.__BuildControllblGender()
        parser.AddParsedSubObject(genderLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Year of Birth</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        yobLabel = Me.__BuildControllblYOB()
        parser.AddParsedSubObject(yobLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & vbCrLf & "                <tr>" & vbCrLf & "                    <td >House</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        houseLabel = Me.__BuildControllblHouse()
        parser.AddParsedSubObject(houseLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Street</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        streetLabel = Me.__BuildControllblStreet()
        parser.AddParsedSubObject(streetLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Region</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        regionLabel = Me.__BuildControllblLM()
        parser.AddParsedSubObject(regionLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Sub Location</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        subLocationLabel = Me.__BuildControllblLOC()
        parser.AddParsedSubObject(subLocationLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Location</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        locationLabel = Me.__BuildControllblVTC()
        parser.AddParsedSubObject(locationLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Sub District</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        subDistrictLabel = Me.__BuildControllblSubDistrict()
        parser.AddParsedSubObject(subDistrictLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >District</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        districtLabel = Me.__BuildControllblDistrict()
        parser.AddParsedSubObject(districtLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >State</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        stateLabel = Me.__BuildControllblState()
        parser.AddParsedSubObject(stateLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Pin Code</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td Attributes>"))
        pinCodeLabel = Me.__BuildControllblPC()
        parser.AddParsedSubObject(pinCodeLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td >Date of Birth</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        dobLabel = Me.__BuildControllblDOB()
        parser.AddParsedSubObject(dobLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & vbCrLf & "                <tr>" & vbCrLf & "                    <td>Guardian Name</td>" & vbCrLf & "                    <td>:</td>" & vbCrLf & "                    <td>"))
        guardianLabel = Me.__BuildControllblGName()
        parser.AddParsedSubObject(guardianLabel)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                </tr>" & vbCrLf & "                 <tr>" & vbCrLf & "                    <td></td>" & vbCrLf & "                    <td></td>" & vbCrLf & "                    <td>"))
        verifiedButton = Me.__BuildControlbtnVerified()
        parser.AddParsedSubObject(verifiedButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        cancelButton = Me.__BuildControlbtnCancel()
        parser.AddParsedSubObject(cancelButton)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            " & vbCrLf & "            <img src=""img/AadharOnly.png"" id=""AadhaarDivImg"" />" & vbCrLf & "            " & vbCrLf & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As ScriptManager
        Dim hiddenData As HtmlInputHidden
        Dim closeButton As HtmlInputButton
        Dim readerPanel As HtmlGenericControl
        Dim verifyPanel As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = Me.__BuildControlScriptManger1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <input type=""button"" id=""btnFullscreen"" class=""NewButton"" onclick=""goFullscreen();""" & vbCrLf & "        style=""display: none;"" value=""TEST"" />" & vbCrLf & "        "))
        hiddenData = Me.__BuildControlhdnData()
        parser.AddParsedSubObject(hiddenData)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4367, 334, True))
        closeButton = Me.__BuildControlbtnClose()
        parser.AddParsedSubObject(closeButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4701, 313, True))
        readerPanel = Me.__BuildControlReaderDiv()
        parser.AddParsedSubObject(readerPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        verifyPanel = Me.__BuildControlVerifyDataDiv()
        parser.AddParsedSubObject(verifyPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal page As tv_tvaadharreader_aspx)
        page.EnableEventValidation = False
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf))
        head = Me.__BuildControl__control2()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html> "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1127638315
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
