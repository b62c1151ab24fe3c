Imports System.Web.Services
Imports System.Web.Script.Services
Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core
Imports System.Web.Configuration
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Imaging

Partial Class NS_ICUChart
    Inherits System.Web.UI.Page

#Region "SoftDiet and any newIssue Fields"
    ''' <summary>
    ''' Builds one soft-diet record from paramData and the signed-in user and returns the BLL's
    ''' Boolean. A missing key or any exception from parsing or the BLL is logged and ends as False.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUSoftDiet(paramData As Dictionary(Of String, String)) As Boolean
        Dim oSoftDiet As New ICUSoftDietdto
        Dim oFunctions As New GenFunction
        Dim oIcudomain As New ICUVitalSignsBLL
        Dim _ICDDate As Date
        Try
            oFunctions.ConvertToDate(paramData("IcdDate"), _ICDDate, "dd/MM/yyyy")
            oSoftDiet.IP_NO = paramData("IpNo")
            oSoftDiet.PT_NO = paramData("PTNo")
            oSoftDiet.DO_CODE = paramData("DoCode")
            ' The user code comes from SignedInUserCode, not from anything the client sends.
            oSoftDiet.US_CODE = oFunctions.SignedInUserCode()
            oSoftDiet.SpProcedure = paramData("SpProcedure")
            ' The client must send the stat-order text under SatOrder, while GetICUChecklist
            ' returns the same field as StatOrder.
            oSoftDiet.StatOrders = paramData("SatOrder")
            oSoftDiet.SoftDiet = paramData("SoftDiet")
            oSoftDiet.ICD_DATE = _ICDDate
            ' The chart serial number ties this save to an existing chart entry sent by the
            ' client. It is copied from ChartSlno without any check here.
            oSoftDiet.ChartSLNO = paramData("ChartSlno")

            Return oIcudomain.SaveICUSoftDiet(oSoftDiet)

        Catch ex As Exception
            oFunctions.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
#End Region

#Region "For SaveICUETT"
    ''' <summary>
    ''' Same pattern as SaveICUSoftDiet for device and line records. All fifteen keys read below
    ''' must be present, or the call logs and returns False.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUETT(paramData As Dictionary(Of String, String)) As Boolean
        Dim oETT As New ICUETTdto
        Dim oFunctions As New GenFunction
        Dim oICUvitalDomain As New ICUVitalSignsBLL
        Dim _ICDDate As Date
        Try
            oFunctions.ConvertToDate(paramData("IcdDate"), _ICDDate, "dd/MM/yyyy")
            oETT.IP_NO = paramData("IpNo")
            oETT.PT_NO = paramData("PTNo")
            oETT.DO_CODE = paramData("DoCode")
            oETT.US_CODE = oFunctions.SignedInUserCode()
            oETT.EttSize = paramData("EttSize")
            oETT.CVPLineSite = paramData("CVPLineSite")
            oETT.FoleysCath = paramData("FoleysCath")
            ' The day values saved here come back from GetICUChecklist as ETTDAY, CVPLINEDAY,
            ' FOLEYSDAY, PACINGCATHDAY and ARTLINEDAY.
            oETT.ETTDay = paramData("ETTDay")
            oETT.CVPLineDay = paramData("CVPLineDay")
            oETT.FoleysCathDay = paramData("FoleysCathDay")
            oETT.PacingCath = paramData("PacingCath")
            oETT.ArtLineSite = paramData("ArtLineSite")
            oETT.PacingCathDay = paramData("PacingCathDay")
            oETT.ArtLineDay = paramData("ArtLineDay")
            oETT.ICD_DATE = _ICDDate
            oETT.ChartSLNO = paramData("ChartSlno")

            Return oICUvitalDomain.SaveICUETT(oETT)

        Catch ex As Exception
            oFunctions.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
#End Region

