' Loads and saves the pharmacy configuration for the hospital, outlet and counter whose codes are
' held in session. On the first request, Page_Load checks the session, stores the decimal
' precision in a hidden field, binds the patient-type drop-down and then fills every control from
' one parameter row and one counter row. Saving works the other way. Each control is read back:
' checkboxes become Y/N flags (one uses S), and numeric boxes go through Val. The values are
' spread across six DTOs, which are handed together to SavePharmacyParameter. The _dtItems field
' is shared between binding and loading, so binding has to run first. VisibilityColorPrint shows
' or hides the colour-print cells based on the bill form and recolours the credit-bill box from
' three hidden RGB values.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core
Imports System.Web.UI.HtmlControls
Imports Cylaza.Mediware.CAS.SqlDataLayer

''' <summary>
''' ASP.NET creates a new instance of the page for every request. The private fields below therefore
''' start fresh each time, and only control state carried in the posted form and view state lasts
''' from the initial load to the later save postback.
''' </summary>
Public Class Pharmacy_PharmacyParameter
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each field name must match the ID of a runat=server control in the page markup so ASP.NET
    ''' can bind it. Checkboxes are read and written through Checked, and text and hidden inputs
    ''' through Value.
    ''' </summary>
    Protected WithEvents divPatientTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager
    Protected WithEvents chkPhc_Ptno_Req As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Passreq As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Cashtype As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Samepttypebill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Credittype As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Barcode As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Complitype As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Nameedit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Ippatenttype As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkHoc_Genericvalidation As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Opcredittype As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkHoc_Pattype_Wise_Bill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    ''' <summary>
    ''' This box shows the descriptive value of the credit-bill code (column Rgc_Value). The code
    ''' that is actually saved is kept separately in hidRgCode, so editing the text alone does not
    ''' change what btnSave_Click stores.
    ''' </summary>
    Protected WithEvents txtPhc_Creditbill_Rgcode As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hidRgCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' These three hidden fields hold the red, green and blue parts from Rgn_Value1 to Rgn_Value3.
    ''' The recolour script joins them into an rgb(r,g,b) background for txtPhc_Creditbill_Rgcode.
    ''' </summary>
    Protected WithEvents hidValue1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hidValue2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hidValue3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtPhn_Salesexpirygraceday As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkMhc_Creditbillvalidation As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Validinsurance_Check As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkGSTNet As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtTinNum As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkGSTIP As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents Ddlipmrpcalcbased As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents ChkAllowlmrp As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents ChkBlockcrbillnonregpat As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtphRoom As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkPhc_Phwiseadvsettlement As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Stockinbill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Bill_Pataddress As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkMhc_Nonptaddreq_Bill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Batchselect As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkAuto_Prescription As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents ddlPrescription_Port As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents chkPsc_Prescreqfrmbill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents ddlPsn_Prescriptionform As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtPrescription_Bw As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPrescription_Fw As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlPhn_Billform As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtPsn_Back As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Forw As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkPhc_Preprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    ''' <summary>
    ''' tdColor1 and tdColor2 are the table cells around the colour-print option.
    ''' VisibilityColorPrint shows them only for one bill form value, and their Visible state is
    ''' carried across postbacks in view state.
    ''' </summary>
    Protected WithEvents tdColor1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents chkPhc_Colorprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents tdColor2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents chkInsPrint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkQmanagtoken As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtPsn_Totbilltocken As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Currentblltken As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkPhc_Mretmark As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Received As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Ret_Tobilloutletonly As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Default_Balanceprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtPhn_Mretnlimitdays As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlPhc_Mretorder As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents chkPhc_Nonstockableret As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents tab_2_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents chkPhc_Catgreq_Storreq As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Multireq As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Outlet As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Listinindent As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtOun_Strereqdays As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkPhc_Directdeptissuemark As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Purrate_Deptret As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPsc_Reqselection As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkAutorefresh_Penreq As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Storereqaliasentry As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents tab_3_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ddlPhc_Billno As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents ddlPsc_Bltype As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtPsn_Lcshno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Mcshno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Lcrdno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Mcrdno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Lcmpno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Mcmpno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Linpno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Minpno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPhn_Streqno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPhn_Deptret As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Issno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPhn_Medprod As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Stretno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPhn_Coll As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Damagno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Pettyno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents tab_4_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents chkUsc_Rights_Phwise As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Single_Storeret As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtPhn_Expirylimitdays As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkPhc_Hideexpsupp As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtPsn_Cess As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkHoc_Webemr As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkHoc_Phrateupdate_All As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_List_Reordlvlitem As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Acceptdiscountcategory As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Acceptauthority As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtPhn_Crbilldefcopy As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents chkPsc_Print As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPhc_Sep_Cashcollection As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkMhc_Stockadj_Physicalqty As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkHoc_Listallphlabbills As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkStickerPrint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkHoc_Printlonglogo As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtHoc_Cinnumber As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlHoc_Nonptdefault_Ptcode As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtHoc_Erxurl As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPhd_Cutoffdt As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlPhn_Advform As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents chkPcc_Roundall As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents ddlPhc_Rndtype As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtPhn_Round As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtCrround As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPhc_Footer As Global.System.Web.UI.HtmlControls.HtmlTextArea
    Protected WithEvents tab_5_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Holds the hospital decimal count for client script. Page_Load sets it once, on the first
    ''' request, with 2 as the fallback when the hospital value is zero.
    ''' </summary>
    Protected WithEvents hidDecimal As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents Hidden1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtPcn_Cash As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Cash_Mret As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Crdt As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Crdt_Mret As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Comp As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Comp_Mret As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Ip As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Ip_Mret As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Lopno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPsn_Mopno As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlPcc_Seperate As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtPcn_Forward As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPcn_Backward As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents tab_6_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents btnSave As Global.System.Web.UI.WebControls.Button
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' This helper provides the session check, the exception log, the date conversions and every
    ''' client script call on this page.
    ''' </summary>
    Dim _genfun As New GenFunction
    Dim _pharmacyBll As New PharmacyBLL
    ''' <summary>
    ''' Shared between BindAllDropDowns and LoadParameterDetails. It first holds the patient-type
    ''' list and is then replaced by the parameter row, so the two methods must run in that order
    ''' within the same request.
    ''' </summary>
    Dim _dtItems As DataTable
    Dim _appSetting As New AppSettings
    ''' <summary>
    ''' Only Page_Load uses this value. Because the page instance is rebuilt on each request, the
    ''' value is not available during the save postback. The hidDecimal field carries it instead.
    ''' </summary>
    Dim decimalCount As Integer
    ''' <summary>
    ''' Page_Load runs before any click handler on a postback, so any control it sets would
    ''' overwrite the user's input before btnSave_Click reads it.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The session is checked first because every load and save below keys its data on
            ' Session("HoCode"), Session("PHCode") and Session("PHCounter").
            _genfun.CheckSession()
            ' Loading happens only on the first GET. On a postback, the controls keep the values
            ' the user posted, and btnSave_Click reads those values directly.
            If IsPostBack = False Then
                Dim dtoItem As HospitalDto
                Dim bllItem As New HospitalBLL
                Dim cri As New Criteria
                ' ElementAtOrDefault returns Nothing when Retrieve yields no hospital. In that
                ' case, reading HospitalDecimal on the next line throws, the catch only logs it,
                ' and the drop-down binding, parameter loading and DisableControl script are all
                ' skipped for that request.
                dtoItem = bllItem.Retrieve(cri).ElementAtOrDefault(0)
                decimalCount = Convert.ToInt32(dtoItem.HospitalDecimal)
                ' Example: a HospitalDecimal of 0 stores 2, and a value of 3 stores 3. IIf returns
                ' an Object, which is converted to a string for the hidden field.
                hidDecimal.Value = IIf(decimalCount = 0, 2, decimalCount)
                ' Binding must come before loading. The load sets
                ' ddlHoc_Nonptdefault_Ptcode.SelectedValue, which needs the list items to exist,
                ' and it also calls Clear on the _dtItems table that binding creates.
                BindAllDropDowns()
                LoadParameterDetails()
                ' The DisableControl client function is called only after the controls have been
                ' filled, so it acts on the loaded values. Later postbacks do not call it again.
                _genfun.RunScript(Me, "DisableControl();", True)
            End If

        Catch ex As Exception
            ' Failures are only logged here. The page still renders, showing whatever values the
            ' markup and any completed steps left in the controls.
            _genfun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    ''' <summary>
    ''' After a partial postback from the bill form list, Page_Load skips loading. This handler is
    ''' therefore what updates the colour-print cells and recolours the credit-bill box for the new
    ''' selection.
    ''' </summary>
    Protected Sub ddlPhn_Billform_SelectedIndexChanged(sender As Object, e As EventArgs)
        VisibilityColorPrint()
    End Sub
    ''' <summary>
    ''' Collects the posted value of every control into DTOs and saves them in a single
    ''' SavePharmacyParameter call. The result is reported through the ShowError client function,
    ''' with either an Info or an Error title.
    ''' </summary>
    Protected Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim editParamDto As New PharmacyParamDto
            Dim multiHospdto As New MultiHospitalDto
            Dim hosDto As New HospitalDto
            Dim phDto As New PharmDto
            Dim ouDto As New OutletDto
            Dim phCounterDto As New PhCounterDto

            ' The hospital and outlet codes key the parameter DTO, the multi-hospital DTO (see
            ' MH_Code below) and the counter DTO. They are the same session keys that
            ' LoadParameterDetails reads.
            editParamDto.Mh_Code = Session("HoCode")
            editParamDto.Ou_Code = Session("PHCode")
            phCounterDto.Pc_Cntrcode = Session("PHCounter")

            ' Each checkbox follows the same rule: checked stores "Y" and unchecked stores "N".
            ' LoadParameterDetails reverses this by checking only when the stored value is exactly
            ' "Y".
            editParamDto.Phc_Ptno_Req = IIf(chkPhc_Ptno_Req.Checked = True, "Y", "N")
            editParamDto.Phc_Passreq = IIf(chkPhc_Passreq.Checked = True, "Y", "N")
            editParamDto.Phc_Cashtype = IIf(chkPhc_Cashtype.Checked = True, "Y", "N")
            editParamDto.Phc_Phwiseadvsettlement = IIf(chkPhc_Phwiseadvsettlement.Checked = True, "Y", "N")
            editParamDto.Phc_Credittype = IIf(chkPhc_Credittype.Checked = True, "Y", "N")
            editParamDto.Phc_Barcode = IIf(chkPhc_Barcode.Checked = True, "Y", "N")
            editParamDto.Phc_Complitype = IIf(chkPhc_Complitype.Checked = True, "Y", "N")
            editParamDto.Phc_Stockinbill = IIf(chkPhc_Stockinbill.Checked = True, "Y", "N")
            editParamDto.Phc_Ippatenttype = IIf(chkPhc_Ippatenttype.Checked = True, "Y", "N")
            editParamDto.Phc_Bill_Pataddress = IIf(chkPhc_Bill_Pataddress.Checked = True, "Y", "N")
            editParamDto.Phc_Opcredittype = IIf(chkPhc_Opcredittype.Checked = True, "Y", "N")
            editParamDto.Phc_Nameedit = IIf(chkPhc_Nameedit.Checked = True, "Y", "N")
            ' The saved credit-bill code comes from the hidden field, not from the visible text
            ' box, which only shows the code's value.
            editParamDto.Phc_Creditbill_Rgcode = hidRgCode.Value
            ' Apostrophes are removed before Val parses the text. Val reads only a leading number
            ' and returns 0 otherwise. Examples: "1'5" becomes "15" and gives 15, "7 days" gives
            ' 7, and "" gives 0.
            editParamDto.Phn_Salesexpirygraceday = Val(txtPhn_Salesexpirygraceday.Value.Replace("'", ""))
            editParamDto.Phc_Validinsurance_Check = IIf(chkPhc_Validinsurance_Check.Checked = True, "Y", "N")
            editParamDto.Auto_Prescription = IIf(chkAuto_Prescription.Checked = True, "Y", "N")
            editParamDto.Prescription_Port = ddlPrescription_Port.SelectedValue
            editParamDto.Psc_Prescreqfrmbill = IIf(chkPsc_Prescreqfrmbill.Checked = True, "Y", "N")
            ' Numeric drop-down values go through Val, so a non-numeric item value would be stored
            ' as 0.
            editParamDto.Psn_Prescriptionform = Val(ddlPsn_Prescriptionform.SelectedValue.Replace("'", ""))
            editParamDto.Prescription_Bw = Val(txtPrescription_Bw.Value.Replace("'", ""))
            editParamDto.Prescription_Fw = Val(txtPrescription_Fw.Value.Replace("'", ""))
            ' A blank box saves 0 here, and LoadParameterDetails shows a stored 0 as blank. A
            ' blank field therefore stays blank after a save and reload.
            editParamDto.Phn_Billform = Val(ddlPhn_Billform.SelectedValue)
            editParamDto.Psn_Back = Val(txtPsn_Back.Value.Replace("'", ""))
            editParamDto.Psn_Forw = Val(txtPsn_Forw.Value.Replace("'", ""))
            editParamDto.Phc_Colorprint = IIf(chkPhc_Colorprint.Checked = True, "Y", "N")
            editParamDto.Psn_Totbilltocken = Val(txtPsn_Totbilltocken.Value.Replace("'", ""))
            editParamDto.Psn_Currentblltken = Val(txtPsn_Currentblltken.Value.Replace("'", ""))
            editParamDto.Phc_Mretmark = IIf(chkPhc_Mretmark.Checked = True, "Y", "N")
            editParamDto.Phc_Received = IIf(chkPhc_Received.Checked = True, "Y", "N")
            editParamDto.Phc_Ret_Tobilloutletonly = IIf(chkPhc_Ret_Tobilloutletonly.Checked = True, "Y", "N")
            editParamDto.Phc_Default_Balanceprint = IIf(chkPhc_Default_Balanceprint.Checked = True, "Y", "N")
            ' Drop-down text codes are stored exactly as selected. On reload, LoadParameterDetails
            ' needs the stored value to match a list item.
            editParamDto.Phc_Mretorder = ddlPhc_Mretorder.SelectedValue
            editParamDto.Phc_Nonstockableret = IIf(chkPhc_Nonstockableret.Checked = True, "Y", "N")
            editParamDto.Phc_Catgreq_Storreq = IIf(chkPhc_Catgreq_Storreq.Checked = True, "Y", "N")
            editParamDto.Phc_Multireq = IIf(chkPhc_Multireq.Checked = True, "Y", "N")
            editParamDto.Phc_Outlet = IIf(chkPhc_Outlet.Checked = True, "Y", "N")

            editParamDto.Phc_Directdeptissuemark = IIf(chkPhc_Directdeptissuemark.Checked = True, "Y", "N")
            editParamDto.Phc_Purrate_Deptret = IIf(chkPhc_Purrate_Deptret.Checked = True, "Y", "N")
            editParamDto.Psc_Reqselection = IIf(chkPsc_Reqselection.Checked = True, "Y", "N")
            editParamDto.Autorefresh_Penreq = IIf(chkAutorefresh_Penreq.Checked = True, "Y", "N")
            editParamDto.Phc_Storereqaliasentry = IIf(chkPhc_Storereqaliasentry.Checked = True, "Y", "N")
            editParamDto.Phc_Billno = ddlPhc_Billno.SelectedValue
            editParamDto.Psc_Bltype = ddlPsc_Bltype.SelectedValue
            editParamDto.Psn_Lcshno = Val(txtPsn_Lcshno.Value.Replace("'", ""))
            editParamDto.Psn_Mcshno = Val(txtPsn_Mcshno.Value.Replace("'", ""))
            editParamDto.Psn_Lcrdno = Val(txtPsn_Lcrdno.Value.Replace("'", ""))
            editParamDto.Psn_Mcrdno = Val(txtPsn_Mcrdno.Value.Replace("'", ""))
            editParamDto.Psn_Lcmpno = Val(txtPsn_Lcmpno.Value.Replace("'", ""))
            editParamDto.Psn_Mcmpno = Val(txtPsn_Mcmpno.Value.Replace("'", ""))
            editParamDto.Psn_Linpno = Val(txtPsn_Linpno.Value.Replace("'", ""))
            editParamDto.Psn_Minpno = Val(txtPsn_Minpno.Value.Replace("'", ""))
            editParamDto.Phn_Streqno = Val(txtPhn_Streqno.Value.Replace("'", ""))
            editParamDto.Phn_Deptret = Val(txtPhn_Deptret.Value.Replace("'", ""))
            editParamDto.Psn_Issno = Val(txtPsn_Issno.Value.Replace("'", ""))
            editParamDto.Phn_Medprod = Val(txtPhn_Medprod.Value.Replace("'", ""))
            editParamDto.Psn_Stretno = Val(txtPsn_Stretno.Value.Replace("'", ""))
            editParamDto.Phn_Coll = Val(txtPhn_Coll.Value.Replace("'", ""))
            editParamDto.Psn_Damagno = Val(txtPsn_Damagno.Value.Replace("'", ""))
            editParamDto.Psn_Pettyno = Val(txtPsn_Pettyno.Value.Replace("'", ""))

            editParamDto.Phn_Expirylimitdays = Val(txtPhn_Expirylimitdays.Value.Replace("'", ""))
            editParamDto.Psn_Cess = Val(txtPsn_Cess.Value.Replace("'", ""))

            ' Unlike the neighbouring fields, apostrophes are not stripped here. Val stops at the
            ' first character it cannot read, so "1'5" gives 1.
            editParamDto.Phn_Crbilldefcopy = Val(txtPhn_Crbilldefcopy.Value)
            editParamDto.Phn_Advform = Val(ddlPhn_Advform.SelectedValue)
            ' The footer keeps its text and line breaks, with only apostrophes removed.
            editParamDto.Phc_Footer = txtPhc_Footer.Value.Replace("'", "")

            editParamDto.Usc_Rights_Phwise = IIf(chkUsc_Rights_Phwise.Checked = True, "Y", "N")
            editParamDto.Phc_Single_Storeret = IIf(chkPhc_Single_Storeret.Checked = True, "Y", "N")
            editParamDto.Phc_Hideexpsupp = IIf(chkPhc_Hideexpsupp.Checked = True, "Y", "N")
            editParamDto.Phc_List_Reordlvlitem = IIf(chkPhc_List_Reordlvlitem.Checked = True, "Y", "N")
            editParamDto.Psc_Print = IIf(chkPsc_Print.Checked = True, "Y", "N")
            editParamDto.Phc_Sep_Cashcollection = IIf(chkPhc_Sep_Cashcollection.Checked = True, "Y", "N")
            ' This is loaded from phc_insseparatebillprint.
            editParamDto.InsPrintneeded = IIf(chkInsPrint.Checked = True, "Y", "N")
            editParamDto.CreditBillForRegPat = IIf(ChkBlockcrbillnonregpat.Checked = True, "Y", "N")
            editParamDto.StickerPrint = IIf(chkStickerPrint.Checked = True, "Y", "N")
            ' This stays at its default when the box is empty, because the Else branch below
            ' assigns Nothing directly instead.
            Dim dtCutoffdate As DateTime

            ' The cut-off date is parsed with the dd/MM/yyyy pattern, the same pattern
            ' LoadParameterDetails uses to display it. This lets an unchanged value round-trip.
            If txtPhd_Cutoffdt.Value <> "" Then
                _genfun.ConvertToDate(txtPhd_Cutoffdt.Value, dtCutoffdate, "dd/MM/yyyy")
                editParamDto.Phd_Cutoffdt = dtCutoffdate
            Else
                editParamDto.Phd_Cutoffdt = Nothing
            End If

            editParamDto.Phc_Qmanagtoken = IIf(chkQmanagtoken.Checked = True, "Y", "N")
            ' Values are routed by their target DTO, not by their column prefix. These Mhc_ flags,
            ' the GST flags and the MRP options go to multiHospdto, the Hoc_ values go to hosDto,
            ' and the round and several Phc_ options go to phDto. A new setting must be added to
            ' whichever DTO SavePharmacyParameter writes its column from.
            multiHospdto.Mhc_Nonptaddreq_Bill = IIf(chkMhc_Nonptaddreq_Bill.Checked = True, "Y", "N")
            multiHospdto.Mhc_Creditbillvalidation = IIf(chkMhc_Creditbillvalidation.Checked = True, "Y", "N")
            multiHospdto.Mhc_Stockadj_Physicalqty = IIf(chkMhc_Stockadj_Physicalqty.Checked = True, "Y", "N")
            multiHospdto.MH_Code = Session("HoCode")
            multiHospdto.MHC_IPMRPCALCBASEDON = Ddlipmrpcalcbased.SelectedValue
            ' The store request day count is the only value sent in the outlet DTO.
            ouDto.Oun_Strereqdays = Val(txtOun_Strereqdays.Value)

            ' Hospital-level flags, the CIN number, the default patient type for non-patients and
            ' the e-prescription URL go to hosDto. The URL is stored without apostrophe stripping.
            hosDto.Hoc_Genericvalidation = IIf(chkHoc_Genericvalidation.Checked = True, "Y", "N")
            hosDto.Hoc_Pattype_Wise_Bill = IIf(chkHoc_Pattype_Wise_Bill.Checked = True, "Y", "N")
            hosDto.Hoc_Webemr = IIf(chkHoc_Webemr.Checked = True, "Y", "N")
            hosDto.Hoc_Phrateupdate_All = IIf(chkHoc_Phrateupdate_All.Checked = True, "Y", "N")
            hosDto.Hoc_Cinnumber = txtHoc_Cinnumber.Value.Replace("'", "")
            hosDto.Hoc_Nonptdefault_Ptcode = ddlHoc_Nonptdefault_Ptcode.SelectedValue
            hosDto.Hoc_Erxurl = txtHoc_Erxurl.Value
            hosDto.Hoc_Listallphlabbills = IIf(chkHoc_Listallphlabbills.Checked = True, "Y", "N")
            hosDto.Hoc_Printlonglogo = IIf(chkHoc_Printlonglogo.Checked = True, "Y", "N")

            ' The rounding type and value go to phDto. txtPhn_Round is shown blank when it is 0,
            ' and a blank box is saved back as 0.
            phDto.Phc_Rndtype = ddlPhc_Rndtype.SelectedValue
            phDto.Phn_Round = Val(txtPhn_Round.Value)
            phDto.Phc_Acceptdiscountcategory = IIf(chkPhc_Acceptdiscountcategory.Checked = True, "Y", "N")
            phDto.Phc_Acceptauthority = IIf(chkPhc_Acceptauthority.Checked = True, "Y", "N")
            phDto.Phc_Batchselect = IIf(chkPhc_Batchselect.Checked = True, "Y", "N")
            phDto.Phc_Samepttypebill = IIf(chkPhc_Samepttypebill.Checked = True, "Y", "N")
            phDto.Phc_Preprint = IIf(chkPhc_Preprint.Checked = True, "Y", "N")
            phDto.Phn_Mretnlimitdays = Val(txtPhn_Mretnlimitdays.Value)
            ' This flag uses "S" instead of "Y" when checked, matching the "S" test in
            ' LoadParameterDetails. Both sides must change together.
            phDto.Phc_Listinindent = IIf(chkPhc_Listinindent.Checked = True, "S", "N")
            ' The room text is trimmed and has apostrophes removed. It is stored in phc_add4 and
            ' loaded back from that same column.
            phDto.phc_add4 = txtphRoom.Value.Trim.Replace("'", "")
            ' Counter values go to phCounterDto, which is keyed by Session("PHCounter").
            ' LoadParameterDetails reads the same values from GetPhCounterDetails.
            phCounterDto.Psn_Lopno = Val(txtPsn_Lopno.Value.Replace("'", ""))
            phCounterDto.Psn_Mopno = Val(txtPsn_Mopno.Value.Replace("'", ""))
            phCounterDto.Pcn_Cash = Val(txtPcn_Cash.Value.Replace("'", ""))
            phCounterDto.Pcn_Cash_Mret = Val(txtPcn_Cash_Mret.Value.Replace("'", ""))
            phCounterDto.Pcn_Crdt = Val(txtPcn_Crdt.Value.Replace("'", ""))
            phCounterDto.Pcn_Crdt_Mret = Val(txtPcn_Crdt_Mret.Value.Replace("'", ""))
            phCounterDto.Pcn_Comp = Val(txtPcn_Comp.Value.Replace("'", ""))
            phCounterDto.Pcn_Comp_Mret = Val(txtPcn_Comp_Mret.Value.Replace("'", ""))
            phCounterDto.Pcn_Ip = Val(txtPcn_Ip.Value.Replace("'", ""))
            phCounterDto.Pcn_Ip_Mret = Val(txtPcn_Ip_Mret.Value.Replace("'", ""))
            phCounterDto.Pcc_Seperate = ddlPcc_Seperate.SelectedValue
            phCounterDto.Pcn_Forward = Val(txtPcn_Forward.Value.Replace("'", ""))
            phCounterDto.Pcn_Backward = Val(txtPcn_Backward.Value.Replace("'", ""))
            ' The round-all flag belongs to the counter. It is loaded from the counter row only
            ' when that row exists.
            phCounterDto.Pcc_Roundall = IIf(chkPcc_Roundall.Checked = True, "Y", "N")
            ' The GST options are stored on the multi-hospital DTO. They are loaded from
            ' MHC_TAXONNET, MHC_PHTAXCALCINPATIENTMODE and MHC_GSTIN.
            multiHospdto.gstBasedOn = IIf(chkGSTNet.Checked = True, "Y", "N")
            multiHospdto.gstforIp = IIf(chkGSTIP.Checked = True, "Y", "N")
            multiHospdto.tinNumber = txtTinNum.Value.Trim.Replace("'", "")
            multiHospdto.MHC_ALLOWPROFITRLESSPRATE = IIf(ChkAllowlmrp.Checked = True, "Y", "N")
            ' The credit decimal rounding goes in the parameter DTO, not the counter DTO. It is
            ' also read from the parameter row in LoadParameterDetails.
            editParamDto.Pcn_Creditdecround = Val(txtCrround.Value)
            ' The credit-bill box background is reapplied on every save, using the posted hidden
            ' RGB parts. JavaScriptStringEncode escapes quote characters so each part stays inside
            ' the single-quoted CSS value. Example: 255, 0 and 0 produce rgb(255,0,0).
            _genfun.RunScript(Me, "$('#txtPhc_Creditbill_Rgcode').css({ 'background': 'rgb(" & HttpUtility.JavaScriptStringEncode(hidValue1.Value) & "," & HttpUtility.JavaScriptStringEncode(hidValue2.Value) & "," & HttpUtility.JavaScriptStringEncode(hidValue3.Value) & ")' });", True)
            ' A True result shows the Info message. A False result and an exception (below) both
            ' show the same Error message.
            If _pharmacyBll.SavePharmacyParameter(editParamDto, multiHospdto, hosDto, phDto, ouDto, phCounterDto) Then
                _genfun.RunScript(Me, "ShowError('Info','Parameter saved successfully');", False)
            Else
                _genfun.RunScript(Me, "ShowError('Error','Parameter cannot be saved');", False)
            End If
        Catch ex As Exception
            _genfun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genfun.RunScript(Me, "ShowError('Error','Parameter cannot be saved');", False)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the default patient-type drop-down, showing Ptc_Desc and storing Pt_Code, from
    ''' GetPattypeNameAndCode.
    ''' </summary>
    Private Sub BindAllDropDowns()
        Try
            ' The table is kept in the shared field. LoadParameterDetails then calls Clear on it
            ' before reusing the field for the parameter row.
            _dtItems = _pharmacyBll.GetPattypeNameAndCode()
            ddlHoc_Nonptdefault_Ptcode.DataSource = _dtItems
            ddlHoc_Nonptdefault_Ptcode.DataTextField = "Ptc_Desc"
            ddlHoc_Nonptdefault_Ptcode.DataValueField = "Pt_Code"
            ' DataBind creates the list items. The table can be cleared afterwards without
            ' emptying the drop-down, and SelectedValue can then be set during the load.
            ddlHoc_Nonptdefault_Ptcode.DataBind()


        Catch ex As Exception
            ' If this fails, _dtItems can remain Nothing. The Clear call in LoadParameterDetails
            ' then throws, and that method's catch disables saving.
            _genfun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub
    ''' <summary>
    ''' Copies one parameter row and one optional counter row into the controls. It converts "Y" to
    ''' checked, shows numeric zeros as blanks in several boxes and sets drop-down selections. It
    ''' then reapplies the colour script and colour-print visibility.
    ''' </summary>
    Private Sub LoadParameterDetails()
        Try
            Dim hocode As String = Session("HoCode")
            Dim ouCode As String = Session("PHCode")
            Dim phCntr As String = Session("PHCounter")
            ' This clears the patient-type table left by BindAllDropDowns. The drop-down already
            ' owns its items, so clearing the table does not affect them.
            _dtItems.Clear()
            ' The parameter row is keyed by hospital and outlet codes. The counter details are
            ' fetched separately by counter code, and they are used only if a parameter row
            ' exists.
            _dtItems = _pharmacyBll.GetParamDetails(hocode, ouCode)
            Dim dtPhoCntr As DataTable = _pharmacyBll.GetPhCounterDetails(phCntr)
            ' Only the first row is read. When no parameter row exists, the warning is shown and
            ' all controls, including the counter fields, keep their markup defaults.
            If _dtItems.Rows.Count > 0 Then


                ' A DBNull column gives "" through ToString. Only an exact, case-sensitive "Y"
                ' checks the box, so "y", "N", "" and DBNull all leave it unchecked.
                chkPhc_Ptno_Req.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Ptno_Req").ToString()), "", _dtItems.Rows(0).Item("Phc_Ptno_Req").ToString()) = "Y", True, False)
                chkPhc_Passreq.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Passreq").ToString()), "", _dtItems.Rows(0).Item("Phc_Passreq").ToString()) = "Y", True, False)
                chkPhc_Cashtype.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Cashtype").ToString()), "", _dtItems.Rows(0).Item("Phc_Cashtype").ToString()) = "Y", True, False)
                chkPhc_Phwiseadvsettlement.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Phwiseadvsettlement").ToString()), "", _dtItems.Rows(0).Item("Phc_Phwiseadvsettlement").ToString()) = "Y", True, False)
                chkPhc_Credittype.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Credittype").ToString()), "", _dtItems.Rows(0).Item("Phc_Credittype").ToString()) = "Y", True, False)
                chkPhc_Barcode.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Barcode").ToString()), "", _dtItems.Rows(0).Item("Phc_Barcode").ToString()) = "Y", True, False)
                chkPhc_Complitype.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Complitype").ToString()), "", _dtItems.Rows(0).Item("Phc_Complitype").ToString()) = "Y", True, False)
                chkPhc_Stockinbill.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Stockinbill").ToString()), "", _dtItems.Rows(0).Item("Phc_Stockinbill").ToString()) = "Y", True, False)
                chkPhc_Ippatenttype.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Ippatenttype").ToString()), "", _dtItems.Rows(0).Item("Phc_Ippatenttype").ToString()) = "Y", True, False)
                chkPhc_Bill_Pataddress.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Bill_Pataddress").ToString()), "", _dtItems.Rows(0).Item("Phc_Bill_Pataddress").ToString()) = "Y", True, False)
                chkPhc_Opcredittype.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Opcredittype").ToString()), "", _dtItems.Rows(0).Item("Phc_Opcredittype").ToString()) = "Y", True, False)
                chkMhc_Nonptaddreq_Bill.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Mhc_Nonptaddreq_Bill").ToString()), "", _dtItems.Rows(0).Item("Mhc_Nonptaddreq_Bill").ToString()) = "Y", True, False)
                chkPhc_Batchselect.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Batchselect").ToString()), "", _dtItems.Rows(0).Item("Phc_Batchselect").ToString()) = "Y", True, False)
                chkPhc_Samepttypebill.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Samepttypebill").ToString()), "", _dtItems.Rows(0).Item("Phc_Samepttypebill").ToString()) = "Y", True, False)
                chkPhc_Nameedit.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Nameedit").ToString()), "", _dtItems.Rows(0).Item("Phc_Nameedit").ToString()) = "Y", True, False)
                chkHoc_Genericvalidation.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Genericvalidation").ToString()), "", _dtItems.Rows(0).Item("Hoc_Genericvalidation").ToString()) = "Y", True, False)
                chkHoc_Pattype_Wise_Bill.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Pattype_Wise_Bill").ToString()), "", _dtItems.Rows(0).Item("Hoc_Pattype_Wise_Bill").ToString()) = "Y", True, False)
                ' The visible box gets the code's value (Rgc_Value), while hidRgCode gets the code
                ' itself. Saving writes only the hidden code.
                txtPhc_Creditbill_Rgcode.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Rgc_Value").ToString()), "", _dtItems.Rows(0).Item("Rgc_Value").ToString())
                hidRgCode.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Creditbill_Rgcode").ToString()), "", _dtItems.Rows(0).Item("Phc_Creditbill_Rgcode").ToString())
                ' These parts feed the background script at the end of this method and in
                ' VisibilityColorPrint. An empty part produces an incomplete rgb() string.
                hidValue1.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Rgn_Value1").ToString()), "", _dtItems.Rows(0).Item("Rgn_Value1").ToString())
                hidValue2.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Rgn_Value2").ToString()), "", _dtItems.Rows(0).Item("Rgn_Value2").ToString())
                hidValue3.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Rgn_Value3").ToString()), "", _dtItems.Rows(0).Item("Rgn_Value3").ToString())
                txtPhn_Salesexpirygraceday.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Salesexpirygraceday").ToString()), "", _dtItems.Rows(0).Item("Phn_Salesexpirygraceday").ToString())
                chkMhc_Creditbillvalidation.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Mhc_Creditbillvalidation").ToString()), "", _dtItems.Rows(0).Item("Mhc_Creditbillvalidation").ToString()) = "Y", True, False)
                chkPhc_Validinsurance_Check.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Validinsurance_Check").ToString()), "", _dtItems.Rows(0).Item("Phc_Validinsurance_Check").ToString()) = "Y", True, False)
                chkAuto_Prescription.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Auto_Prescription").ToString()), "", _dtItems.Rows(0).Item("Auto_Prescription").ToString()) = "Y", True, False)
                ' Setting SelectedValue to a value that is not in the list throws
                ' ArgumentOutOfRangeException. This jumps to the catch below, so the remaining
                ' controls are not set.
                ddlPrescription_Port.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Prescription_Port").ToString()), "", _dtItems.Rows(0).Item("Prescription_Port").ToString())
                chkPsc_Prescreqfrmbill.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Psc_Prescreqfrmbill").ToString()), "", _dtItems.Rows(0).Item("Psc_Prescreqfrmbill").ToString()) = "Y", True, False)
                ddlPsn_Prescriptionform.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Prescriptionform").ToString()), "", _dtItems.Rows(0).Item("Psn_Prescriptionform").ToString())
                txtPrescription_Bw.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Prescription_Bw").ToString()), "", _dtItems.Rows(0).Item("Prescription_Bw").ToString())
                ' A stored zero is shown as a blank box. Example: "0" and "0.00" both give Val 0
                ' and display blank, while "5" stays "5". A blank saves back as 0.
                txtPrescription_Bw.Value = IIf(Val(txtPrescription_Bw.Value) = 0, "", txtPrescription_Bw.Value)
                txtPrescription_Fw.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Prescription_Fw").ToString()), "", _dtItems.Rows(0).Item("Prescription_Fw").ToString())
                txtPrescription_Fw.Value = IIf(Val(txtPrescription_Fw.Value) = 0, "", txtPrescription_Fw.Value)
                ' The bill form selection must be set before VisibilityColorPrint runs at the end
                ' of this method, because that method reads it.
                ddlPhn_Billform.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Billform").ToString()), "", _dtItems.Rows(0).Item("Phn_Billform").ToString())
                txtPsn_Back.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Back").ToString()), "", _dtItems.Rows(0).Item("Psn_Back").ToString())
                txtPsn_Back.Value = IIf(Val(txtPsn_Back.Value) = 0, "", txtPsn_Back.Value)
                txtPsn_Forw.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Forw").ToString()), "", _dtItems.Rows(0).Item("Psn_Forw").ToString())
                txtPsn_Forw.Value = IIf(Val(txtPsn_Forw.Value) = 0, "", txtPsn_Forw.Value)
                chkPhc_Preprint.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Preprint").ToString()), "", _dtItems.Rows(0).Item("Phc_Preprint").ToString()) = "Y", True, False)
                chkPhc_Colorprint.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Colorprint").ToString()), "", _dtItems.Rows(0).Item("Phc_Colorprint").ToString()) = "Y", True, False)
                txtPsn_Totbilltocken.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Totbilltocken").ToString()), "", _dtItems.Rows(0).Item("Psn_Totbilltocken").ToString())
                txtPsn_Totbilltocken.Value = IIf(Val(txtPsn_Totbilltocken.Value) = 0, "", txtPsn_Totbilltocken.Value)
                txtPsn_Currentblltken.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Currentblltken").ToString()), "", _dtItems.Rows(0).Item("Psn_Currentblltken").ToString())
                txtPsn_Currentblltken.Value = IIf(Val(txtPsn_Currentblltken.Value) = 0, "", txtPsn_Currentblltken.Value)
                chkPhc_Mretmark.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Mretmark").ToString()), "", _dtItems.Rows(0).Item("Phc_Mretmark").ToString()) = "Y", True, False)
                chkPhc_Received.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Received").ToString()), "", _dtItems.Rows(0).Item("Phc_Received").ToString()) = "Y", True, False)
                chkPhc_Ret_Tobilloutletonly.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Ret_Tobilloutletonly").ToString()), "", _dtItems.Rows(0).Item("Phc_Ret_Tobilloutletonly").ToString()) = "Y", True, False)
                chkPhc_Default_Balanceprint.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Default_Balanceprint").ToString()), "", _dtItems.Rows(0).Item("Phc_Default_Balanceprint").ToString()) = "Y", True, False)
                txtPhn_Mretnlimitdays.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Mretnlimitdays").ToString()), "", _dtItems.Rows(0).Item("Phn_Mretnlimitdays").ToString())
                ddlPhc_Mretorder.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Mretorder").ToString()), "", _dtItems.Rows(0).Item("Phc_Mretorder").ToString())
                chkPhc_Nonstockableret.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Nonstockableret").ToString()), "", _dtItems.Rows(0).Item("Phc_Nonstockableret").ToString()) = "Y", True, False)
                chkPhc_Catgreq_Storreq.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Catgreq_Storreq").ToString()), "", _dtItems.Rows(0).Item("Phc_Catgreq_Storreq").ToString()) = "Y", True, False)
                chkPhc_Multireq.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Multireq").ToString()), "", _dtItems.Rows(0).Item("Phc_Multireq").ToString()) = "Y", True, False)
                chkPhc_Outlet.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Outlet").ToString()), "", _dtItems.Rows(0).Item("Phc_Outlet").ToString()) = "Y", True, False)
                ' Checked only for "S", matching the value btnSave_Click writes for this flag.
                chkPhc_Listinindent.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Listinindent").ToString()), "", _dtItems.Rows(0).Item("Phc_Listinindent").ToString()) = "S", True, False)
                txtOun_Strereqdays.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Oun_Strereqdays").ToString()), "", _dtItems.Rows(0).Item("Oun_Strereqdays").ToString())
                chkPhc_Directdeptissuemark.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Directdeptissuemark").ToString()), "", _dtItems.Rows(0).Item("Phc_Directdeptissuemark").ToString()) = "Y", True, False)
                chkPhc_Purrate_Deptret.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Purrate_Deptret").ToString()), "", _dtItems.Rows(0).Item("Phc_Purrate_Deptret").ToString()) = "Y", True, False)
                chkPsc_Reqselection.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Psc_Reqselection").ToString()), "", _dtItems.Rows(0).Item("Psc_Reqselection").ToString()) = "Y", True, False)
                chkAutorefresh_Penreq.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Autorefresh_Penreq").ToString()), "", _dtItems.Rows(0).Item("Autorefresh_Penreq").ToString()) = "Y", True, False)
                chkPhc_Storereqaliasentry.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Storereqaliasentry").ToString()), "", _dtItems.Rows(0).Item("Phc_Storereqaliasentry").ToString()) = "Y", True, False)
                ddlPhc_Billno.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Billno").ToString()), "", _dtItems.Rows(0).Item("Phc_Billno").ToString())
                ddlPsc_Bltype.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Psc_Bltype").ToString()), "", _dtItems.Rows(0).Item("Psc_Bltype").ToString())
                txtPsn_Lcshno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Lcshno").ToString()), "", _dtItems.Rows(0).Item("Psn_Lcshno").ToString())
                txtPsn_Mcshno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Mcshno").ToString()), "", _dtItems.Rows(0).Item("Psn_Mcshno").ToString())
                txtPsn_Lcrdno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Lcrdno").ToString()), "", _dtItems.Rows(0).Item("Psn_Lcrdno").ToString())
                txtPsn_Mcrdno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Mcrdno").ToString()), "", _dtItems.Rows(0).Item("Psn_Mcrdno").ToString())
                txtPsn_Lcmpno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Lcmpno").ToString()), "", _dtItems.Rows(0).Item("Psn_Lcmpno").ToString())
                txtPsn_Mcmpno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Mcmpno").ToString()), "", _dtItems.Rows(0).Item("Psn_Mcmpno").ToString())
                txtPsn_Linpno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Linpno").ToString()), "", _dtItems.Rows(0).Item("Psn_Linpno").ToString())
                txtPsn_Minpno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Minpno").ToString()), "", _dtItems.Rows(0).Item("Psn_Minpno").ToString())
                txtPhn_Streqno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Streqno").ToString()), "", _dtItems.Rows(0).Item("Phn_Streqno").ToString())
                txtPhn_Deptret.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Deptret").ToString()), "", _dtItems.Rows(0).Item("Phn_Deptret").ToString())
                txtPsn_Issno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Issno").ToString()), "", _dtItems.Rows(0).Item("Psn_Issno").ToString())
                txtPhn_Medprod.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Medprod").ToString()), "", _dtItems.Rows(0).Item("Phn_Medprod").ToString())
                txtPsn_Stretno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Stretno").ToString()), "", _dtItems.Rows(0).Item("Psn_Stretno").ToString())
                txtPhn_Coll.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Coll").ToString()), "", _dtItems.Rows(0).Item("Phn_Coll").ToString())
                txtPsn_Damagno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Damagno").ToString()), "", _dtItems.Rows(0).Item("Psn_Damagno").ToString())
                txtPsn_Pettyno.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Pettyno").ToString()), "", _dtItems.Rows(0).Item("Psn_Pettyno").ToString())
                chkUsc_Rights_Phwise.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Usc_Rights_Phwise").ToString()), "", _dtItems.Rows(0).Item("Usc_Rights_Phwise").ToString()) = "Y", True, False)
                chkPhc_Single_Storeret.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Single_Storeret").ToString()), "", _dtItems.Rows(0).Item("Phc_Single_Storeret").ToString()) = "Y", True, False)
                txtPhn_Expirylimitdays.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Expirylimitdays").ToString()), "", _dtItems.Rows(0).Item("Phn_Expirylimitdays").ToString())
                chkPhc_Hideexpsupp.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Hideexpsupp").ToString()), "", _dtItems.Rows(0).Item("Phc_Hideexpsupp").ToString()) = "Y", True, False)
                txtPsn_Cess.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Psn_Cess").ToString()), "", _dtItems.Rows(0).Item("Psn_Cess").ToString())
                chkHoc_Webemr.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Webemr").ToString()), "", _dtItems.Rows(0).Item("Hoc_Webemr").ToString()) = "Y", True, False)
                chkHoc_Phrateupdate_All.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Phrateupdate_All").ToString()), "", _dtItems.Rows(0).Item("Hoc_Phrateupdate_All").ToString()) = "Y", True, False)
                chkPhc_List_Reordlvlitem.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_List_Reordlvlitem").ToString()), "", _dtItems.Rows(0).Item("Phc_List_Reordlvlitem").ToString()) = "Y", True, False)
                chkPhc_Acceptdiscountcategory.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Acceptdiscountcategory").ToString()), "", _dtItems.Rows(0).Item("Phc_Acceptdiscountcategory").ToString()) = "Y", True, False)
                chkPhc_Acceptauthority.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Acceptauthority").ToString()), "", _dtItems.Rows(0).Item("Phc_Acceptauthority").ToString()) = "Y", True, False)
                txtPhn_Crbilldefcopy.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Crbilldefcopy").ToString()), "", _dtItems.Rows(0).Item("Phn_Crbilldefcopy").ToString())
                chkPsc_Print.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Psc_Print").ToString()), "", _dtItems.Rows(0).Item("Psc_Print").ToString()) = "Y", True, False)
                chkPhc_Sep_Cashcollection.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Sep_Cashcollection").ToString()), "", _dtItems.Rows(0).Item("Phc_Sep_Cashcollection").ToString()) = "Y", True, False)
                chkMhc_Stockadj_Physicalqty.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Mhc_Stockadj_Physicalqty").ToString()), "", _dtItems.Rows(0).Item("Mhc_Stockadj_Physicalqty").ToString()) = "Y", True, False)
                chkHoc_Listallphlabbills.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Listallphlabbills").ToString()), "", _dtItems.Rows(0).Item("Hoc_Listallphlabbills").ToString()) = "Y", True, False)
                chkHoc_Printlonglogo.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Printlonglogo").ToString()), "", _dtItems.Rows(0).Item("Hoc_Printlonglogo").ToString()) = "Y", True, False)
                txtHoc_Cinnumber.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Cinnumber").ToString()), "", _dtItems.Rows(0).Item("Hoc_Cinnumber").ToString())
                ddlHoc_Nonptdefault_Ptcode.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Nonptdefault_Ptcode").ToString()), "", _dtItems.Rows(0).Item("Hoc_Nonptdefault_Ptcode").ToString())
                txtHoc_Erxurl.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Hoc_Erxurl").ToString()), "", _dtItems.Rows(0).Item("Hoc_Erxurl").ToString())
                ' A DBNull value gives "" here and leaves the sticker option unchecked.
                If _dtItems.Rows(0).Item("PHC_STICKERPRINT").ToString() = "Y" Then
                    chkStickerPrint.Checked = True
                Else
                    chkStickerPrint.Checked = False
                End If
                ' Unlike the checks above, this tests the raw column value, so a null date shows
                ' as a blank box instead of being formatted.
                If IsDBNull(_dtItems.Rows(0).Item("Phd_Cutoffdt")) Then
                    txtPhd_Cutoffdt.Value = ""
                Else
                    ' The date is formatted as dd/MM/yyyy, the same pattern btnSave_Click uses to
                    ' parse it back.
                    txtPhd_Cutoffdt.Value = _genfun.GetDateString(_dtItems.Rows(0).Item("Phd_Cutoffdt"), "dd/MM/yyyy")
                End If
                ddlPhn_Advform.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Advform").ToString()), "", _dtItems.Rows(0).Item("Phn_Advform").ToString())
                ddlPhc_Rndtype.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Rndtype").ToString()), "", _dtItems.Rows(0).Item("Phc_Rndtype").ToString())
                txtPhn_Round.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phn_Round").ToString()), "", _dtItems.Rows(0).Item("Phn_Round").ToString())
                ' A zero rounding value is shown blank, in the same way as the prescription and
                ' bill number boxes.
                txtPhn_Round.Value = IIf(Val(txtPhn_Round.Value) = 0, "", txtPhn_Round.Value)
                txtPhc_Footer.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Footer").ToString()), "", _dtItems.Rows(0).Item("Phc_Footer").ToString())

                ' The GST and MRP options are read from MHC_ columns in the same parameter row and
                ' are saved through multiHospdto.
                chkGSTNet.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("MHC_TAXONNET").ToString()), "", _dtItems.Rows(0).Item("MHC_TAXONNET").ToString()) = "Y", True, False)
                chkGSTIP.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("MHC_PHTAXCALCINPATIENTMODE").ToString()), "", _dtItems.Rows(0).Item("MHC_PHTAXCALCINPATIENTMODE").ToString()) = "Y", True, False)
                Ddlipmrpcalcbased.SelectedValue = IIf(IsDBNull(_dtItems.Rows(0).Item("MHC_IPMRPCALCBASEDON").ToString()), "", _dtItems.Rows(0).Item("MHC_IPMRPCALCBASEDON").ToString())
                ChkAllowlmrp.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("MHC_ALLOWPROFITRLESSPRATE").ToString()), "", _dtItems.Rows(0).Item("MHC_ALLOWPROFITRLESSPRATE").ToString()) = "Y", True, False)
                txtTinNum.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("MHC_GSTIN").ToString()), "", _dtItems.Rows(0).Item("MHC_GSTIN").ToString())
                ChkBlockcrbillnonregpat.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("PHC_BLOCKCREDITNONREGPAT").ToString()), "", _dtItems.Rows(0).Item("PHC_BLOCKCREDITNONREGPAT").ToString()) = "Y", True, False)
                ' The room text is taken as-is. A DBNull value becomes "".
                txtphRoom.Value = _dtItems.Rows(0).Item("phc_add4").ToString()
                ' The counter row is optional. Without it, the counter boxes, the round-all flag
                ' and the separate-numbering choice keep their markup defaults.
                If dtPhoCntr.Rows.Count > 0 Then
                    txtPsn_Lopno.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Psn_Lopno").ToString()), "", dtPhoCntr.Rows(0).Item("Psn_Lopno").ToString())
                    txtPsn_Lopno.Value = IIf(Val(txtPsn_Lopno.Value) = 0, "", txtPsn_Lopno.Value)
                    txtPsn_Mopno.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Psn_Mopno").ToString()), "", dtPhoCntr.Rows(0).Item("Psn_Mopno").ToString())
                    txtPsn_Mopno.Value = IIf(Val(txtPsn_Mopno.Value) = 0, "", txtPsn_Mopno.Value)
                    chkPcc_Roundall.Checked = IIf(IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcc_Roundall").ToString()), "", dtPhoCntr.Rows(0).Item("Pcc_Roundall").ToString()) = "Y", True, False)
                    txtPcn_Cash.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Cash").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Cash").ToString())
                    txtPcn_Cash.Value = IIf(Val(txtPcn_Cash.Value) = 0, "", txtPcn_Cash.Value)
                    txtPcn_Cash_Mret.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Cash_Mret").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Cash_Mret").ToString())
                    txtPcn_Cash_Mret.Value = IIf(Val(txtPcn_Cash_Mret.Value) = 0, "", txtPcn_Cash_Mret.Value)
                    txtPcn_Crdt.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Crdt").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Crdt").ToString())
                    txtPcn_Crdt.Value = IIf(Val(txtPcn_Crdt.Value) = 0, "", txtPcn_Crdt.Value)
                    txtPcn_Crdt_Mret.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Crdt_Mret").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Crdt_Mret").ToString())
                    txtPcn_Crdt_Mret.Value = IIf(Val(txtPcn_Crdt_Mret.Value) = 0, "", txtPcn_Crdt_Mret.Value)
                    txtPcn_Comp.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Comp").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Comp").ToString())
                    txtPcn_Comp.Value = IIf(Val(txtPcn_Comp.Value) = 0, "", txtPcn_Comp.Value)
                    txtPcn_Comp_Mret.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Comp_Mret").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Comp_Mret").ToString())
                    txtPcn_Comp_Mret.Value = IIf(Val(txtPcn_Comp_Mret.Value) = 0, "", txtPcn_Comp_Mret.Value)
                    txtPcn_Ip.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Ip").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Ip").ToString())
                    txtPcn_Ip.Value = IIf(Val(txtPcn_Ip.Value) = 0, "", txtPcn_Ip.Value)
                    txtPcn_Ip_Mret.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Ip_Mret").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Ip_Mret").ToString())
                    txtPcn_Ip_Mret.Value = IIf(Val(txtPcn_Ip_Mret.Value) = 0, "", txtPcn_Ip_Mret.Value)
                    ' The separate-numbering choice must match a list item, or the same
                    ' ArgumentOutOfRangeException path applies.
                    ddlPcc_Seperate.SelectedValue = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcc_Seperate").ToString()), "", dtPhoCntr.Rows(0).Item("Pcc_Seperate").ToString())
                    txtPcn_Forward.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Forward").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Forward").ToString())
                    txtPcn_Forward.Value = IIf(Val(txtPcn_Forward.Value) = 0, "", txtPcn_Forward.Value)
                    txtPcn_Backward.Value = IIf(IsDBNull(dtPhoCntr.Rows(0).Item("Pcn_Backward").ToString()), "", dtPhoCntr.Rows(0).Item("Pcn_Backward").ToString())
                    txtPcn_Backward.Value = IIf(Val(txtPcn_Backward.Value) = 0, "", txtPcn_Backward.Value)
                End If
                ' This is read from the parameter row, so it is set whether or not the counter
                ' row exists.
                chkInsPrint.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("phc_insseparatebillprint").ToString()), "", _dtItems.Rows(0).Item("phc_insseparatebillprint").ToString()) = "Y", True, False)
                chkQmanagtoken.Checked = IIf(IIf(IsDBNull(_dtItems.Rows(0).Item("Phc_Qmanagtoken").ToString()), "", _dtItems.Rows(0).Item("Phc_Qmanagtoken").ToString()) = "Y", True, False)

                ' Unlike the counter boxes, this value is not blanked when it is zero, so a stored
                ' 0 displays as "0".
                txtCrround.Value = IIf(IsDBNull(_dtItems.Rows(0).Item("Pcn_Creditdecround").ToString()), "", _dtItems.Rows(0).Item("Pcn_Creditdecround").ToString())
                ' Recolours the credit-bill box from the hidden RGB parts that were just loaded.
                _genfun.RunScript(Me, "$('#txtPhc_Creditbill_Rgcode').css({ 'background': 'rgb(" & HttpUtility.JavaScriptStringEncode(hidValue1.Value) & "," & HttpUtility.JavaScriptStringEncode(hidValue2.Value) & "," & HttpUtility.JavaScriptStringEncode(hidValue3.Value) & ")' });", True)
                ' Called last so it sees the loaded bill form selection.
                VisibilityColorPrint()
            Else
                ' Return leaves before the colour script and visibility update, so the colour
                ' cells keep their markup state.
                _genfun.RunScript(Me, "ShowError('Warning','No Data Found');", False)
                Return
            End If

        Catch ex As Exception
            _genfun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' The controls after the one that failed keep their markup values, so the user is
            ' told, and the save is blocked so that those values are not written over the stored
            ' settings.
            btnSave.Enabled = False
            _genfun.RunScript(Me, "ShowError('Error','Parameter cannot be loaded');", False)
        End Try
    End Sub
    ''' <summary>
    ''' Shows both colour-print cells only when the bill form value is "97" and hides them
    ''' otherwise. It then reissues the background script so the credit-bill box is recoloured for
    ''' this response.
    ''' </summary>
    Private Sub VisibilityColorPrint()
        ' This is a string comparison against the selected item's value. Other values, including
        ' an empty selection, hide the cells.
        If ddlPhn_Billform.SelectedValue = "97" Then
            tdColor1.Visible = True
            tdColor2.Visible = True
        Else
            tdColor1.Visible = False
            tdColor2.Visible = False
        End If
        ' This uses the current hidden RGB values. On a postback these are the posted values, so
        ' no database read is needed to recolour the box.
        _genfun.RunScript(Me, "$('#txtPhc_Creditbill_Rgcode').css({ 'background': 'rgb(" & HttpUtility.JavaScriptStringEncode(hidValue1.Value) & "," & HttpUtility.JavaScriptStringEncode(hidValue2.Value) & "," & HttpUtility.JavaScriptStringEncode(hidValue3.Value) & ")' });", True)
    End Sub
End Class
