Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core
Imports System.Web.Services
Imports System.Collections.Generic
Partial Class NS_ICUChart
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Page method called with a string dictionary. It builds one ICUVentilatorAbbsdto from the
    ''' posted fields and passes it to ICUVitalSignsBLL.SaveICUVentilator, returning that call's
    ''' result. It returns False when any step throws. A key absent from paramData raises
    ''' KeyNotFoundException, which the Catch also turns into False.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveVentilatorDetails(ByVal paramData As Dictionary(Of String, String)) As Boolean
        Dim bReturn As Boolean
        Dim GenFunction As GenFunction
        GenFunction = New GenFunction
        Dim VitalSignsBLL As ICUVitalSignsBLL
        VitalSignsBLL = New ICUVitalSignsBLL
        Dim objNewRow As ICUVentilatorAbbsdto
        objNewRow = New ICUVentilatorAbbsdto
        Dim daIcddate As Date
        Dim Icdtime As Date
        Try

            ' IcdDate holds the day alone as dd/MM/yyyy, and the parsed value is read back from
            ' daIcddate rather than from a return value.
            GenFunction.ConvertToDate(paramData("IcdDate"), daIcddate, "dd/MM/yyyy")
            ' IcdTime is expected as "dd/MM/yyyy HH", so Substring(11, 2) is the two-digit hour,
            ' and a value shorter than 13 characters makes Substring throw so the method returns
            ' False. An hour of "00" is completed to 00:01:00 and any other hour to HH:00:00. For
            ' example, "<day> 00" is stored as 00:01:00 and "<day> 14" as 14:00:00.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                GenFunction.ConvertToDate(paramData("IcdTime") & ":01:00", Icdtime, "dd/MM/yyyy HH:mm:ss")
            Else
                GenFunction.ConvertToDate(paramData("IcdTime") & ":00:00", Icdtime, "dd/MM/yyyy HH:mm:ss")
            End If


            ' Posted values are assigned as raw strings. Where a DTO property is not a String, the
            ' value is converted implicitly, and a string that cannot convert throws, so the save
            ' returns False.
            objNewRow.IP_NO = paramData("IpNo")
            objNewRow.PT_NO = paramData("PTNo")
            objNewRow.DO_CODE = paramData("DoCode")
            ' The client's PeepFirst and PeepSecond keys fill the ICN_BEEP properties, but
            ' GetVentilator returns those columns as ICNBEEPFIRST and ICNBEEPSECOND, so saving and
            ' reading use different key names for the same fields.
            objNewRow.ICN_BEEPFIRST = paramData("PeepFirst")
            objNewRow.ICN_BEEPSECOND = paramData("PeepSecond")

            objNewRow.ICD_DATE = daIcddate
            objNewRow.ICD_TIME = Icdtime
            objNewRow.ICC_MODE = paramData("VentilatorMode")
            objNewRow.ICN_FIO2 = paramData("Fio2")
            objNewRow.ICN_HCO3 = paramData("Hco3")
            objNewRow.ICN_PCO2 = paramData("Pco2")
            objNewRow.ICN_PH = paramData("Ph")
            objNewRow.ICN_PO2 = paramData("Po2")
            objNewRow.ICN_RATE = paramData("VentilatorRate")
            objNewRow.ICN_SAO2 = paramData("Sao2")
            objNewRow.ICN_TIDALVOL = paramData("TidalValue")
            ' The user code comes from the server's sign-in state through SignedInUserCode, never
            ' from paramData.
            objNewRow.US_CODE = GenFunction.SignedInUserCode()
            ' ICNSLNO is the key GetVentilator also returns for the ICN_SLNO column, so the client
            ' can post back the serial number of a row it loaded. What the BLL does with it is
            ' decided there.
            objNewRow.ICN_SLNO = paramData("ICNSLNO")
            objNewRow.ICN_BE = paramData("BE")


            bReturn = VitalSignsBLL.SaveICUVentilator(objNewRow)

        Catch ex As Exception
            ' Logs the method name, message and request URL. The caller learns nothing of the
            ' error beyond the False result.
            GenFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            bReturn = False
        End Try
        Return bReturn
    End Function
    ''' <summary>
    ''' Returns the vital-sign rows of one admission (paramData key IPNo) for a chart window, each
    ''' row flattened into a string dictionary. An empty result gives an empty list, and Nothing
    ''' comes back only when something throws, so callers must handle both.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetVitalsigns(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim GenFunction As GenFunction
        GenFunction = New GenFunction

        Dim VitalSignsBLL As ICUVitalSignsBLL
        VitalSignsBLL = New ICUVitalSignsBLL
        Dim VitalSignsDto As ICUVitalSignsDto
        VitalSignsDto = New ICUVitalSignsDto
        Dim objvitallist As List(Of ICUVitalSignsDto)
        objvitallist = New List(Of ICUVitalSignsDto)
        Dim Vitaldt As DataTable = New DataTable
        Dim daFromDate As Date
        Dim daToDate As Date
        Dim vitalList As List(Of Dictionary(Of String, String)) = New List(Of Dictionary(Of String, String))
        Dim vitalRow As DataRow
        Dim _vsdDate As Date
        Dim vitalDict As Dictionary(Of String, String)
        Try
            ' The window runs from 06:00:00 on FromDate to 05:59:00 on ToDate. With FromDate one
            ' day and ToDate the next, it covers a 24-hour chart day starting at 06:00 rather than
            ' a calendar day. GetVentilator, GetLabAnalysis, GetDibaticInformation and
            ' GetICUCardioValues build the same window.
            GenFunction.ConvertToDate(paramData("FromDate") & " 06:00:00", daFromDate, "dd/MM/yyyy HH:mm:ss")
            GenFunction.ConvertToDate(paramData("ToDate") & " 05:59:00", daToDate, "dd/MM/yyyy HH:mm:ss")
            Vitaldt = VitalSignsBLL.GetVitalSigns(paramData("IPNo"), daFromDate, daToDate)
            If Vitaldt.Rows.Count > 0 Then
                ' Output keys are fixed, case-sensitive strings, including the spelling
                ' "Temprature", and the client must use them exactly.
                For Each vitalRow In Vitaldt.Rows
                    vitalDict = New Dictionary(Of String, String)
                    ' These columns get no DBNull check, but DBNull.ToString() returns an empty
                    ' string, so a null reading still arrives as "".
                    vitalDict.Add("Sbp", vitalRow("VTN_SBP").ToString())
                    vitalDict.Add("dbp", vitalRow("VTN_DBP").ToString())
                    vitalDict.Add("Pulse", vitalRow("VTN_PULSE").ToString())
                    vitalDict.Add("Respiration", vitalRow("VTN_RESPIRATION").ToString())

                    vitalDict.Add("Temprature", vitalRow("VTN_TEMPRATURE").ToString())
                    vitalDict.Add("Spo2", vitalRow("VTN_SPO2").ToString())
                    vitalDict.Add("Cvp", vitalRow("VTN_CVP").ToString())
                    vitalDict.Add("Vslno", vitalRow("VT_SLNO").ToString())
                    ' VTD_DATE has no DBNull check, so a row with a null time makes CDate throw
                    ' and the whole call returns Nothing instead of a partial list.
                    _vsdDate = CDate(vitalRow("VTD_DATE"))
                    vitalDict.Add("VsdDate", _vsdDate.ToString("dd/MM/yyyy HH:mm:ss"))
                    ' In "dd/MM/yyyy HH:mm:ss tt" the designator starts at index 20 (a
                    ' 10-character date, a space, an 8-character time, a space). For example,
                    ' 14:30:00 gives "PM" and 09:05:00 gives "AM". The designator comes from the
                    ' current culture, so it must be at least two characters. AMPM only repeats
                    ' which half of the day the 24-hour VsdDate falls in.
                    vitalDict.Add("AMPM", _vsdDate.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper)
                    vitalList.Add(vitalDict)
                Next
            End If
            Return vitalList
        Catch ex As Exception
            GenFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Returns the ventilator readings of one admission for the same 06:00-to-05:59 window as
    ''' GetVitalsigns. The key names differ from those SaveVentilatorDetails reads; for example,
    ''' Fio2 is saved but ICNFIO2 is returned.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetVentilator(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim GenFunction As GenFunction
        GenFunction = New GenFunction

        Dim VitalSignsBLL As ICUVitalSignsBLL
        VitalSignsBLL = New ICUVitalSignsBLL
        Dim VitalSignsDto As ICUVitalSignsDto
        VitalSignsDto = New ICUVitalSignsDto
        Dim objvitallist As List(Of ICUVitalSignsDto)
        objvitallist = New List(Of ICUVitalSignsDto)
        Dim Vitaldt As DataTable = New DataTable
        Dim daFromDate As Date
        Dim daToDate As Date
        Dim vitalList As List(Of Dictionary(Of String, String)) = New List(Of Dictionary(Of String, String))
        Dim vitalRow As DataRow
        Dim _vsdDate As Date
        Dim vitalDict As Dictionary(Of String, String)
        Try
            GenFunction.ConvertToDate(paramData("FromDate") & " 06:00:00", daFromDate, "dd/MM/yyyy HH:mm:ss")
            GenFunction.ConvertToDate(paramData("ToDate") & " 05:59:00", daToDate, "dd/MM/yyyy HH:mm:ss")
            Vitaldt = VitalSignsBLL.GetVentilator(paramData("IPNo"), daFromDate, daToDate)
            If Vitaldt.Rows.Count > 0 Then
                For Each vitalRow In Vitaldt.Rows
                    vitalDict = New Dictionary(Of String, String)
                    ' Each column maps to "" when DBNull. IIf evaluates both branches, and
                    ' DBNull.ToString() is "" too, so the output is the same either way.
                    vitalDict.Add("ICCMODE", IIf(IsDBNull(vitalRow("ICC_MODE")) = False, vitalRow("ICC_MODE").ToString(), ""))
                    vitalDict.Add("ICNRATE", IIf(IsDBNull(vitalRow("ICN_RATE")) = False, vitalRow("ICN_RATE").ToString(), ""))
                    vitalDict.Add("ICNTIDALVOL", IIf(IsDBNull(vitalRow("ICN_TIDALVOL")) = False, vitalRow("ICN_TIDALVOL").ToString(), ""))
                    vitalDict.Add("ICNBEEPFIRST", IIf(IsDBNull(vitalRow("ICN_BEEPFIRST")) = False, vitalRow("ICN_BEEPFIRST").ToString(), ""))
                    vitalDict.Add("ICNBEEPSECOND", IIf(IsDBNull(vitalRow("ICN_BEEPSECOND")) = False, vitalRow("ICN_BEEPSECOND").ToString(), ""))
                    vitalDict.Add("ICNFIO2", IIf(IsDBNull(vitalRow("ICN_FIO2")) = False, vitalRow("ICN_FIO2").ToString(), ""))
                    vitalDict.Add("ICNPH", IIf(IsDBNull(vitalRow("ICN_PH")) = False, vitalRow("ICN_PH").ToString(), ""))
                    vitalDict.Add("ICNPCO2", IIf(IsDBNull(vitalRow("ICN_PCO2")) = False, vitalRow("ICN_PCO2").ToString(), ""))
                    vitalDict.Add("ICNPO2", IIf(IsDBNull(vitalRow("ICN_PO2")) = False, vitalRow("ICN_PO2").ToString(), ""))
                    vitalDict.Add("ICNHCO3", IIf(IsDBNull(vitalRow("ICN_HCO3")) = False, vitalRow("ICN_HCO3").ToString(), ""))
                    vitalDict.Add("ICNBE", IIf(IsDBNull(vitalRow("ICN_BE")) = False, vitalRow("ICN_BE").ToString(), ""))
                    vitalDict.Add("ICNSAO2", IIf(IsDBNull(vitalRow("ICN_SAO2")) = False, vitalRow("ICN_SAO2").ToString(), ""))
                    vitalDict.Add("ICNSLNO", IIf(IsDBNull(vitalRow("ICN_SLNO")) = False, vitalRow("ICN_SLNO").ToString(), ""))

                    ' ICD_TIME carries the name of the DTO property SaveVentilatorDetails sets
                    ' from IcdTime, so a reading entered for hour 00 shows as 00:01:00. Unlike the
                    ' other columns it has no DBNull check, and a null makes the call return
                    ' Nothing.
                    _vsdDate = CDate(vitalRow("ICD_TIME"))
                    vitalDict.Add("VsdDate", _vsdDate.ToString("dd/MM/yyyy HH:mm:ss"))
                    vitalDict.Add("AMPM", _vsdDate.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper)
                    vitalList.Add(vitalDict)
                Next
            End If
            Return vitalList
        Catch ex As Exception
            GenFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Looks up lab results by patient number rather than admission, under the upper-case key
    ''' "PTNO". Dictionary keys compare case-sensitively, so a request carrying only "PTNo", as the
    ''' save methods read it, raises KeyNotFoundException and the call returns Nothing.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetLabAnalysis(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim GenFunction As GenFunction
        GenFunction = New GenFunction

        Dim VitalSignsBLL As ICUVitalSignsBLL
        VitalSignsBLL = New ICUVitalSignsBLL
        Dim VitalSignsDto As ICUVitalSignsDto
        VitalSignsDto = New ICUVitalSignsDto
        Dim objvitallist As List(Of ICUVitalSignsDto)
        objvitallist = New List(Of ICUVitalSignsDto)
        Dim Labdt As DataTable = New DataTable
        Dim daFromDate As Date
        Dim daToDate As Date
        Dim vitalList As List(Of Dictionary(Of String, String)) = New List(Of Dictionary(Of String, String))
        Dim vitalRow As DataRow
        Dim _vsdDate As Date
        Dim vitalDict As Dictionary(Of String, String)
        Try
            GenFunction.ConvertToDate(paramData("FromDate") & " 06:00:00", daFromDate, "dd/MM/yyyy HH:mm:ss")
            GenFunction.ConvertToDate(paramData("ToDate") & " 05:59:00", daToDate, "dd/MM/yyyy HH:mm:ss")
            Labdt = VitalSignsBLL.GetLabresults(paramData("PTNO"), daFromDate, daToDate)
            If Labdt.Rows.Count > 0 Then
                For Each vitalRow In Labdt.Rows
                    vitalDict = New Dictionary(Of String, String)
                    ' The output keys are the column names themselves, unlike the renamed keys of
                    ' the other readers.
                    vitalDict.Add("INC_DESC", IIf(IsDBNull(vitalRow("INC_DESC")) = False, vitalRow("INC_DESC").ToString(), ""))
                    vitalDict.Add("TSN_RESULT", IIf(IsDBNull(vitalRow("TSN_RESULT")) = False, vitalRow("TSN_RESULT").ToString(), ""))
                    vitalDict.Add("BMC_SLNO", IIf(IsDBNull(vitalRow("BMC_SLNO")) = False, vitalRow("BMC_SLNO").ToString(), ""))
                    vitalDict.Add("PD_CODE", IIf(IsDBNull(vitalRow("PD_CODE")) = False, vitalRow("PD_CODE").ToString(), ""))
                    ' BMD_COLL supplies the timestamp and is the only column read without a DBNull
                    ' check, so a result with no collection time makes the call return Nothing.
                    _vsdDate = CDate(vitalRow("BMD_COLL"))
                    vitalDict.Add("VsdDate", _vsdDate.ToString("dd/MM/yyyy HH:mm:ss"))
                    vitalDict.Add("AMPM", _vsdDate.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper)
                    vitalList.Add(vitalDict)
                Next
            End If
            Return vitalList
        Catch ex As Exception
            GenFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns the rows of ICUVitalSignsBLL.GetDiabeticInformation for the admission and window
    ''' with no per-row date parsing. RES_TIME is passed through as its ToString() text, so its
    ''' format follows the column type and the server culture, and no VsdDate or AMPM keys are
    ''' added.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetDibaticInformation(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim GenFunction As GenFunction
        GenFunction = New GenFunction

        Dim VitalSignsBLL As ICUVitalSignsBLL
        VitalSignsBLL = New ICUVitalSignsBLL
        Dim VitalSignsDto As ICUVitalSignsDto
        VitalSignsDto = New ICUVitalSignsDto
        Dim objvitallist As List(Of ICUVitalSignsDto)
        objvitallist = New List(Of ICUVitalSignsDto)
        Dim Labdt As DataTable = New DataTable
        Dim daFromDate As Date
        Dim daToDate As Date
        Dim vitalList As List(Of Dictionary(Of String, String)) = New List(Of Dictionary(Of String, String))
        Dim vitalRow As DataRow
        Dim vitalDict As Dictionary(Of String, String)
        Try
            GenFunction.ConvertToDate(paramData("FromDate") & " 06:00:00", daFromDate, "dd/MM/yyyy HH:mm:ss")
            GenFunction.ConvertToDate(paramData("ToDate") & " 05:59:00", daToDate, "dd/MM/yyyy HH:mm:ss")
            Labdt = VitalSignsBLL.GetDiabeticInformation(paramData("IPNo"), daFromDate, daToDate)
            If Labdt.Rows.Count > 0 Then
                For Each vitalRow In Labdt.Rows
                    vitalDict = New Dictionary(Of String, String)
                    vitalDict.Add("Time", IIf(IsDBNull(vitalRow("RES_TIME")) = False, vitalRow("RES_TIME").ToString(), ""))
                    vitalDict.Add("BloodSugar", IIf(IsDBNull(vitalRow("BLOOD_SUGAR")) = False, vitalRow("BLOOD_SUGAR").ToString(), ""))
                    vitalDict.Add("Ketone", IIf(IsDBNull(vitalRow("URINE_KETO")) = False, vitalRow("URINE_KETO").ToString(), ""))
                    vitalDict.Add("Insuline", IIf(IsDBNull(vitalRow("INSU_TYPE")) = False, vitalRow("INSU_TYPE").ToString(), ""))
                    vitalDict.Add("Dosage", IIf(IsDBNull(vitalRow("INSU_DOSE")) = False, vitalRow("INSU_DOSE").ToString(), ""))

                    vitalList.Add(vitalDict)
                Next
            End If
            Return vitalList
        Catch ex As Exception
            GenFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Saves one set of neurological observations using the same date and hour handling as
    ''' SaveVentilatorDetails. It returns the BLL's result, or False when anything throws.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveNuerological(ByVal paramData As Dictionary(Of String, String)) As Boolean
        Dim GenFunction As GenFunction
        GenFunction = New GenFunction
        Dim VitalSignsBLL As ICUVitalSignsBLL
        VitalSignsBLL = New ICUVitalSignsBLL
        Dim objNewRow As ICUNuerologicaldto

        objNewRow = New ICUNuerologicaldto
        Dim daIcddate As Date
        Dim Icdtime As Date
        Dim bReturn As Boolean
        Try

            GenFunction.ConvertToDate(paramData("IcdDate"), daIcddate, "dd/MM/yyyy")
            ' This follows the same hour rule as the ventilator save: hour "00" becomes 00:01:00
            ' and any other hour becomes HH:00:00.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                GenFunction.ConvertToDate(paramData("IcdTime") & ":01:00", Icdtime, "dd/MM/yyyy HH:mm:ss")
            Else
                GenFunction.ConvertToDate(paramData("IcdTime") & ":00:00", Icdtime, "dd/MM/yyyy HH:mm:ss")
            End If
            objNewRow.IP_NO = paramData("IpNo")
            objNewRow.PT_NO = paramData("PTNo")
            objNewRow.DO_CODE = paramData("DoCode")
            ' The user code comes from the sign-in state, not from the client.
            objNewRow.US_CODE = GenFunction.SignedInUserCode()

            objNewRow.consciousness = paramData("consciousness")
            objNewRow.openeyse = paramData("openeyse")
            objNewRow.VerbalResp = paramData("VerbalResp")
            objNewRow.MotorResp = paramData("MotorResp")
            objNewRow.pupilsizeright = paramData("pupilsizeright")
            objNewRow.pupilsizeleft = paramData("pupilsizeleft")
            objNewRow.pupilreaction = paramData("pupilreaction")
            ' The four extremity values go through CInt, so each must be numeric. An empty or
            ' non-numeric string throws InvalidCastException and the save returns False. A
            ' fraction rounds to even, so "2.5" becomes 2 and "3.5" becomes 4.
            objNewRow.extremityLU = CInt(paramData("extremityLU"))
            objNewRow.extremityRU = CInt(paramData("extremityRU"))
            objNewRow.extremityLL = CInt(paramData("extremityLL"))
            objNewRow.extremityRL = CInt(paramData("extremityRL"))
            objNewRow.reflexes = paramData("reflexes")


            objNewRow.ICD_DATE = daIcddate
            objNewRow.ICD_TIME = Icdtime
            objNewRow.Nuero_SLNO = paramData("NueroSLNO")

            bReturn = VitalSignsBLL.SaveICUNueorological(objNewRow)

        Catch ex As Exception
            GenFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            bReturn = False
        End Try
        Return bReturn
    End Function

End Class