#Region "Pain Assessment"

    ''' <summary>
    ''' Returns one dictionary per pain-assessment row in the window. The list is empty when no rows
    ''' match, and Nothing on any exception.
    ''' </summary>
    <WebMethod()> _
    Public Shared Function GetPainAssessment(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim aFucntion As New GenFunction
        Dim idcdata As New ICUVitalSignsBLL
        Dim icudto As New ICUVitalSignsDto
        Dim _dtPainData As New List(Of ICUVitalSignsDto)
        Dim _dtPainAssessmentData As New DataTable
        Dim _tempPainData As New List(Of Dictionary(Of String, String))

        Dim _fromdate As Date
        Dim _todate As Date
        Dim _InterventionTime As Date
        Dim _ScoreTime As Date
        Try

            ' The window runs from 06:00:00 on FromDate to 05:59:00 on ToDate. So FromDate d with
            ' ToDate d+1 covers one charting day, from six in the morning to just before six the
            ' next morning.
            aFucntion.ConvertToDate(paramData("FromDate") + " 06:00:00", _fromdate, "dd/MM/yyyy HH:mm:ss")
            aFucntion.ConvertToDate(paramData("ToDate") + " 05:59:00", _todate, "dd/MM/yyyy HH:mm:ss")
            ' This method reads the key PTNO, not PTNo as the other methods do, and passes the
            ' patient number before the IP number.
            _dtPainAssessmentData = idcdata.GetPainAssessment(paramData("PTNO"), paramData("IPNo"), _fromdate, _todate)

            If _dtPainAssessmentData.Rows.Count > 0 Then
                For Each dr As DataRow In _dtPainAssessmentData.Rows
                    Dim _paininfo As New Dictionary(Of String, String)

                    _paininfo.Add("PROCNAME", IIf(IsDBNull(dr("PAD_PROCNAME")) = False, dr("PAD_PROCNAME").ToString(), ""))
                    _paininfo.Add("PainScore", IIf(IsDBNull(dr("pan_PainScore")) = False, dr("pan_PainScore").ToString(), ""))
                    _paininfo.Add("Intervention", IIf(IsDBNull(dr("pan_PainScoreIntervention")) = False, dr("pan_PainScoreIntervention").ToString(), ""))
                    _paininfo.Add("Medicine", IIf(IsDBNull(dr("ITC_DESC")) = False, dr("ITC_DESC").ToString(), ""))
                    ' ScoreTime and InterventionTime are added only when their columns hold a
                    ' value, so client code must allow those keys to be absent. Times use a
                    ' 12-hour clock: 14:05 becomes "02:05 PM" under a culture whose designators
                    ' are AM and PM.
                    If IsDBNull(dr("pad_takendate")) = False Then
                        ' The Object column value is assigned straight to a Date through a
                        ' late-bound conversion.
                        _ScoreTime = dr("pad_takendate")
                        _paininfo.Add("ScoreTime", _ScoreTime.ToString("hh:mm tt"))
                    End If
                    If IsDBNull(dr("pad_takentimeIntervention")) = False Then
                        _InterventionTime = dr("pad_takentimeIntervention")
                        _paininfo.Add("InterventionTime", _InterventionTime.ToString("hh:mm tt"))
                    End If
                    _tempPainData.Add(_paininfo)
                Next
            End If
            Return _tempPainData
        Catch ex As Exception
            aFucntion.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function

#End Region

#Region "SaveSignificant condtio for each shift"
    ''' <summary>
    ''' Saves the clinical condition and the morning, afternoon and night notes for one chart date.
    ''' Errors are handled as in the other savers: logged, then False.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUSignificant(paramData As Dictionary(Of String, String)) As Boolean
        Dim objClinicCondition As New ICUClinicalConditiondto
        Dim oFunctions As New GenFunction
        Dim oIcudomain As New ICUVitalSignsBLL
        Dim _ICDDate As Date
        Try
            oFunctions.ConvertToDate(paramData("IcdDate"), _ICDDate, "dd/MM/yyyy")
            objClinicCondition.IP_NO = paramData("IpNo")
            objClinicCondition.PT_NO = paramData("PTNo")
            objClinicCondition.DO_CODE = paramData("DoCode")
            objClinicCondition.US_CODE = oFunctions.SignedInUserCode()
            objClinicCondition.Condition = paramData("Condition")
            objClinicCondition.Morning = paramData("Morning")
            objClinicCondition.Afternoon = paramData("Afternoon")
            objClinicCondition.Night = paramData("Night")
            objClinicCondition.ICD_DATE = _ICDDate
            objClinicCondition.ChartSLNO = paramData("ChartSlno")

            ' The BLL method here is SaveICUConditionSave; its Boolean is returned unchanged.
            Return oIcudomain.SaveICUConditionSave(objClinicCondition)

        Catch ex As Exception
            oFunctions.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
#End Region


End Class
