Partial Public Class NS_ICUChart
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''hidSbp_Min control.
    '''</summary>
    Protected WithEvents hidSbp_Min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidSbp_Max control.
    '''</summary>
    Protected WithEvents hidSbp_Max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidDbp_Min control.
    '''</summary>
    Protected WithEvents hidDbp_Min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidDbp_Max control.
    '''</summary>
    Protected WithEvents hidDbp_Max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidBpunit control.
    '''</summary>
    Protected WithEvents hidBpunit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidHrate_Min control.
    '''</summary>
    Protected WithEvents hidHrate_Min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidHrate_Max control.
    '''</summary>
    Protected WithEvents hidHrate_Max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidHrateunit control.
    '''</summary>
    Protected WithEvents hidHrateunit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidResp_Min control.
    '''</summary>
    Protected WithEvents hidResp_Min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidResp_Max control.
    '''</summary>
    Protected WithEvents hidResp_Max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidRespunit control.
    '''</summary>
    Protected WithEvents hidRespunit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidTemper_Min control.
    '''</summary>
    Protected WithEvents hidTemper_Min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidTemper_Max control.
    '''</summary>
    Protected WithEvents hidTemper_Max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidTemperunit control.
    '''</summary>
    Protected WithEvents hidTemperunit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidSPO_min control.
    '''</summary>
    Protected WithEvents hidSPO_min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidSPO_max control.
    '''</summary>
    Protected WithEvents hidSPO_max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidSPO_unit control.
    '''</summary>
    Protected WithEvents hidSPO_unit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidcvp_min control.
    '''</summary>
    Protected WithEvents hidcvp_min As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidcvp_max control.
    '''</summary>
    Protected WithEvents hidcvp_max As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidcvp_unit control.
    '''</summary>
    Protected WithEvents hidcvp_unit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnDescId control.
    '''</summary>
    Protected WithEvents hdnDescId As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''divHospitalname control.
    '''</summary>
    Protected WithEvents divHospitalname As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divPatientDetails control.
    '''</summary>
    Protected WithEvents divPatientDetails As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''textDate control.
    '''</summary>
    Protected WithEvents textDate As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tblVitals control.
    '''</summary>
    Protected WithEvents tblVitals As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtItemDesc_1 control.
    '''</summary>
    Protected WithEvents txtItemDesc_1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnItemCode_1 control.
    '''</summary>
    Protected WithEvents hdnItemCode_1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnItemDesc_1 control.
    '''</summary>
    Protected WithEvents hdnItemDesc_1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents txtItemSlno_1_06AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_07AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_08AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_09AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_10AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_11AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_12PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_13PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_14PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_15PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_16PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_17PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_18PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_19PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_20PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_21PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_22PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_23PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_00AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_01AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_02AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_03AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_04AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_1_05AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtItemDesc_2 control.
    '''</summary>
    Protected WithEvents txtItemDesc_2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnItemCode_2 control.
    '''</summary>
    Protected WithEvents hdnItemCode_2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnItemDesc_2 control.
    '''</summary>
    Protected WithEvents hdnItemDesc_2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents txtItemSlno_2_06AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_07AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_08AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_09AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_10AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_11AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_12PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_13PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_14PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_15PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_16PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_17PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_18PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_19PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_20PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_21PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_22PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_23PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_00AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_01AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_02AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_03AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_04AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_2_05AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtItemDesc_3 control.
    '''</summary>
    Protected WithEvents txtItemDesc_3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnItemCode_3 control.
    '''</summary>
    Protected WithEvents hdnItemCode_3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnItemDesc_3 control.
    '''</summary>
    Protected WithEvents hdnItemDesc_3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents txtItemSlno_3_06AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_07AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_08AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_09AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_10AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_11AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_12PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_13PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_14PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_15PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_16PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_17PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_18PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_19PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_20PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_21PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_22PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_23PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_00AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_01AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_02AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_03AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_04AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_3_05AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtItemDesc_4 control.
    '''</summary>
    Protected WithEvents txtItemDesc_4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnItemCode_4 control.
    '''</summary>
    Protected WithEvents hdnItemCode_4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnItemDesc_4 control.
    '''</summary>
    Protected WithEvents hdnItemDesc_4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents txtItemSlno_4_06AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_07AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_08AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_09AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_10AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_11AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_12PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_13PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_14PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_15PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_16PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_17PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_18PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_19PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_20PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_21PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_22PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_23PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_00AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_01AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_02AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_03AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_04AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_4_05AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtItemDesc_5 control.
    '''</summary>
    Protected WithEvents txtItemDesc_5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnItemCode_5 control.
    '''</summary>
    Protected WithEvents hdnItemCode_5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnItemDesc_5 control.
    '''</summary>
    Protected WithEvents hdnItemDesc_5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents txtItemSlno_5_06AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_07AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_08AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_09AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_10AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_11AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_12PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_13PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_14PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_15PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_16PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_17PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_18PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_19PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_20PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_21PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_22PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_23PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_00AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_01AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_02AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_03AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_04AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_5_05AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtItemDesc_6 control.
    '''</summary>
    Protected WithEvents txtItemDesc_6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnItemCode_6 control.
    '''</summary>
    Protected WithEvents hdnItemCode_6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnItemDesc_6 control.
    '''</summary>
    Protected WithEvents hdnItemDesc_6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents txtItemSlno_6_06AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_07AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_08AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_09AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_10AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_11AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_12PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_13PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_14PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_15PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_16PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_17PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_18PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_19PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_20PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_21PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_22PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_23PM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_00AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_01AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_02AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_03AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_04AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtItemSlno_6_05AM As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''Form1 control.
    '''</summary>
    Protected WithEvents Form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
