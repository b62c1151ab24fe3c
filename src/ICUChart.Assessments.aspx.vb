Imports System.Web.Services
Imports System.Web.Script.Services
Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core

Partial Class NS_ICUChart
    Inherits System.Web.UI.Page


#Region "Nuerological"
    ''' <summary>
    ''' Returns one dictionary per neurological assessment row for an admission over a range of
    ''' charting days, with each column turned into a string under the key the page's script reads.
    ''' As a shared WebMethod on the page, it is called as a page method whose JSON body carries a
    ''' paramData object. It reads the keys FromDate, ToDate, IPNo and PTNo; a missing key throws
    ''' inside the Try.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetNueroligical(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim dtIcu As New DataTable
        Dim ListLineGraph As New List(Of Dictionary(Of String, String))
        Dim fromDate As Date
        Dim toDate As Date
        ' Every failure in the Try, from a missing key to a bad cast, lands in the one Catch, so
        ' the caller gets Nothing for an error and an empty list when the window holds no rows.
        Try
            'Date Convertion from String(dd/MM/yyyy) format to Date
            objGen.ConvertToDate(paramData("FromDate") + " 06:00:00", fromDate, "dd/MM/yyyy HH:mm:ss")
            ' The window is a charting day that runs from 06:00 to 05:59 the next morning. With
            ' FromDate D and ToDate D+1, the query spans D 06:00:00 to D+1 05:59:00, so covering
            ' one whole day needs ToDate one day after FromDate.
            objGen.ConvertToDate(paramData("ToDate") + " 05:59:00", toDate, "dd/MM/yyyy HH:mm:ss")
            ' The returned table must carry every column read below, because Item throws on an
            ' unknown column name and the whole call then returns Nothing.
            dtIcu = ObjICUtemp.GetICUNueorological(paramData("IPNo"), paramData("PTNo"), fromDate, toDate)
            If dtIcu.Rows.Count > 0 Then
                For Each drIcu As DataRow In dtIcu.Rows
                    Dim dicLineVal As New Dictionary(Of String, String)
                    Dim dtSample As Date
                    ' IIf evaluates both branches before choosing, which does no harm here because
                    ' ToString on a DBNull value gives an empty string. A database NULL therefore
                    ' reaches the client as "" rather than as a missing key, so every dictionary
                    ' has the same thirteen value keys plus the two time keys.
                    dicLineVal.Add("CONSCIOUSNESS", (IIf(Not IsDBNull(drIcu.Item("INC_CONSCIOUSNESS")), drIcu.Item("INC_CONSCIOUSNESS").ToString(), "")))
                    dicLineVal.Add("OPENEYSE", (IIf(Not IsDBNull(drIcu.Item("INC_GLASGOWOPENEYSE")), drIcu.Item("INC_GLASGOWOPENEYSE").ToString(), "")))
                    dicLineVal.Add("VERBALRESP", (IIf(Not IsDBNull(drIcu.Item("INC_GLASGOWVERBALRESP")), drIcu.Item("INC_GLASGOWVERBALRESP").ToString(), "")))
                    dicLineVal.Add("MOTORRESP", (IIf(Not IsDBNull(drIcu.Item("INN_GLASGOWMOTORRESP")), drIcu.Item("INN_GLASGOWMOTORRESP").ToString(), "")))
                    dicLineVal.Add("PUPILSIZERIGHT", (IIf(Not IsDBNull(drIcu.Item("INC_PUPILSIZERIGHT")), drIcu.Item("INC_PUPILSIZERIGHT").ToString(), "")))
                    dicLineVal.Add("PUPILSIZELEFT", (IIf(Not IsDBNull(drIcu.Item("INC_PUPILSIZELEFT")), drIcu.Item("INC_PUPILSIZELEFT").ToString(), "")))
                    dicLineVal.Add("PUPILREACTION", (IIf(Not IsDBNull(drIcu.Item("INC_PUPILREACTION")), drIcu.Item("INC_PUPILREACTION").ToString(), "")))
                    dicLineVal.Add("EXTREMITYLU", (IIf(Not IsDBNull(drIcu.Item("INN_EXTREMITYLU")), drIcu.Item("INN_EXTREMITYLU").ToString(), "")))
                    dicLineVal.Add("EXTREMITYRU", (IIf(Not IsDBNull(drIcu.Item("INN_EXTREMITYRU")), drIcu.Item("INN_EXTREMITYRU").ToString(), "")))
                    dicLineVal.Add("EXTREMITYLL", (IIf(Not IsDBNull(drIcu.Item("INN_EXTREMITYLL")), drIcu.Item("INN_EXTREMITYLL").ToString(), "")))
                    dicLineVal.Add("EXTREMITYRL", (IIf(Not IsDBNull(drIcu.Item("INN_EXTREMITYRL")), drIcu.Item("INN_EXTREMITYRL").ToString(), "")))
                    dicLineVal.Add("REFLEXES", (IIf(Not IsDBNull(drIcu.Item("INC_REFLEXES")), drIcu.Item("INC_REFLEXES").ToString(), "")))
                    dicLineVal.Add("INNSLNO", (IIf(Not IsDBNull(drIcu.Item("INN_SLNO")), drIcu.Item("INN_SLNO").ToString(), "")))
                    ' IND_TIME is cast without a DBNull check, so a row with no time fails the
                    ' cast and the whole call returns Nothing instead of skipping that row. The
                    ' AM/PM slice relies on fixed widths: "dd/MM/yyyy" fills indexes 0 to 9, a
                    ' space sits at 10, "HH:mm:ss" at 11 to 18 and a space at 19, so Substring(20,
                    ' 2) picks the designator. For example, a 14:30 sample formats as "...
                    ' 14:30:00 PM" and yields "PM". The designator and the date separator come
                    ' from the current culture.
                    dtSample = CType(drIcu.Item("IND_TIME"), Date)
                    ' ~~~ Complete Time
                    dicLineVal.Add("VsdDate", dtSample.ToString("dd/MM/yyyy HH:mm:ss"))
                    ''~~~~~ AM PM
                    dicLineVal.Add("AMPM", dtSample.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())
                    ' Rows are appended in the order the table returns them; nothing here sorts
                    ' them.
                    ListLineGraph.Add(dicLineVal)
                Next
            End If
            Return ListLineGraph
        Catch ex As Exception
            ' The log entry carries the method name from reflection, the exception message and the
            ' request's raw URL; the caller sees only Nothing.
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function
#End Region

#Region "Cardio Vascular"
    ''' <summary>
    ''' Builds an ICUCardioVasculardto from paramData and returns whatever
    ''' ICUVitalSignsBLL.SaveCardioVascular returns, or False when anything in the Try throws. The
    ''' same DTO also carries the RESP and GI fields, so one call sends all of them together.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveCardioVascular(ByVal paramData As Dictionary(Of String, String)) As Boolean
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim objDto As New ICUCardioVasculardto
        Dim Date_Time As DateTime
        Dim Sample_Time As DateTime
        Try
            ' IcdDate holds only the day and becomes ICD_DATE, while IcdTime holds day and time
            ' and becomes ICD_TIME. The two are parsed separately and never compared with each
            ' other.
            objGen.ConvertToDate(paramData("IcdDate"), Sample_Time, "dd/MM/yyyy")
            ' Substring(11, 2) reads the hour of a "dd/MM/yyyy HH:mm" value, so IcdTime needs at
            ' least 13 characters or Substring throws and the save returns False. Each branch
            ' appends ":00" seconds, so "... 14:30" becomes "... 14:30:00".
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                objGen.ConvertToDate(paramData("IcdTime") + ":00", Date_Time, "dd/MM/yyyy HH:mm:ss")
            Else
                objGen.ConvertToDate(paramData("IcdTime") + ":00", Date_Time, "dd/MM/yyyy HH:mm:ss")
            End If
            objDto.IP_NO = paramData("IpNo")
            objDto.PT_NO = paramData("PTNo")
            objDto.DO_CODE = paramData("DoCode")
            ' The user code comes from objGen.SignedInUserCode() on the server, not from
            ' paramData.
            objDto.US_CODE = objGen.SignedInUserCode()
            objDto.Color = paramData("Color")
            objDto.Temperature = paramData("Temperature")
            objDto.HSound = paramData("HSound")
            objDto.Edema = paramData("Edema")
            objDto.Rhythm = paramData("Rhythm")
            objDto.ICD_DATE = Sample_Time
            objDto.ICD_TIME = Date_Time
            ' The serial number arrives under CardioSLNO, while GetCardioVascular returns it under
            ' ICNSLNO, so a value read there has to be sent here under this key.
            objDto.Cardio_SLNO = paramData("CardioSLNO")
            ' GetCardioVascular returns RESPSPUTUM and RESPCOUGH under the shorter keys SPSPUTUM
            ' and COUGH, not under the names read here.
            objDto.RESPIRATIONS = paramData("RESPIRATIONS")
            objDto.RESPBREATHSOUND = paramData("RESPBREATHSOUND")
            objDto.RESPSPUTUM = paramData("RESPSPUTUM")
            objDto.RESPCOUGH = paramData("RESPCOUGH")
            objDto.GIABDOMEN = paramData("GIABDOMEN")
            objDto.GIBOWELSOUNDS = paramData("GIBOWELSOUNDS")
            Return ObjICUtemp.SaveCardioVascular(objDto)
        Catch ex As Exception
            ' A failed parse or a missing key ends here and reports False, the same value
            ' SaveCardioVascular itself can return.
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Does the same day-window read as GetNueroligical, from 06:00 to 05:59 the next morning, but
    ''' for cardiovascular rows. It returns one dictionary per row, with NULL columns as "" and the
    ''' sample time under CardDate and AMPM.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetCardioVascular(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim dtIcu As New DataTable
        Dim ListLineGraph As New List(Of Dictionary(Of String, String))
        Dim fromDate As Date
        Dim toDate As Date
        Try
            'Date Convertion from String(dd/MM/yyyy) format to Date
            objGen.ConvertToDate(paramData("FromDate") + " 06:00:00", fromDate, "dd/MM/yyyy HH:mm:ss")
            objGen.ConvertToDate(paramData("ToDate") + " 05:59:00", toDate, "dd/MM/yyyy HH:mm:ss")
            dtIcu = ObjICUtemp.GetCardioVascular(paramData("IPNo"), paramData("PTNo"), fromDate, toDate)
            If dtIcu.Rows.Count > 0 Then
                For Each drIcu As DataRow In dtIcu.Rows
                    Dim dicLineVal As New Dictionary(Of String, String)
                    Dim dtSample As Date
                    ' Several keys here differ from the ones SaveCardioVascular reads, for example
                    ' HEARSOUND against HSound and COLOR against Color, so a row read from this
                    ' method cannot be posted back unchanged.
                    dicLineVal.Add("COLOR", (IIf(Not IsDBNull(drIcu.Item("ICC_COLOR")), drIcu.Item("ICC_COLOR").ToString(), "")))
                    dicLineVal.Add("TEMPERATURE", (IIf(Not IsDBNull(drIcu.Item("ICC_TEMPERATURE")), drIcu.Item("ICC_TEMPERATURE").ToString(), "")))
                    dicLineVal.Add("HEARSOUND", (IIf(Not IsDBNull(drIcu.Item("ICC_HEARSOUND")), drIcu.Item("ICC_HEARSOUND").ToString(), "")))
                    dicLineVal.Add("EDEMA", (IIf(Not IsDBNull(drIcu.Item("ICC_EDEMA")), drIcu.Item("ICC_EDEMA").ToString(), "")))
                    dicLineVal.Add("RHYTHM", (IIf(Not IsDBNull(drIcu.Item("ICC_RHYTHM")), drIcu.Item("ICC_RHYTHM").ToString(), "")))
                    dicLineVal.Add("ICNSLNO", (IIf(Not IsDBNull(drIcu.Item("ICN_SLNO")), drIcu.Item("ICN_SLNO").ToString(), "")))
                    dicLineVal.Add("RESPIRATIONS", (IIf(Not IsDBNull(drIcu.Item("ICC_RESPIRATIONS")), drIcu.Item("ICC_RESPIRATIONS").ToString(), "")))
                    dicLineVal.Add("RESPBREATHSOUND", (IIf(Not IsDBNull(drIcu.Item("ICC_RESPBREATHSOUND")), drIcu.Item("ICC_RESPBREATHSOUND").ToString(), "")))
                    dicLineVal.Add("SPSPUTUM", (IIf(Not IsDBNull(drIcu.Item("ICC_RESPSPUTUM")), drIcu.Item("ICC_RESPSPUTUM").ToString(), "")))
                    dicLineVal.Add("COUGH", (IIf(Not IsDBNull(drIcu.Item("ICC_RESPCOUGH")), drIcu.Item("ICC_RESPCOUGH").ToString(), "")))
                    dicLineVal.Add("GIABDOMEN", (IIf(Not IsDBNull(drIcu.Item("ICC_GIABDOMEN")), drIcu.Item("ICC_GIABDOMEN").ToString(), "")))
                    dicLineVal.Add("GIBOWELSOUNDS", (IIf(Not IsDBNull(drIcu.Item("ICC_GIBOWELSOUNDS")), drIcu.Item("ICC_GIBOWELSOUNDS").ToString(), "")))
                    ' ICD_TIME drives both time keys; a NULL there fails the cast and turns the
                    ' whole result into Nothing.
                    dtSample = CType(drIcu.Item("ICD_TIME"), Date)
                    ' ~~~ Complete Time
                    dicLineVal.Add("CardDate", dtSample.ToString("dd/MM/yyyy HH:mm:ss"))
                    ''~~~~~ AM PM
                    dicLineVal.Add("AMPM", dtSample.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())
                    ListLineGraph.Add(dicLineVal)
                Next
            End If
            ' An empty list means the window held no rows; Nothing means an exception was logged.
            Return ListLineGraph
        Catch ex As Exception
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function
#End Region
#Region "DRAIN"
    ''' <summary>
    ''' Saves one drain record from paramData. Unlike the cardiovascular save, the keys read here
    ''' match those GetDrain returns (NASOGASTRIC, DRAIN1, DrainSLNO and the rest), so the values of
    ''' a returned row can be sent back under the same names.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveDrain(ByVal paramData As Dictionary(Of String, String)) As Boolean
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim objDto As New ICUDraindto
        Dim Date_Time As DateTime
        Dim Sample_Time As DateTime
        Try
            objGen.ConvertToDate(paramData("IcdDate"), Sample_Time, "dd/MM/yyyy")
            ' Uses the same hour slice and ":00" seconds suffix as SaveCardioVascular, so IcdTime
            ' again needs at least 13 characters.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                objGen.ConvertToDate(paramData("IcdTime") + ":00", Date_Time, "dd/MM/yyyy HH:mm:ss")
            Else
                objGen.ConvertToDate(paramData("IcdTime") + ":00", Date_Time, "dd/MM/yyyy HH:mm:ss")
            End If
            objDto.IP_NO = paramData("IpNo")
            objDto.PT_NO = paramData("PTNo")
            objDto.DO_CODE = paramData("DoCode")
            objDto.US_CODE = objGen.SignedInUserCode()
            objDto.GINASOGASTRIC = paramData("NASOGASTRIC")
            objDto.GINASOGASDRAINAGE = paramData("NASOGASDRAINAGE")
            objDto.RENALURINE = paramData("RENALURINE")
            objDto.CHESTTUBES = paramData("CHESTTUBES")
            objDto.DRAIN1 = paramData("DRAIN1")
            objDto.DRAIN2 = paramData("DRAIN2")
            objDto.ICD_DATE = Sample_Time
            objDto.ICD_TIME = Date_Time
            objDto.Drain_SLNO = paramData("DrainSLNO")
            ' The Boolean from ICUVitalSignsBLL.SaveDrain is passed straight to the client.
            Return ObjICUtemp.SaveDrain(objDto)
        Catch ex As Exception
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads drain rows for the 06:00-to-05:59 window. Its time keys reuse CardDate and AMPM, the
    ''' names GetCardioVascular uses, while the neurological and suction reads use VsdDate.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetDrain(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim dtIcu As New DataTable
        Dim ListLineGraph As New List(Of Dictionary(Of String, String))
        Dim fromDate As Date
        Dim toDate As Date
        Try
            'Date Convertion from String(dd/MM/yyyy) format to Date
            objGen.ConvertToDate(paramData("FromDate") + " 06:00:00", fromDate, "dd/MM/yyyy HH:mm:ss")
            objGen.ConvertToDate(paramData("ToDate") + " 05:59:00", toDate, "dd/MM/yyyy HH:mm:ss")
            dtIcu = ObjICUtemp.GetDrain(paramData("IPNo"), paramData("PTNo"), fromDate, toDate)
            If dtIcu.Rows.Count > 0 Then
                For Each drIcu As DataRow In dtIcu.Rows
                    Dim dicLineVal As New Dictionary(Of String, String)
                    Dim dtSample As Date
                    dicLineVal.Add("NASOGASTRIC", (IIf(Not IsDBNull(drIcu.Item("IDC_GINASOGASTRIC")), drIcu.Item("IDC_GINASOGASTRIC").ToString(), "")))
                    dicLineVal.Add("NASOGASDRAINAGE", (IIf(Not IsDBNull(drIcu.Item("IDC_GINASOGASDRAINAGE")), drIcu.Item("IDC_GINASOGASDRAINAGE").ToString(), "")))
                    dicLineVal.Add("RENALURINE", (IIf(Not IsDBNull(drIcu.Item("IDC_RENALURINE")), drIcu.Item("IDC_RENALURINE").ToString(), "")))
                    dicLineVal.Add("CHESTTUBES", (IIf(Not IsDBNull(drIcu.Item("IDC_CHESTTUBES")), drIcu.Item("IDC_CHESTTUBES").ToString(), "")))
                    dicLineVal.Add("DRAIN1", (IIf(Not IsDBNull(drIcu.Item("IDC_DRAIN1")), drIcu.Item("IDC_DRAIN1").ToString(), "")))
                    dicLineVal.Add("DRAIN2", (IIf(Not IsDBNull(drIcu.Item("IDC_DRAIN2")), drIcu.Item("IDC_DRAIN2").ToString(), "")))
                    dicLineVal.Add("DrainSLNO", (IIf(Not IsDBNull(drIcu.Item("IDN_SLNO")), drIcu.Item("IDN_SLNO").ToString(), "")))
                    ' IDD_TIME must be non-NULL for the cast to succeed; AMPM comes from index 20
                    ' of the "dd/MM/yyyy HH:mm:ss tt" text, as in GetNueroligical.
                    dtSample = CType(drIcu.Item("IDD_TIME"), Date)
                    ' ~~~ Complete Time
                    dicLineVal.Add("CardDate", dtSample.ToString("dd/MM/yyyy HH:mm:ss"))
                    ''~~~~~ AM PM
                    dicLineVal.Add("AMPM", dtSample.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())
                    ListLineGraph.Add(dicLineVal)
                Next
            End If
            Return ListLineGraph
        Catch ex As Exception
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function
#End Region

#Region "ICU Suction Management"
    ''' <summary>
    ''' Saves one suction and care record: suction, cough and breathing, positioning, mouth care and
    ''' doctor's visit. Here IcdTime carries only the hour, so the code appends both minutes and
    ''' seconds, not just seconds.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveSuction(ByVal paramData As Dictionary(Of String, String)) As Boolean
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim objDto As New ICUSuctondto
        Dim Date_Time As DateTime
        Dim Sample_Time As DateTime
        Try
            objGen.ConvertToDate(paramData("IcdDate"), Sample_Time, "dd/MM/yyyy")
            ' With IcdTime as "dd/MM/yyyy HH", index 11 is the hour. Hour "00" is stored as
            ' 00:01:00 and any other hour as HH:00:00; for example, hour 14 gives 14:00:00.
            ' Because the read window starts at 06:00, a 00:01 entry falls in the charting day
            ' that began the previous morning.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                objGen.ConvertToDate(paramData("IcdTime") + ":01:00", Date_Time, "dd/MM/yyyy HH:mm:ss")
            Else
                objGen.ConvertToDate(paramData("IcdTime") + ":00:00", Date_Time, "dd/MM/yyyy HH:mm:ss")
            End If
            objDto.IP_NO = paramData("IpNo")
            objDto.PT_NO = paramData("PTNo")
            objDto.DO_CODE = paramData("DoCode")
            objDto.US_CODE = objGen.SignedInUserCode()
            objDto.Suction = paramData("Suction")
            objDto.CoughBreath = paramData("CoughBreath")
            objDto.Positioning = paramData("Positioning")
            objDto.MouthCare = paramData("MouthCare")
            objDto.MDVisit = paramData("MDVisit")
            objDto.ICD_DATE = Sample_Time
            objDto.ICD_TIME = Date_Time
            objDto.Suction_SLNO = paramData("SuctionSLNO")
            ' The DTO goes to SaveICUSuction, and its Boolean result is returned as is.
            Return ObjICUtemp.SaveICUSuction(objDto)
        Catch ex As Exception
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads suction rows for the 06:00-to-05:59 window. A NULL care flag is returned as "N" rather
    ''' than "", while SuctionSLNO still falls back to "".
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetICUSuction(ByVal paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
        Dim objGen As New GenFunction
        Dim ObjICUtemp As New ICUVitalSignsBLL
        Dim dtIcu As New DataTable
        Dim ListLineGraph As New List(Of Dictionary(Of String, String))
        Dim fromDate As Date
        Dim toDate As Date
        Try
            'Date Convertion from String(dd/MM/yyyy) format to Date
            objGen.ConvertToDate(paramData("FromDate") + " 06:00:00", fromDate, "dd/MM/yyyy HH:mm:ss")
            objGen.ConvertToDate(paramData("ToDate") + " 05:59:00", toDate, "dd/MM/yyyy HH:mm:ss")
            dtIcu = ObjICUtemp.GetICUSuction(paramData("IPNo"), paramData("PTNo"), fromDate, toDate)
            If dtIcu.Rows.Count > 0 Then
                For Each drIcu As DataRow In dtIcu.Rows
                    Dim dicLineVal As New Dictionary(Of String, String)
                    Dim dtSample As Date
                    ' CoughBreath is read from ISC_COUGH and MDVisit from ISC_VISITSTATUS. These
                    ' keys match the ones SaveSuction reads, so a returned row can go back under
                    ' the same names.
                    dicLineVal.Add("Suction", (IIf(Not IsDBNull(drIcu.Item("ISC_SUCTION")), drIcu.Item("ISC_SUCTION").ToString(), "N")))
                    dicLineVal.Add("CoughBreath", (IIf(Not IsDBNull(drIcu.Item("ISC_COUGH")), drIcu.Item("ISC_COUGH").ToString(), "N")))
                    dicLineVal.Add("Positioning", (IIf(Not IsDBNull(drIcu.Item("ISC_POSITIONING")), drIcu.Item("ISC_POSITIONING").ToString(), "N")))
                    dicLineVal.Add("MouthCare", (IIf(Not IsDBNull(drIcu.Item("ISC_MOUTHCARE")), drIcu.Item("ISC_MOUTHCARE").ToString(), "N")))
                    dicLineVal.Add("MDVisit", (IIf(Not IsDBNull(drIcu.Item("ISC_VISITSTATUS")), drIcu.Item("ISC_VISITSTATUS").ToString(), "N")))
                    dicLineVal.Add("SuctionSLNO", (IIf(Not IsDBNull(drIcu.Item("ISN_SLNO")), drIcu.Item("ISN_SLNO").ToString(), "")))
                    ' ISD_TIME fills VsdDate and AMPM the same way as in GetNueroligical, and a
                    ' NULL time makes the whole call return Nothing.
                    dtSample = CType(drIcu.Item("ISD_TIME"), Date)
                    ' ~~~ Complete Time
                    dicLineVal.Add("VsdDate", dtSample.ToString("dd/MM/yyyy HH:mm:ss"))
                    ''~~~~~ AM PM
                    dicLineVal.Add("AMPM", dtSample.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())
                    ListLineGraph.Add(dicLineVal)
                Next
            End If
            Return ListLineGraph
        Catch ex As Exception
            ' Only the caller's Nothing and this log entry show that something failed; rows
            ' already built are dropped, not returned in part.
            objGen.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function
#End Region

End Class
