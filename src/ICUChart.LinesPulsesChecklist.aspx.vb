Imports System.Web.Services
Imports System.Web.Script.Services
Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core
Imports System.Web.Script.Serialization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Security.Permissions

Partial Public Class NS_ICUChart
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Saves the invasive-line and incision text for one admission and day. Only a date is parsed,
    ''' so the DTO gets ICD_DATE and no time. It returns the BLL's result, or False after logging an
    ''' exception.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUInvasiveline(paramData As Dictionary(Of String, String)) As Boolean


        Dim GenFun As New GenFunction
        Dim icuBLL As New ICUVitalSignsBLL
        Dim ICU As New ICUInvasivelinesdto
        Try
            Dim dtDATE As Date
            ' IcdDate is dd/MM/yyyy, and the parsed value is read back from dtDATE.
            GenFun.ConvertToDate(paramData("IcdDate"), dtDATE, "dd/MM/yyyy")

            ICU.IP_NO = paramData("IpNo")
            ICU.PT_NO = paramData("PTNo")
            ICU.DO_CODE = paramData("DoCode")
            ICU.US_CODE = GenFun.SignedInUserCode()
            ICU.Invasivelines = paramData("InvasiveLine")
            ICU.Incision = paramData("Incision")
            ICU.ICD_DATE = dtDATE
            ' The serial number is read from "InsiveSlno", while GetICUInvasiveLine returns it as
            ' "InvasiveSLNO", so the client has to copy it across under the other name.
            ICU.Invasive_SLNO = paramData("InsiveSlno")
            Return icuBLL.SaveICUInvasiveLine(ICU)

        Catch ex As Exception
            GenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Looks up the invasive-line text for the admission and patient on the single day FromDate,
    ''' parsed as dd/MM/yyyy without the 06:00 window the other readers use.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetICUInvasiveLine(paramData As Dictionary(Of String, String)) As Dictionary(Of String, String)
        Dim GenFun As New GenFunction
        Dim icuBLL As New ICUVitalSignsBLL
        Dim dtTable As New DataTable
        Try

            Dim dtICUFROM As Date
            GenFun.ConvertToDate(paramData("FromDate"), dtICUFROM, "dd/MM/yyyy")
            dtTable = icuBLL.ICUInvasiveLine(paramData("IPNo"), paramData("PTNo"), dtICUFROM)

            Dim oDict As New Dictionary(Of String, String)
            ' Only the first row is used. With no rows the dictionary comes back empty, while
            ' Nothing means an exception was logged. The keys include the spelling "IvasiveLine".
            If dtTable.Rows.Count > 0 Then
                oDict.Add("IvasiveLine", IIf(Not IsDBNull(dtTable.Rows(0)("IIC_INVASIVE")), dtTable.Rows(0)("IIC_INVASIVE").ToString, ""))
                oDict.Add("Incision", IIf(Not IsDBNull(dtTable.Rows(0)("IIC_INCISIONS")), dtTable.Rows(0)("IIC_INCISIONS").ToString, ""))
                oDict.Add("InvasiveSLNO", IIf(Not IsDBNull(dtTable.Rows(0)("IIN_SLNO")), dtTable.Rows(0)("IIN_SLNO").ToString, ""))
            End If
            Return oDict
        Catch ex As Exception
            GenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Saves the radial, posterial and dorsalis pulse checks, each left and right, for one hour. It
    ''' uses the same hour rule as the ventilator and neurological saves.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveCardio(paramData As Dictionary(Of String, String)) As Boolean

        Dim GenFun As New GenFunction
        Dim icuBLL As New ICUVitalSignsBLL
        Dim ICUCardio As New ICUCardioto
        Try
            Dim dtDATE As Date
            Dim dtTime As Date


            GenFun.ConvertToDate(paramData("IcdDate"), dtDATE, "dd/MM/yyyy")

            ' IcdTime is "dd/MM/yyyy HH". Hour "00" is completed to 00:01:00 and any other hour HH
            ' to HH:00:00. A string shorter than 13 characters throws and the save returns False.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                GenFun.ConvertToDate(paramData("IcdTime") + ":01:00", dtTime, "dd/MM/yyyy HH:mm:ss")

            Else
                GenFun.ConvertToDate(paramData("IcdTime") + ":00:00", dtTime, "dd/MM/yyyy HH:mm:ss")

            End If

            ICUCardio.IP_NO = paramData("IpNo")
            ICUCardio.PT_NO = paramData("PTNo")
            ICUCardio.DO_CODE = paramData("DoCode")
            ICUCardio.US_CODE = GenFun.SignedInUserCode()
            ICUCardio.Radialleft = paramData("Radialleft")
            ICUCardio.Radialright = paramData("Radialright")
            ICUCardio.Posterialleft = paramData("Posterialleft")
            ICUCardio.Posterialright = paramData("Posterialright")
            ICUCardio.Dorsalisleft = paramData("Dorsalisleft")
            ICUCardio.Dorsalisright = paramData("Dorsalisright")
            ICUCardio.ICD_DATE = dtDATE
            ICUCardio.ICD_TIME = dtTime
            ' Cardio_SLNO is the value GetICUCardioValues returns under the key IPNSLNO.
            ICUCardio.Cardio_SLNO = paramData("Cardio_SLNO")
            Return icuBLL.SaveICUCardio(ICUCardio)

        Catch ex As Exception
            GenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns every pulse-check row of the admission and patient between 06:00:00 on FromDate and
    ''' 05:59:00 on ToDate, one dictionary per row.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetICUCardioValues(paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim GenFun As New GenFunction
        Dim icuBLL As New ICUVitalSignsBLL
        Dim dtTable As New DataTable
        Dim oDictList As New List(Of Dictionary(Of String, String))
        Try

            Dim dtICUFROM As Date
            Dim dtICUTo As Date

            GenFun.ConvertToDate(paramData("FromDate") + " 06:00:00", dtICUFROM, "dd/MM/yyyy HH:mm:ss")
            GenFun.ConvertToDate(paramData("ToDate") + " 05:59:00", dtICUTo, "dd/MM/yyyy HH:mm:ss")


            dtTable = icuBLL.GetICUCardio(paramData("IPNo"), paramData("PTNo"), dtICUFROM, dtICUTo)

            ' An empty table yields an empty list, and Nothing is returned only after an
            ' exception.
            If dtTable.Rows.Count > 0 Then

                For Each dr As DataRow In dtTable.Rows
                    Dim oDict As New Dictionary(Of String, String)
                    oDict.Add("RADIALLEFT", IIf(Not IsDBNull(dr("IPC_RADIALLEFT")), dr("IPC_RADIALLEFT").ToString, ""))
                    oDict.Add("RADIALRIGHT", IIf(Not IsDBNull(dr("IPC_RADIALRIGHT")), dr("IPC_RADIALRIGHT").ToString, ""))
                    oDict.Add("POSTERIALLEFT", IIf(Not IsDBNull(dr("IPC_POSTERIALLEFT")), dr("IPC_POSTERIALLEFT").ToString, ""))
                    oDict.Add("POSTERIALRIGHT", IIf(Not IsDBNull(dr("IPC_POSTERIALRIGHT")), dr("IPC_POSTERIALRIGHT").ToString, ""))
                    oDict.Add("DORSALISLEFT", IIf(Not IsDBNull(dr("IPC_DORSALISLEFT")), dr("IPC_DORSALISLEFT").ToString, ""))
                    oDict.Add("DORSALISRIGHT", IIf(Not IsDBNull(dr("IPC_DORSALISRIGHT")), dr("IPC_DORSALISRIGHT").ToString, ""))
                    oDict.Add("IPNSLNO", IIf(Not IsDBNull(dr("IPN_SLNO")), dr("IPN_SLNO").ToString, ""))
                    ' IPD_TIME has no DBNull check, so a null time makes CDate throw and the whole
                    ' call returns Nothing.
                    Dim cardDate = CDate(dr("IPD_TIME"))
                    oDict.Add("CardDate", cardDate.ToString("dd/MM/yyyy HH:mm:ss"))
                    ' The "tt" designator starts at index 20 of this pattern, so 22:15:00 gives
                    ' "PM". This needs a current culture whose designator is at least two
                    ' characters.
                    oDict.Add("AMPM", cardDate.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())

                    oDictList.Add(oDict)
                Next


            End If

            Return oDictList
        Catch ex As Exception
            GenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Saves one day's checklist of care items. Each item is stored as the raw posted string, and
    ''' ICD_DATE is the only parsed field.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUChecklist(paramData As Dictionary(Of String, String)) As Boolean


        Dim GenFun As New GenFunction
        Dim icuBLL As New ICUVitalSignsBLL
        Dim ICU As New ICUChecklistDto
        Try

            Dim dtDATE As Date
            GenFun.ConvertToDate(paramData("IcdDate"), dtDATE, "dd/MM/yyyy")

            ICU.IP_NO = paramData("IpNo")
            ICU.PT_NO = paramData("PTNo")
            ICU.DO_CODE = paramData("DoCode")
            ICU.US_CODE = GenFun.SignedInUserCode()
            ' Every item key must be present in paramData, even for unticked items. An absent key
            ' throws KeyNotFoundException and the save returns False.
            ICU.Bath = paramData("Bath")
            ICU.Foleycare = paramData("Foleycare")
            ICU.Backrub = paramData("Backrub")
            ICU.IVTubingChange = paramData("IVTubingChange")
            ICU.SiteCare = paramData("SiteCare")
            ICU.Trachcare = paramData("Trachcare")
            ICU.Labwork = paramData("Labwork")
            ICU.ArterialLine = paramData("ArterialLine")
            ICU.Tansducer = paramData("Tansducer")
            ICU.Equipment = paramData("Equipment")
            ICU.IVpump = paramData("IVpump")
            ICU.Pressuremonitor = paramData("Pressuremonitor")
            ICU.NonInvasive = paramData("NonInvasive")
            ICU.BloodPressure = paramData("BloodPressure")
            ICU.Temperature = paramData("Temperature")
            ICU.CardiacOutput = paramData("CardiacOutput")
            ICU.Iabp = paramData("Iabp")
            ICU.Glucometer = paramData("Glucometer")
            ICU.ICD_DATE = dtDATE
            ICU.ICN_NO = paramData("ICNNO")
            Return icuBLL.SaveICUChecklist(ICU)

        Catch ex As Exception
            GenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try

    End Function

End Class
