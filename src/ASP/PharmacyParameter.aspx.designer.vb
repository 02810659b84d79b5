Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class pharmacy_pharmacyparameter_aspx
        Inherits Global.Pharmacy_PharmacyParameter
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Pharmacy/PharmacyParameter.aspx"
            If Not pharmacy_pharmacyparameter_aspx.__initialized Then
                pharmacy_pharmacyparameter_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/Pharmacy/PharmacyParameter.aspx"
                dependencies(1) = "~/Pharmacy/PharmacyParameter.aspx.vb"
                pharmacy_pharmacyparameter_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                pharmacy_pharmacyparameter_aspx.__initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlMeta
            Dim __ctrl As HtmlMeta = New HtmlMeta()
            CType(__ctrl, IAttributeAccessor).SetAttribute("http-equiv", "Content-Type")
            __ctrl.Content = "text/html; charset=utf-8"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlMeta
            Dim __ctrl As HtmlMeta = New HtmlMeta()
            __ctrl.Content = "width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0"
            __ctrl.Name = "viewport"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("Ellíder :: Billing - Easy Billing Hosptial Management System"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            __ctrl.Href = "../Img/favicon.ico"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../CSS/EMRPatientRecord.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Dim __ctrl1 As HtmlMeta = Me.__BuildControl__control3()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As HtmlMeta = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As HtmlTitle = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As HtmlLink = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As HtmlLink = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As HtmlLink = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As HtmlLink = Me.__BuildControl__control9()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 424, True))
            Dim __ctrl8 As HtmlLink = Me.__BuildControl__control10()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(424, 16517, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControldivPatientTitle() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divPatientTitle = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TitleDisplay")
            __ctrl.ID = "divPatientTitle"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        Billing Parameter" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim __ctrl As ScriptManager = New ScriptManager()
            Me.ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Ptno_Req() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Ptno_Req = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Ptno_Req"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Passreq() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Passreq = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Passreq"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Cashtype() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Cashtype = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Cashtype"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "chk")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Samepttypebill() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Samepttypebill = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Samepttypebill"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Credittype() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Credittype = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Credittype"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "chk")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Barcode() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Barcode = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Barcode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Complitype() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Complitype = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Complitype"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "chk")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Nameedit() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Nameedit = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Nameedit"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Ippatenttype() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Ippatenttype = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Ippatenttype"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "chk")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkHoc_Genericvalidation() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkHoc_Genericvalidation = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkHoc_Genericvalidation"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Opcredittype() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Opcredittype = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Opcredittype"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "chk")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkHoc_Pattype_Wise_Bill() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkHoc_Pattype_Wise_Bill = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkHoc_Pattype_Wise_Bill"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhc_Creditbill_Rgcode() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhc_Creditbill_Rgcode = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPhc_Creditbill_Rgcode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 45%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidRgCode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidRgCode = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hidRgCode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidValue1() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidValue1 = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hidValue1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidValue2() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidValue2 = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hidValue2"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidValue3() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidValue3 = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hidValue3"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Salesexpirygraceday() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Salesexpirygraceday = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPhn_Salesexpirygraceday"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 45%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkMhc_Creditbillvalidation() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkMhc_Creditbillvalidation = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkMhc_Creditbillvalidation"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Validinsurance_Check() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Validinsurance_Check = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Validinsurance_Check"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkGSTNet() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkGSTNet = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkGSTNet"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtTinNum() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtTinNum = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtTinNum"
            __ctrl.MaxLength = 50
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return ValidAlphabet(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkGSTIP() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkGSTIP = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkGSTIP"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "N"
            __ctrl.Text = "Org. MRP Itself"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "P"
            __ctrl.Text = "Profit% Based"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "S"
            __ctrl.Text = "Purchase Tax Based"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlDdlipmrpcalcbased() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.Ddlipmrpcalcbased = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Ddlipmrpcalcbased"
            CType(__ctrl, IAttributeAccessor).SetAttribute("title", "InPatient MRP Calc. Based On")
            __ctrl.Width = New Unit(280.0R, UnitType.Pixel)
            __ctrl.ToolTip = "InPatient MRP Calc. Based On"
            CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Me.__BuildControl__control12(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlChkAllowlmrp() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.ChkAllowlmrp = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "ChkAllowlmrp"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlChkBlockcrbillnonregpat() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.ChkBlockcrbillnonregpat = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "ChkBlockcrbillnonregpat"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtphRoom() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtphRoom = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtphRoom"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Phwiseadvsettlement() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Phwiseadvsettlement = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Phwiseadvsettlement"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Stockinbill() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Stockinbill = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Stockinbill"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Bill_Pataddress() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Bill_Pataddress = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Bill_Pataddress"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkMhc_Nonptaddreq_Bill() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkMhc_Nonptaddreq_Bill = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkMhc_Nonptaddreq_Bill"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Batchselect() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Batchselect = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Batchselect"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkAuto_Prescription() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkAuto_Prescription = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkAuto_Prescription"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "LPT1"
            __ctrl.Value = "lpt1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "LPT2"
            __ctrl.Value = "lpt2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "LPT3"
            __ctrl.Value = "lpt3"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "COM1"
            __ctrl.Value = "com1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "COM2"
            __ctrl.Value = "com2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "COM3"
            __ctrl.Value = "com3"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "USB1"
            __ctrl.Value = "usb001"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "USB2"
            __ctrl.Value = "usb002"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "USB3"
            __ctrl.Value = "usb003"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As ListItem = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As ListItem = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As ListItem = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl9)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPrescription_Port() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPrescription_Port = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPrescription_Port"
            Me.__BuildControl__control16(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPsc_Prescreqfrmbill() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPsc_Prescreqfrmbill = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPsc_Prescreqfrmbill"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Common Half Laser"
            __ctrl.Value = "97"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Fernhill"
            __ctrl.Value = "17"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Meadowbank"
            __ctrl.Value = "18"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Custom"
            __ctrl.Value = "100"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control28()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl4)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPsn_Prescriptionform() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPsn_Prescriptionform = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPsn_Prescriptionform"
            Me.__BuildControl__control26(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPrescription_Bw() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPrescription_Bw = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPrescription_Bw"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75%; text-align: right")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPrescription_Fw() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPrescription_Fw = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPrescription_Fw"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75%; text-align: right")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "1"
            __ctrl.Value = "1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "2"
            __ctrl.Value = "2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "3"
            __ctrl.Value = "3"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "4"
            __ctrl.Value = "4"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "5"
            __ctrl.Value = "5"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "6"
            __ctrl.Value = "6"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Alderton"
            __ctrl.Value = "7"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Birchwood"
            __ctrl.Value = "8"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Cedarvale"
            __ctrl.Value = "9"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "10"
            __ctrl.Value = "10"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "11"
            __ctrl.Value = "11"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "12"
            __ctrl.Value = "12"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "13"
            __ctrl.Value = "13"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "14"
            __ctrl.Value = "14"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Dunmore"
            __ctrl.Value = "15"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Elmstead"
            __ctrl.Value = "16"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Fernhill"
            __ctrl.Value = "17"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Glenbrook"
            __ctrl.Value = "18"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hollins"
            __ctrl.Value = "19"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ivybridge Ayurveda"
            __ctrl.Value = "20"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Juniper"
            __ctrl.Value = "21"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Kestrel"
            __ctrl.Value = "22"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Larkspur"
            __ctrl.Value = "23"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Maplewood"
            __ctrl.Value = "24"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Northgate"
            __ctrl.Value = "25"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Oakridge"
            __ctrl.Value = "28"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Pinecrest"
            __ctrl.Value = "29"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Quarrybank"
            __ctrl.Value = "33"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Redcliff"
            __ctrl.Value = "31"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Stonebridge"
            __ctrl.Value = "32"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Thornbury"
            __ctrl.Value = "34"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Upton"
            __ctrl.Value = "35"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Thornbury(2)"
            __ctrl.Value = "36"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Valebrook"
            __ctrl.Value = "38"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ivybridge Hitech"
            __ctrl.Value = "37"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Yarrowfield"
            __ctrl.Value = "43"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Dunmore(Dosage)"
            __ctrl.Value = "42"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ashgrove"
            __ctrl.Value = "45"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Bramley"
            __ctrl.Value = "44"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ivybridge Laser"
            __ctrl.Value = "46"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Clearwater"
            __ctrl.Value = "48"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Dovecote"
            __ctrl.Value = "49"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Eastwick"
            __ctrl.Value = "52"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Common Laser"
            __ctrl.Value = "99"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Redcliffcsd"
            __ctrl.Value = "98"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Common Half Laser"
            __ctrl.Value = "97"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Optical Shop"
            __ctrl.Value = "96"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Foxley"
            __ctrl.Value = "53"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Kestrel SALES TAX"
            __ctrl.Value = "26"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Greystone"
            __ctrl.Value = "54"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hawthorn"
            __ctrl.Value = "55"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Custom"
            __ctrl.Value = "100"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Alderton FWC"
            __ctrl.Value = "60"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Kingsley"
            __ctrl.Value = "95"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Lindenfield"
            __ctrl.Value = "94"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control32()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control35()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control36()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As ListItem = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As ListItem = Me.__BuildControl__control39()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As ListItem = Me.__BuildControl__control40()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As ListItem = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl10)
            Dim __ctrl11 As ListItem = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl11)
            Dim __ctrl12 As ListItem = Me.__BuildControl__control43()
            __ctrl.Add(__ctrl12)
            Dim __ctrl13 As ListItem = Me.__BuildControl__control44()
            __ctrl.Add(__ctrl13)
            Dim __ctrl14 As ListItem = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl14)
            Dim __ctrl15 As ListItem = Me.__BuildControl__control46()
            __ctrl.Add(__ctrl15)
            Dim __ctrl16 As ListItem = Me.__BuildControl__control47()
            __ctrl.Add(__ctrl16)
            Dim __ctrl17 As ListItem = Me.__BuildControl__control48()
            __ctrl.Add(__ctrl17)
            Dim __ctrl18 As ListItem = Me.__BuildControl__control49()
            __ctrl.Add(__ctrl18)
            Dim __ctrl19 As ListItem = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl19)
            Dim __ctrl20 As ListItem = Me.__BuildControl__control51()
            __ctrl.Add(__ctrl20)
            Dim __ctrl21 As ListItem = Me.__BuildControl__control52()
            __ctrl.Add(__ctrl21)
            Dim __ctrl22 As ListItem = Me.__BuildControl__control53()
            __ctrl.Add(__ctrl22)
            Dim __ctrl23 As ListItem = Me.__BuildControl__control54()
            __ctrl.Add(__ctrl23)
            Dim __ctrl24 As ListItem = Me.__BuildControl__control55()
            __ctrl.Add(__ctrl24)
            Dim __ctrl25 As ListItem = Me.__BuildControl__control56()
            __ctrl.Add(__ctrl25)
            Dim __ctrl26 As ListItem = Me.__BuildControl__control57()
            __ctrl.Add(__ctrl26)
            Dim __ctrl27 As ListItem = Me.__BuildControl__control58()
            __ctrl.Add(__ctrl27)
            Dim __ctrl28 As ListItem = Me.__BuildControl__control59()
            __ctrl.Add(__ctrl28)
            Dim __ctrl29 As ListItem = Me.__BuildControl__control60()
            __ctrl.Add(__ctrl29)
            Dim __ctrl30 As ListItem = Me.__BuildControl__control61()
            __ctrl.Add(__ctrl30)
            Dim __ctrl31 As ListItem = Me.__BuildControl__control62()
            __ctrl.Add(__ctrl31)
            Dim __ctrl32 As ListItem = Me.__BuildControl__control63()
            __ctrl.Add(__ctrl32)
            Dim __ctrl33 As ListItem = Me.__BuildControl__control64()
            __ctrl.Add(__ctrl33)
            Dim __ctrl34 As ListItem = Me.__BuildControl__control65()
            __ctrl.Add(__ctrl34)
            Dim __ctrl35 As ListItem = Me.__BuildControl__control66()
            __ctrl.Add(__ctrl35)
            Dim __ctrl36 As ListItem = Me.__BuildControl__control67()
            __ctrl.Add(__ctrl36)
            Dim __ctrl37 As ListItem = Me.__BuildControl__control68()
            __ctrl.Add(__ctrl37)
            Dim __ctrl38 As ListItem = Me.__BuildControl__control69()
            __ctrl.Add(__ctrl38)
            Dim __ctrl39 As ListItem = Me.__BuildControl__control70()
            __ctrl.Add(__ctrl39)
            Dim __ctrl40 As ListItem = Me.__BuildControl__control71()
            __ctrl.Add(__ctrl40)
            Dim __ctrl41 As ListItem = Me.__BuildControl__control72()
            __ctrl.Add(__ctrl41)
            Dim __ctrl42 As ListItem = Me.__BuildControl__control73()
            __ctrl.Add(__ctrl42)
            Dim __ctrl43 As ListItem = Me.__BuildControl__control74()
            __ctrl.Add(__ctrl43)
            Dim __ctrl44 As ListItem = Me.__BuildControl__control75()
            __ctrl.Add(__ctrl44)
            Dim __ctrl45 As ListItem = Me.__BuildControl__control76()
            __ctrl.Add(__ctrl45)
            Dim __ctrl46 As ListItem = Me.__BuildControl__control77()
            __ctrl.Add(__ctrl46)
            Dim __ctrl47 As ListItem = Me.__BuildControl__control78()
            __ctrl.Add(__ctrl47)
            Dim __ctrl48 As ListItem = Me.__BuildControl__control79()
            __ctrl.Add(__ctrl48)
            Dim __ctrl49 As ListItem = Me.__BuildControl__control80()
            __ctrl.Add(__ctrl49)
            Dim __ctrl50 As ListItem = Me.__BuildControl__control81()
            __ctrl.Add(__ctrl50)
            Dim __ctrl51 As ListItem = Me.__BuildControl__control82()
            __ctrl.Add(__ctrl51)
            Dim __ctrl52 As ListItem = Me.__BuildControl__control83()
            __ctrl.Add(__ctrl52)
            Dim __ctrl53 As ListItem = Me.__BuildControl__control84()
            __ctrl.Add(__ctrl53)
            Dim __ctrl54 As ListItem = Me.__BuildControl__control85()
            __ctrl.Add(__ctrl54)
            Dim __ctrl55 As ListItem = Me.__BuildControl__control86()
            __ctrl.Add(__ctrl55)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPhn_Billform() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPhn_Billform = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPhn_Billform"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 90%")
            __ctrl.AutoPostBack = True
            Me.__BuildControl__control31(__ctrl.Items)
            AddHandler __ctrl.SelectedIndexChanged, AddressOf Me.ddlPhn_Billform_SelectedIndexChanged
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Back() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Back = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPsn_Back"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 25%; text-align: right")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Forw() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Forw = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPsn_Forw"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 25%; text-align: right")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Preprint() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Preprint = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkPhc_Preprint"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltdColor1() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Me.tdColor1 = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tdColor1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                Color Print" & vbCrLf & "                                                            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Colorprint() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Colorprint = __ctrl
            __ctrl.ID = "chkPhc_Colorprint"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltdColor2() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Me.tdColor2 = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tdColor2"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            Dim __ctrl1 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Colorprint()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkInsPrint() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkInsPrint = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkInsPrint"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkQmanagtoken() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkQmanagtoken = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "chkQmanagtoken"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Totbilltocken() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Totbilltocken = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPsn_Totbilltocken"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.MaxLength = 4
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Currentblltken() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Currentblltken = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtPsn_Currentblltken"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.MaxLength = 4
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Mretmark() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Mretmark = __ctrl
            __ctrl.ID = "chkPhc_Mretmark"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Received() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Received = __ctrl
            __ctrl.ID = "chkPhc_Received"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Ret_Tobilloutletonly() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Ret_Tobilloutletonly = __ctrl
            __ctrl.ID = "chkPhc_Ret_Tobilloutletonly"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Default_Balanceprint() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Default_Balanceprint = __ctrl
            __ctrl.ID = "chkPhc_Default_Balanceprint"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Mretnlimitdays() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Mretnlimitdays = __ctrl
            __ctrl.ID = "txtPhn_Mretnlimitdays"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%; text-align: right")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Medicine Name"
            __ctrl.Value = "N"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Bill# Wise"
            __ctrl.Value = "B"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Entry Wise"
            __ctrl.Value = "E"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control87(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control88()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control89()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control90()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPhc_Mretorder() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPhc_Mretorder = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPhc_Mretorder"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 65%")
            Me.__BuildControl__control87(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Nonstockableret() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Nonstockableret = __ctrl
            __ctrl.ID = "chkPhc_Nonstockableret"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltab_2_contents() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.tab_2_contents = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tab_2_contents"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16941, 925, True))
            Dim __ctrl1 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Mretmark()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17866, 611, True))
            Dim __ctrl2 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Received()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18477, 628, True))
            Dim __ctrl3 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Ret_Tobilloutletonly()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19105, 670, True))
            Dim __ctrl4 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Default_Balanceprint()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19775, 616, True))
            Dim __ctrl5 As HtmlInputText = Me.__BuildControltxtPhn_Mretnlimitdays()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20391, 660, True))
            Dim __ctrl6 As DropDownList = Me.__BuildControlddlPhc_Mretorder()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21051, 616, True))
            Dim __ctrl7 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Nonstockableret()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21667, 362, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Catgreq_Storreq() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Catgreq_Storreq = __ctrl
            __ctrl.ID = "chkPhc_Catgreq_Storreq"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Multireq() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Multireq = __ctrl
            __ctrl.ID = "chkPhc_Multireq"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Outlet() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Outlet = __ctrl
            __ctrl.ID = "chkPhc_Outlet"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Listinindent() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Listinindent = __ctrl
            __ctrl.ID = "chkPhc_Listinindent"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtOun_Strereqdays() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtOun_Strereqdays = __ctrl
            __ctrl.ID = "txtOun_Strereqdays"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%; text-align: right")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Directdeptissuemark() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Directdeptissuemark = __ctrl
            __ctrl.ID = "chkPhc_Directdeptissuemark"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Purrate_Deptret() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Purrate_Deptret = __ctrl
            __ctrl.ID = "chkPhc_Purrate_Deptret"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPsc_Reqselection() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPsc_Reqselection = __ctrl
            __ctrl.ID = "chkPsc_Reqselection"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkAutorefresh_Penreq() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkAutorefresh_Penreq = __ctrl
            __ctrl.ID = "chkAutorefresh_Penreq"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Storereqaliasentry() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Storereqaliasentry = __ctrl
            __ctrl.ID = "chkPhc_Storereqaliasentry"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltab_3_contents() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.tab_3_contents = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tab_3_contents"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22029, 918, True))
            Dim __ctrl1 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Catgreq_Storreq()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22947, 613, True))
            Dim __ctrl2 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Multireq()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23560, 646, True))
            Dim __ctrl3 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Outlet()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24206, 609, True))
            Dim __ctrl4 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Listinindent()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24815, 606, True))
            Dim __ctrl5 As HtmlInputText = Me.__BuildControltxtOun_Strereqdays()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25421, 683, True))
            Dim __ctrl6 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Directdeptissuemark()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26104, 622, True))
            Dim __ctrl7 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Purrate_Deptret()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26726, 647, True))
            Dim __ctrl8 As HtmlInputCheckBox = Me.__BuildControlchkPsc_Reqselection()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27373, 636, True))
            Dim __ctrl9 As HtmlInputCheckBox = Me.__BuildControlchkAutorefresh_Penreq()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28009, 601, True))
            Dim __ctrl10 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Storereqaliasentry()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28610, 362, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Pharmacy Wise"
            __ctrl.Value = "P"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Counter Wise"
            __ctrl.Value = "C"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control91(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control92()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control93()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPhc_Billno() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPhc_Billno = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPhc_Billno"
            __ctrl.Width = New Unit(85.0R, UnitType.Percentage)
            Me.__BuildControl__control91(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Individual"
            __ctrl.Value = "I"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Cash & Credit"
            __ctrl.Value = "C"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "All"
            __ctrl.Value = "A"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control94(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control95()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control96()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control97()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPsc_Bltype() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPsc_Bltype = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPsc_Bltype"
            __ctrl.Width = New Unit(85.0R, UnitType.Percentage)
            Me.__BuildControl__control94(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Lcshno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Lcshno = __ctrl
            __ctrl.ID = "txtPsn_Lcshno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Mcshno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Mcshno = __ctrl
            __ctrl.ID = "txtPsn_Mcshno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Lcrdno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Lcrdno = __ctrl
            __ctrl.ID = "txtPsn_Lcrdno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Mcrdno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Mcrdno = __ctrl
            __ctrl.ID = "txtPsn_Mcrdno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Lcmpno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Lcmpno = __ctrl
            __ctrl.ID = "txtPsn_Lcmpno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Mcmpno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Mcmpno = __ctrl
            __ctrl.ID = "txtPsn_Mcmpno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Linpno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Linpno = __ctrl
            __ctrl.ID = "txtPsn_Linpno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Minpno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Minpno = __ctrl
            __ctrl.ID = "txtPsn_Minpno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Streqno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Streqno = __ctrl
            __ctrl.ID = "txtPhn_Streqno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Deptret() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Deptret = __ctrl
            __ctrl.ID = "txtPhn_Deptret"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Issno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Issno = __ctrl
            __ctrl.ID = "txtPsn_Issno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Medprod() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Medprod = __ctrl
            __ctrl.ID = "txtPhn_Medprod"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Stretno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Stretno = __ctrl
            __ctrl.ID = "txtPsn_Stretno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Coll() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Coll = __ctrl
            __ctrl.ID = "txtPhn_Coll"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Damagno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Damagno = __ctrl
            __ctrl.ID = "txtPsn_Damagno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%;" & vbCrLf & "                                                        text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Pettyno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Pettyno = __ctrl
            __ctrl.ID = "txtPsn_Pettyno"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 65%; text-align: left")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltab_4_contents() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.tab_4_contents = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tab_4_contents"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28972, 552, True))
            Dim __ctrl1 As DropDownList = Me.__BuildControlddlPhc_Billno()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29524, 335, True))
            Dim __ctrl2 As DropDownList = Me.__BuildControlddlPsc_Bltype()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29859, 1186, True))
            Dim __ctrl3 As HtmlInputText = Me.__BuildControltxtPsn_Lcshno()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31045, 272, True))
            Dim __ctrl4 As HtmlInputText = Me.__BuildControltxtPsn_Mcshno()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31317, 433, True))
            Dim __ctrl5 As HtmlInputText = Me.__BuildControltxtPsn_Lcrdno()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31750, 272, True))
            Dim __ctrl6 As HtmlInputText = Me.__BuildControltxtPsn_Mcrdno()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32022, 440, True))
            Dim __ctrl7 As HtmlInputText = Me.__BuildControltxtPsn_Lcmpno()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32462, 272, True))
            Dim __ctrl8 As HtmlInputText = Me.__BuildControltxtPsn_Mcmpno()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32734, 436, True))
            Dim __ctrl9 As HtmlInputText = Me.__BuildControltxtPsn_Linpno()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33170, 272, True))
            Dim __ctrl10 As HtmlInputText = Me.__BuildControltxtPsn_Minpno()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33442, 444, True))
            Dim __ctrl11 As HtmlInputText = Me.__BuildControltxtPhn_Streqno()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33886, 338, True))
            Dim __ctrl12 As HtmlInputText = Me.__BuildControltxtPhn_Deptret()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34224, 443, True))
            Dim __ctrl13 As HtmlInputText = Me.__BuildControltxtPsn_Issno()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34667, 345, True))
            Dim __ctrl14 As HtmlInputText = Me.__BuildControltxtPhn_Medprod()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35012, 438, True))
            Dim __ctrl15 As HtmlInputText = Me.__BuildControltxtPsn_Stretno()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35450, 348, True))
            Dim __ctrl16 As HtmlInputText = Me.__BuildControltxtPhn_Coll()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35798, 442, True))
            Dim __ctrl17 As HtmlInputText = Me.__BuildControltxtPsn_Damagno()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36240, 336, True))
            Dim __ctrl18 As HtmlInputText = Me.__BuildControltxtPsn_Pettyno()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkUsc_Rights_Phwise() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkUsc_Rights_Phwise = __ctrl
            __ctrl.ID = "chkUsc_Rights_Phwise"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Single_Storeret() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Single_Storeret = __ctrl
            __ctrl.ID = "chkPhc_Single_Storeret"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Expirylimitdays() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Expirylimitdays = __ctrl
            __ctrl.ID = "txtPhn_Expirylimitdays"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Hideexpsupp() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Hideexpsupp = __ctrl
            __ctrl.ID = "chkPhc_Hideexpsupp"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Cess() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Cess = __ctrl
            __ctrl.ID = "txtPsn_Cess"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkHoc_Webemr() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkHoc_Webemr = __ctrl
            __ctrl.ID = "chkHoc_Webemr"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkHoc_Phrateupdate_All() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkHoc_Phrateupdate_All = __ctrl
            __ctrl.ID = "chkHoc_Phrateupdate_All"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_List_Reordlvlitem() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_List_Reordlvlitem = __ctrl
            __ctrl.ID = "chkPhc_List_Reordlvlitem"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Acceptdiscountcategory() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Acceptdiscountcategory = __ctrl
            __ctrl.ID = "chkPhc_Acceptdiscountcategory"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Acceptauthority() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Acceptauthority = __ctrl
            __ctrl.ID = "chkPhc_Acceptauthority"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Crbilldefcopy() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Crbilldefcopy = __ctrl
            __ctrl.ID = "txtPhn_Crbilldefcopy"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPsc_Print() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPsc_Print = __ctrl
            __ctrl.ID = "chkPsc_Print"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPhc_Sep_Cashcollection() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPhc_Sep_Cashcollection = __ctrl
            __ctrl.ID = "chkPhc_Sep_Cashcollection"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkMhc_Stockadj_Physicalqty() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkMhc_Stockadj_Physicalqty = __ctrl
            __ctrl.ID = "chkMhc_Stockadj_Physicalqty"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkHoc_Listallphlabbills() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkHoc_Listallphlabbills = __ctrl
            __ctrl.ID = "chkHoc_Listallphlabbills"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkStickerPrint() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkStickerPrint = __ctrl
            __ctrl.ID = "chkStickerPrint"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkHoc_Printlonglogo() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkHoc_Printlonglogo = __ctrl
            __ctrl.ID = "chkHoc_Printlonglogo"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtHoc_Cinnumber() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtHoc_Cinnumber = __ctrl
            __ctrl.ID = "txtHoc_Cinnumber"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlHoc_Nonptdefault_Ptcode() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlHoc_Nonptdefault_Ptcode = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlHoc_Nonptdefault_Ptcode"
            __ctrl.Width = New Unit(89.0R, UnitType.Percentage)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtHoc_Erxurl() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtHoc_Erxurl = __ctrl
            __ctrl.ID = "txtHoc_Erxurl"
            __ctrl.MaxLength = 100
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhd_Cutoffdt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhd_Cutoffdt = __ctrl
            __ctrl.ID = "txtPhd_Cutoffdt"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 30%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Redcliff"
            __ctrl.Value = "31"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ivybridge Laser"
            __ctrl.Value = "46"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Common Half Laser"
            __ctrl.Value = "98"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Custom"
            __ctrl.Value = "100"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control98(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control99()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control100()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control101()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control102()
            __ctrl.Add(__ctrl4)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPhn_Advform() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPhn_Advform = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPhn_Advform"
            __ctrl.Width = New Unit(90.0R, UnitType.Percentage)
            Me.__BuildControl__control98(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPcc_Roundall() As HtmlInputCheckBox
            Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkPcc_Roundall = __ctrl
            __ctrl.ID = "chkPcc_Roundall"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Normal"
            __ctrl.Value = "N"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Backward"
            __ctrl.Value = "B"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Forward"
            __ctrl.Value = "F"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control103(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control104()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control105()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control106()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPhc_Rndtype() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPhc_Rndtype = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPhc_Rndtype"
            __ctrl.Width = New Unit(62.0R, UnitType.Percentage)
            Me.__BuildControl__control103(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhn_Round() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPhn_Round = __ctrl
            __ctrl.ID = "txtPhn_Round"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right; width: 20%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCrround() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtCrround = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.MaxLength = 1
            __ctrl.ID = "txtCrround"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:10%")
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "3")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPhc_Footer() As HtmlTextArea
            Dim __ctrl As HtmlTextArea = New HtmlTextArea()
            Me.txtPhc_Footer = __ctrl
            __ctrl.ID = "txtPhc_Footer"
            __ctrl.Cols = 40
            __ctrl.Rows = 7
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltab_5_contents() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.tab_5_contents = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tab_5_contents"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;" & vbCrLf & "                                    box-sizing: border-box;")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36576, 942, True))
            Dim __ctrl1 As HtmlInputCheckBox = Me.__BuildControlchkUsc_Rights_Phwise()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37518, 651, True))
            Dim __ctrl2 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Single_Storeret()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38169, 631, True))
            Dim __ctrl3 As HtmlInputText = Me.__BuildControltxtPhn_Expirylimitdays()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38800, 660, True))
            Dim __ctrl4 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Hideexpsupp()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39460, 624, True))
            Dim __ctrl5 As HtmlInputText = Me.__BuildControltxtPsn_Cess()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40084, 670, True))
            Dim __ctrl6 As HtmlInputCheckBox = Me.__BuildControlchkHoc_Webemr()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40754, 632, True))
            Dim __ctrl7 As HtmlInputCheckBox = Me.__BuildControlchkHoc_Phrateupdate_All()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41386, 625, True))
            Dim __ctrl8 As HtmlInputCheckBox = Me.__BuildControlchkPhc_List_Reordlvlitem()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42011, 601, True))
            Dim __ctrl9 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Acceptdiscountcategory()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42612, 602, True))
            Dim __ctrl10 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Acceptauthority()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43214, 622, True))
            Dim __ctrl11 As HtmlInputText = Me.__BuildControltxtPhn_Crbilldefcopy()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43836, 581, True))
            Dim __ctrl12 As HtmlInputCheckBox = Me.__BuildControlchkPsc_Print()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44417, 584, True))
            Dim __ctrl13 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Sep_Cashcollection()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45001, 606, True))
            Dim __ctrl14 As HtmlInputCheckBox = Me.__BuildControlchkMhc_Stockadj_Physicalqty()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45607, 605, True))
            Dim __ctrl15 As HtmlInputCheckBox = Me.__BuildControlchkHoc_Listallphlabbills()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46212, 603, True))
            Dim __ctrl16 As HtmlInputCheckBox = Me.__BuildControlchkStickerPrint()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46815, 604, True))
            Dim __ctrl17 As HtmlInputCheckBox = Me.__BuildControlchkHoc_Printlonglogo()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47419, 872, True))
            Dim __ctrl18 As HtmlInputText = Me.__BuildControltxtHoc_Cinnumber()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48291, 749, True))
            Dim __ctrl19 As DropDownList = Me.__BuildControlddlHoc_Nonptdefault_Ptcode()
            __parser.AddParsedSubObject(__ctrl19)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49040, 591, True))
            Dim __ctrl20 As HtmlInputText = Me.__BuildControltxtHoc_Erxurl()
            __parser.AddParsedSubObject(__ctrl20)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49631, 584, True))
            Dim __ctrl21 As HtmlInputText = Me.__BuildControltxtPhd_Cutoffdt()
            __parser.AddParsedSubObject(__ctrl21)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(50215, 1350, True))
            Dim __ctrl22 As DropDownList = Me.__BuildControlddlPhn_Advform()
            __parser.AddParsedSubObject(__ctrl22)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51565, 921, True))
            Dim __ctrl23 As HtmlInputCheckBox = Me.__BuildControlchkPcc_Roundall()
            __parser.AddParsedSubObject(__ctrl23)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52486, 601, True))
            Dim __ctrl24 As DropDownList = Me.__BuildControlddlPhc_Rndtype()
            __parser.AddParsedSubObject(__ctrl24)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53087, 606, True))
            Dim __ctrl25 As HtmlInputText = Me.__BuildControltxtPhn_Round()
            __parser.AddParsedSubObject(__ctrl25)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53693, 520, True))
            Dim __ctrl26 As HtmlInputText = Me.__BuildControltxtCrround()
            __parser.AddParsedSubObject(__ctrl26)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54213, 738, True))
            Dim __ctrl27 As HtmlTextArea = Me.__BuildControltxtPhc_Footer()
            __parser.AddParsedSubObject(__ctrl27)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54951, 416, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidDecimal() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidDecimal = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidDecimal"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHidden1() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.Hidden1 = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "Hidden1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Cash() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Cash = __ctrl
            __ctrl.ID = "txtPcn_Cash"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Cash_Mret() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Cash_Mret = __ctrl
            __ctrl.ID = "txtPcn_Cash_Mret"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Crdt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Crdt = __ctrl
            __ctrl.ID = "txtPcn_Crdt"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Crdt_Mret() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Crdt_Mret = __ctrl
            __ctrl.ID = "txtPcn_Crdt_Mret"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "advamnt")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Comp() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Comp = __ctrl
            __ctrl.ID = "txtPcn_Comp"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Comp_Mret() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Comp_Mret = __ctrl
            __ctrl.ID = "txtPcn_Comp_Mret"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Ip() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Ip = __ctrl
            __ctrl.ID = "txtPcn_Ip"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Ip_Mret() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Ip_Mret = __ctrl
            __ctrl.ID = "txtPcn_Ip_Mret"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Lopno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Lopno = __ctrl
            __ctrl.ID = "txtPsn_Lopno"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPsn_Mopno() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPsn_Mopno = __ctrl
            __ctrl.ID = "txtPsn_Mopno"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Individual"
            __ctrl.Value = "I"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Cash & Credit"
            __ctrl.Value = "C"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "All"
            __ctrl.Value = "A"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control107(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control108()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control109()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control110()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPcc_Seperate() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlPcc_Seperate = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlPcc_Seperate"
            __ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            Me.__BuildControl__control107(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Forward() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Forward = __ctrl
            __ctrl.ID = "txtPcn_Forward"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left; width: 45%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPcn_Backward() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPcn_Backward = __ctrl
            __ctrl.ID = "txtPcn_Backward"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left; width: 45%")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltab_6_contents() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.tab_6_contents = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tab_6_contents"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div class=""leftdiv "" style=""width: 100%; background-color: white;"">" & vbCrLf & "                                        "))
            Dim __ctrl1 As HtmlInputHidden = Me.__BuildControlhidDecimal()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl2 As HtmlInputHidden = Me.__BuildControlHidden1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55367, 1337, True))
            Dim __ctrl3 As HtmlInputText = Me.__BuildControltxtPcn_Cash()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
            Dim __ctrl4 As HtmlInputText = Me.__BuildControltxtPcn_Cash_Mret()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(56704, 433, True))
            Dim __ctrl5 As HtmlInputText = Me.__BuildControltxtPcn_Crdt()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
            Dim __ctrl6 As HtmlInputText = Me.__BuildControltxtPcn_Crdt_Mret()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57137, 440, True))
            Dim __ctrl7 As HtmlInputText = Me.__BuildControltxtPcn_Comp()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
            Dim __ctrl8 As HtmlInputText = Me.__BuildControltxtPcn_Comp_Mret()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57577, 436, True))
            Dim __ctrl9 As HtmlInputText = Me.__BuildControltxtPcn_Ip()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
            Dim __ctrl10 As HtmlInputText = Me.__BuildControltxtPcn_Ip_Mret()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58013, 436, True))
            Dim __ctrl11 As HtmlInputText = Me.__BuildControltxtPsn_Lopno()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
            Dim __ctrl12 As HtmlInputText = Me.__BuildControltxtPsn_Mopno()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58449, 440, True))
            Dim __ctrl13 As DropDownList = Me.__BuildControlddlPcc_Seperate()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58889, 1047, True))
            Dim __ctrl14 As HtmlInputText = Me.__BuildControltxtPcn_Forward()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59936, 334, True))
            Dim __ctrl15 As HtmlInputText = Me.__BuildControltxtPcn_Backward()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnSave() As Button
            Dim __ctrl As Button = New Button()
            Me.btnSave = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnSave"
            __ctrl.AccessKey = "S"
            __ctrl.Text = "Save [Alt+S]"
            __ctrl.CssClass = "NewButton"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 5px; height: 30px; width: 100px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60270, 3769, True))
            Dim __ctrl1 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Ptno_Req()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64039, 677, True))
            Dim __ctrl2 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Passreq()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64716, 349, True))
            Dim __ctrl3 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Cashtype()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65065, 457, True))
            Dim __ctrl4 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Samepttypebill()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65522, 351, True))
            Dim __ctrl5 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Credittype()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65873, 449, True))
            Dim __ctrl6 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Barcode()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66322, 358, True))
            Dim __ctrl7 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Complitype()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66680, 466, True))
            Dim __ctrl8 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Nameedit()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67146, 354, True))
            Dim __ctrl9 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Ippatenttype()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67500, 481, True))
            Dim __ctrl10 As HtmlInputCheckBox = Me.__BuildControlchkHoc_Genericvalidation()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67981, 354, True))
            Dim __ctrl11 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Opcredittype()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68335, 484, True))
            Dim __ctrl12 As HtmlInputCheckBox = Me.__BuildControlchkHoc_Pattype_Wise_Bill()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68819, 698, True))
            Dim __ctrl13 As HtmlInputText = Me.__BuildControltxtPhc_Creditbill_Rgcode()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Dim __ctrl14 As HtmlInputHidden = Me.__BuildControlhidRgCode()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Dim __ctrl15 As HtmlInputHidden = Me.__BuildControlhidValue1()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Dim __ctrl16 As HtmlInputHidden = Me.__BuildControlhidValue2()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Dim __ctrl17 As HtmlInputHidden = Me.__BuildControlhidValue3()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69517, 679, True))
            Dim __ctrl18 As HtmlInputText = Me.__BuildControltxtPhn_Salesexpirygraceday()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70196, 749, True))
            Dim __ctrl19 As HtmlInputCheckBox = Me.__BuildControlchkMhc_Creditbillvalidation()
            __parser.AddParsedSubObject(__ctrl19)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70945, 695, True))
            Dim __ctrl20 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Validinsurance_Check()
            __parser.AddParsedSubObject(__ctrl20)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71640, 661, True))
            Dim __ctrl21 As HtmlInputCheckBox = Me.__BuildControlchkGSTNet()
            __parser.AddParsedSubObject(__ctrl21)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72301, 456, True))
            Dim __ctrl22 As HtmlInputText = Me.__BuildControltxtTinNum()
            __parser.AddParsedSubObject(__ctrl22)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72757, 461, True))
            Dim __ctrl23 As HtmlInputCheckBox = Me.__BuildControlchkGSTIP()
            __parser.AddParsedSubObject(__ctrl23)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73218, 461, True))
            Dim __ctrl24 As DropDownList = Me.__BuildControlDdlipmrpcalcbased()
            __parser.AddParsedSubObject(__ctrl24)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73679, 456, True))
            Dim __ctrl25 As HtmlInputCheckBox = Me.__BuildControlChkAllowlmrp()
            __parser.AddParsedSubObject(__ctrl25)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74135, 478, True))
            Dim __ctrl26 As HtmlInputCheckBox = Me.__BuildControlChkBlockcrbillnonregpat()
            __parser.AddParsedSubObject(__ctrl26)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74613, 438, True))
            Dim __ctrl27 As HtmlInputText = Me.__BuildControltxtphRoom()
            __parser.AddParsedSubObject(__ctrl27)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75051, 527, True))
            Dim __ctrl28 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Phwiseadvsettlement()
            __parser.AddParsedSubObject(__ctrl28)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75578, 682, True))
            Dim __ctrl29 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Stockinbill()
            __parser.AddParsedSubObject(__ctrl29)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76260, 690, True))
            Dim __ctrl30 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Bill_Pataddress()
            __parser.AddParsedSubObject(__ctrl30)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76950, 684, True))
            Dim __ctrl31 As HtmlInputCheckBox = Me.__BuildControlchkMhc_Nonptaddreq_Bill()
            __parser.AddParsedSubObject(__ctrl31)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77634, 693, True))
            Dim __ctrl32 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Batchselect()
            __parser.AddParsedSubObject(__ctrl32)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78327, 1105, True))
            Dim __ctrl33 As HtmlInputCheckBox = Me.__BuildControlchkAuto_Prescription()
            __parser.AddParsedSubObject(__ctrl33)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79432, 400, True))
            Dim __ctrl34 As DropDownList = Me.__BuildControlddlPrescription_Port()
            __parser.AddParsedSubObject(__ctrl34)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79832, 452, True))
            Dim __ctrl35 As HtmlInputCheckBox = Me.__BuildControlchkPsc_Prescreqfrmbill()
            __parser.AddParsedSubObject(__ctrl35)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80284, 376, True))
            Dim __ctrl36 As DropDownList = Me.__BuildControlddlPsn_Prescriptionform()
            __parser.AddParsedSubObject(__ctrl36)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80660, 758, True))
            Dim __ctrl37 As HtmlInputText = Me.__BuildControltxtPrescription_Bw()
            __parser.AddParsedSubObject(__ctrl37)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81418, 443, True))
            Dim __ctrl38 As HtmlInputText = Me.__BuildControltxtPrescription_Fw()
            __parser.AddParsedSubObject(__ctrl38)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81861, 1785, True))
            Dim __ctrl39 As DropDownList = Me.__BuildControlddlPhn_Billform()
            __parser.AddParsedSubObject(__ctrl39)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td style=""width: 25%; display: none;"">" & vbCrLf & "                                                                "))
            Dim __ctrl40 As HtmlInputText = Me.__BuildControltxtPsn_Back()
            __parser.AddParsedSubObject(__ctrl40)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td style=""width: 25%; display: none;"">" & vbCrLf & "                                                                "))
            Dim __ctrl41 As HtmlInputText = Me.__BuildControltxtPsn_Forw()
            __parser.AddParsedSubObject(__ctrl41)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83646, 555, True))
            Dim __ctrl42 As HtmlInputCheckBox = Me.__BuildControlchkPhc_Preprint()
            __parser.AddParsedSubObject(__ctrl42)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            "))
            Dim __ctrl43 As HtmlTableCell = Me.__BuildControltdColor1()
            __parser.AddParsedSubObject(__ctrl43)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Dim __ctrl44 As HtmlTableCell = Me.__BuildControltdColor2()
            __parser.AddParsedSubObject(__ctrl44)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84201, 509, True))
            Dim __ctrl45 As HtmlInputCheckBox = Me.__BuildControlchkInsPrint()
            __parser.AddParsedSubObject(__ctrl45)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84710, 1277, True))
            Dim __ctrl46 As HtmlInputCheckBox = Me.__BuildControlchkQmanagtoken()
            __parser.AddParsedSubObject(__ctrl46)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(85987, 447, True))
            Dim __ctrl47 As HtmlInputText = Me.__BuildControltxtPsn_Totbilltocken()
            __parser.AddParsedSubObject(__ctrl47)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86434, 449, True))
            Dim __ctrl48 As HtmlInputText = Me.__BuildControltxtPsn_Currentblltken()
            __parser.AddParsedSubObject(__ctrl48)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86883, 331, True))
            Dim __ctrl49 As HtmlGenericControl = Me.__BuildControltab_2_contents()
            __parser.AddParsedSubObject(__ctrl49)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- Tab 3 Contents -->" & vbCrLf & "                                "))
            Dim __ctrl50 As HtmlGenericControl = Me.__BuildControltab_3_contents()
            __parser.AddParsedSubObject(__ctrl50)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- Tab 4 Contents -->" & vbCrLf & "                                "))
            Dim __ctrl51 As HtmlGenericControl = Me.__BuildControltab_4_contents()
            __parser.AddParsedSubObject(__ctrl51)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- Tab 5 Contents -->" & vbCrLf & "                                "))
            Dim __ctrl52 As HtmlGenericControl = Me.__BuildControltab_5_contents()
            __parser.AddParsedSubObject(__ctrl52)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- Tab 6 Contents -->" & vbCrLf & "                                "))
            Dim __ctrl53 As HtmlGenericControl = Me.__BuildControltab_6_contents()
            __parser.AddParsedSubObject(__ctrl53)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(87214, 364, True))
            Dim __ctrl54 As Button = Me.__BuildControlbtnSave()
            __parser.AddParsedSubObject(__ctrl54)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel1() As UpdatePanel
            Dim __ctrl As UpdatePanel = New UpdatePanel()
            Me.UpdatePanel1 = __ctrl
            __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control11))
            __ctrl.ID = "UpdatePanel1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim __ctrl1 As ScriptManager = Me.__BuildControlScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim __ctrl2 As UpdatePanel = Me.__BuildControlUpdatePanel1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As pharmacy_pharmacyparameter_aspx)
            Me.InitializeCulture()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim __ctrl1 As HtmlHead = Me.__BuildControl__control2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim __ctrl2 As HtmlGenericControl = Me.__BuildControldivPatientTitle()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(87578, 419, True))
            Dim __ctrl3 As HtmlForm = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(pharmacy_pharmacyparameter_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(pharmacy_pharmacyparameter_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1467458846
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
