Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.UI
Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core

Partial Class NS_ICUChart
    Inherits System.Web.UI.Page

#Region " Web Form Designer Generated Code "

#End Region

    ''' <summary>
    ''' Shows an ICU vital-signs chart and saves one hour of readings from it. On the first request
    ''' the page checks the session, reads the normal vital ranges for the admission named by the
    ''' IpNo query value into hidden fields, and queues a client call to AddVitalsRange for when the
    ''' document is ready. It then calls LoadHospitalData and GenarateIpPatientInfo. Page script
    ''' later calls the shared SaveVitalsigns web method with a string dictionary. That method turns
    ''' the dictionary into four records, at minutes 15, 30 and 45 and on the hour, and saves them
    ''' in one call.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Put user code to initialize the page here
        Dim strFunc As New GenFunction : strFunc.CheckSession()
        ' The setup runs only on the first request. Hidden fields post their values back, so
        ' postbacks keep the ranges without another lookup.
        If Not IsPostBack Then
            'Page Initialization Should Come here
            Call FillVitals()
            Call LoadHospitalData()
            Call GenarateIpPatientInfo()

        End If
    End Sub

    Private Sub FillVitals()
        Dim dtVital As New DataTable
        Dim objVitalsBLL As New VitalsBLL
        Try
            ' Only the first row is read. An empty table makes Rows(0) throw, and the catch then
            ' logs the error, so no later field is set and AddVitalsRange is never registered.
            dtVital = objVitalsBLL.GetVitalsRange(Request("IpNo"), "", "", "", "IP")
            ' Val keeps only the leading numeric part of the value, so text such as "120" gives
            ' 120.
            hidSbp_Min.Value = Val(dtVital.Rows(0)("SBP_NORM_MIN"))
            hidSbp_Max.Value = Val(dtVital.Rows(0)("SBP_NORM_MAX"))

            hidDbp_Min.Value = Val(dtVital.Rows(0)("DBP_NORM_MIN"))
            hidDbp_Max.Value = Val(dtVital.Rows(0)("DBP_NORM_MAX"))
            hidBpunit.Value = "mm Hg"

            hidHrate_Min.Value = Val(dtVital.Rows(0)("PULSE_NORM_MIN"))
            hidHrate_Max.Value = Val(dtVital.Rows(0)("PULSE_NORM_MAX"))
            hidHrateunit.Value = "/min"

            hidResp_Min.Value = Val(dtVital.Rows(0)("RESP_NORM_MIN"))
            hidResp_Max.Value = Val(dtVital.Rows(0)("RESP_NORM_MAX"))
            hidRespunit.Value = "/min"

            hidTemper_Min.Value = Val(dtVital.Rows(0)("TEMP_NORM_MIN"))
            hidTemper_Max.Value = Val(dtVital.Rows(0)("TEMP_NORM_MAX"))


            hidSPO_min.Value = Val(dtVital.Rows(0)("SPO2_NORM_MIN"))
            hidSPO_max.Value = Val(dtVital.Rows(0)("SPO2_NORM_MAX"))
            hidSPO_unit.Value = "%"
            ' The CVP range is fixed at 50 to 100 and is not read from the table.
            hidcvp_min.Value = 50
            hidcvp_max.Value = 100
            ' This is reached only if every lookup above succeeded, so the client script never
            ' sees a partly filled set of ranges.
            Call RunScript("AddVitalsRange();", True)
        Catch ex As Exception
            Dim strFunc As New GenFunction
            strFunc.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , " & "Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Registers the script so it is emitted with the page response. With addScriptTag set, the
    ''' script is wrapped in a jQuery document-ready callback so it runs after the hidden fields
    ''' exist.
    ''' </summary>
    Private Sub RunScript(Script As String, Optional addScriptTag As Boolean = False)
        If addScriptTag Then
            Script = "$(document).ready(function() {   " & Script & "});"
        End If
        ' The key joins a timestamp to the second with a random fraction from Rnd. Several blocks
        ' registered in the same second therefore get different keys and are not dropped as
        ' duplicates.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType(), Date.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub

    ''' <summary>
    ''' Callable from page script. Every key read below must be present, or the lookup throws, the
    ''' error is logged and the method returns False.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveVitalsigns(paramData As Dictionary(Of String, String)) As Boolean
        Dim objFunc As New GenFunction
        Dim objDatetime As DateTime
        Dim objVitalsignsBLL As New ICUVitalSignsBLL
        Dim blnstatus As Boolean
        Dim objICUVitalSignDto As New ICUVitalSignsDto
        Dim objICUVitalSignDtoList As New List(Of ICUVitalSignsDto)

        Try
            ' The quarter-hour records carry only blood pressure, pulse and respiration.
            ' Temperature, SpO2 and CVP are stored as 0 for them.
            Dim objICUVitalSignDto15 As New ICUVitalSignsDto
            objICUVitalSignDto15.SBP = paramData("Sbp15")
            objICUVitalSignDto15.DBP = paramData("Dbp15")
            objICUVitalSignDto15.Pulse = paramData("Hrate15")
            objICUVitalSignDto15.Respiration = paramData("Respiration15")
            objICUVitalSignDto15.Temperatue = 0
            objICUVitalSignDto15.SPO2 = 0
            objICUVitalSignDto15.CVP = 0
            objICUVitalSignDto15.IpNo = paramData("IpNo")
            objICUVitalSignDto15.DoCode = paramData("DoCode")
            objICUVitalSignDto15.UserCode = objFunc.SignedInUserCode()
            objICUVitalSignDto15.MultiHospitalCode = paramData("MhCode")
            ' VitalDate is expected to end at the hour, so appending ":15:00" gives that hour at
            ' 15 minutes. The converted time is read back from objDatetime, which is reused and
            ' overwritten for each record.
            Call objFunc.ConvertToDate(paramData("VitalDate") & ":15:00", objDatetime)
            objICUVitalSignDto15.VitalDate = objDatetime
            objICUVitalSignDto15.haveDate = True
            ' Each slot has its own serial number key (Vslno15, Vslno30, Vslno45, Vslno), sent
            ' along with the record.
            objICUVitalSignDto15.VTSLNO = paramData("Vslno15")
            objICUVitalSignDtoList.Add(objICUVitalSignDto15)

            Dim objICUVitalSignDto30 As New ICUVitalSignsDto
            objICUVitalSignDto30.SBP = paramData("Sbp30")
            objICUVitalSignDto30.DBP = paramData("Dbp30")
            objICUVitalSignDto30.Pulse = paramData("Hrate30")
            objICUVitalSignDto30.Respiration = paramData("Respiration30")
            objICUVitalSignDto30.CVP = 0
            objICUVitalSignDto30.SPO2 = 0
            objICUVitalSignDto30.Temperatue = 0
            objICUVitalSignDto30.IpNo = paramData("IpNo")
            objICUVitalSignDto30.DoCode = paramData("DoCode")
            objICUVitalSignDto30.UserCode = objFunc.SignedInUserCode()
            objICUVitalSignDto30.MultiHospitalCode = paramData("MhCode")
            Call objFunc.ConvertToDate(paramData("VitalDate") & ":30:00", objDatetime)
            objICUVitalSignDto30.VitalDate = objDatetime
            objICUVitalSignDto30.haveDate = True
            objICUVitalSignDto30.VTSLNO = paramData("Vslno30")
            objICUVitalSignDtoList.Add(objICUVitalSignDto30)

            Dim objICUVitalSignDto45 As New ICUVitalSignsDto
            objICUVitalSignDto45.SBP = paramData("Sbp45")
            objICUVitalSignDto45.DBP = paramData("Dbp45")
            objICUVitalSignDto45.Pulse = paramData("Hrate45")
            objICUVitalSignDto45.Respiration = paramData("Respiration45")
            objICUVitalSignDto45.CVP = 0
            objICUVitalSignDto45.SPO2 = 0
            objICUVitalSignDto45.Temperatue = 0
            objICUVitalSignDto45.IpNo = paramData("IpNo")
            objICUVitalSignDto45.DoCode = paramData("DoCode")
            objICUVitalSignDto45.UserCode = objFunc.SignedInUserCode()
            objICUVitalSignDto45.MultiHospitalCode = paramData("MhCode")
            Call objFunc.ConvertToDate(paramData("VitalDate") & ":45:00", objDatetime)
            objICUVitalSignDto45.VitalDate = objDatetime
            objICUVitalSignDto45.haveDate = True
            objICUVitalSignDto45.VTSLNO = paramData("Vslno45")
            objICUVitalSignDtoList.Add(objICUVitalSignDto45)

            ' The on-the-hour record is the only one carrying temperature, SpO2 and CVP from the
            ' request.
            objICUVitalSignDto.SBP = paramData("Sbp")
            objICUVitalSignDto.DBP = paramData("Dbp")
            objICUVitalSignDto.Pulse = paramData("Hrate")

            objICUVitalSignDto.Respiration = paramData("Respiration")
            objICUVitalSignDto.Temperatue = paramData("Temperature")
            objICUVitalSignDto.SPO2 = paramData("Spo")
            objICUVitalSignDto.IpNo = paramData("IpNo")
            objICUVitalSignDto.CVP = paramData("Cvp")
            objICUVitalSignDto.DoCode = paramData("DoCode")
            objICUVitalSignDto.UserCode = objFunc.SignedInUserCode()
            objICUVitalSignDto.MultiHospitalCode = paramData("MhCode")
            ' Characters 11 and 12 of VitalDate are taken as the hour. When they are "00", the
            ' time gets ":01:00", so hour 00 is stored as 00:01:00. Any other hour, for example
            ' 14, becomes 14:00:00. A VitalDate shorter than 13 characters throws here, and the
            ' method returns False.
            If paramData("VitalDate").Substring(11, 2) = "00" Then
                Call objFunc.ConvertToDate(paramData("VitalDate") & ":01:00", objDatetime)
            Else
                Call objFunc.ConvertToDate(paramData("VitalDate") & ":00:00", objDatetime)
            End If
            objICUVitalSignDto.VitalDate = objDatetime
            objICUVitalSignDto.haveDate = True
            objICUVitalSignDto.VTSLNO = paramData("Vslno")
            objICUVitalSignDtoList.Add(objICUVitalSignDto)

            ' All four records go in one call, in the order 15, 30, 45, then the hour, with the
            ' flag "N".
            blnstatus = objVitalsignsBLL.SaveNSVitalSigns(objICUVitalSignDtoList, "N")

            If blnstatus = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' Any failure, including missing keys or a failed save, is logged with the request URL
            ' and reported to the caller as False.
            objFunc.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function

End Class
