Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core
Imports System.Web
Imports System.IO
Imports System.Web.Services

Partial Public Class NS_ICUChart
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Saves one hour's medications and fluids. Itemno, ItemQty and MedicationSLNO are parallel
    ''' comma lists, and each position after the first becomes one ICUMedicationDto sharing the same
    ''' admission, doctor, user, date and hour. The full list goes to the BLL in one call.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUMedicationsFluids(paramData As Dictionary(Of String, String)) As Boolean
        Dim genFun As New GenFunction()
        Dim icdtime As DateTime
        Dim icddate As DateTime
        Dim vitalsignsbll As New ICUVitalSignsBLL()
        Dim lstIcuMedication As New List(Of ICUMedicationDto)
        Dim i As Integer
        Try
            genFun.ConvertToDate(paramData("IcdDate"), icddate, "dd/MM/yyyy")
            ' IcdTime must look like "dd/MM/yyyy HH", so characters 11 and 12 are the hour. Hour
            ' "00" is stored as 00:01:00, while hour "14" becomes 14:00:00. A string shorter than
            ' 13 characters throws and returns False.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                genFun.ConvertToDate(paramData("IcdTime") + ":01:00", icdtime, "dd/MM/yyyy HH:mm:ss")
            Else
                genFun.ConvertToDate(paramData("IcdTime") + ":00:00", icdtime, "dd/MM/yyyy HH:mm:ss")
            End If

            Dim medicationNoData As String()
            ' Splitting on "," keeps empty entries, so ",12,15" yields three elements, the first
            ' of them empty.
            medicationNoData = paramData("Itemno").Split(",")

            Dim medicationQtyData As String()
            medicationQtyData = paramData("ItemQty").Split(",")

            Dim MedicationSLNO As String()
            MedicationSLNO = paramData("MedicationSLNO").Split(",")

            ' Index 0 is skipped, so the lists are expected to start with a comma: for ",12,15",
            ' items 12 and 15 are saved. A list with no comma never enters the loop, and an empty
            ' list is sent to the BLL.
            For i = 1 To medicationNoData.Length - 1
                Dim objlstIcuMedication As New Cylaza.Mediware.CAS.Core.ICUMedicationDto

                objlstIcuMedication.IP_NO = paramData("IpNo")
                objlstIcuMedication.PT_NO = paramData("PTNo")
                objlstIcuMedication.DO_CODE = paramData("DoCode")
                objlstIcuMedication.US_CODE = genFun.SignedInUserCode()

                ' The three arrays are read at the same index. If ItemQty or MedicationSLNO has
                ' fewer entries than Itemno, the index throws; nothing is saved, because the save
                ' call comes only after the loop.
                objlstIcuMedication.ItemNo = medicationNoData(i)
                ' CDec parses with the current culture and throws on an empty or non-numeric
                ' quantity, which also ends as False.
                objlstIcuMedication.ItemQty = CDec(medicationQtyData(i))

                objlstIcuMedication.ICD_DATE = icddate
                objlstIcuMedication.ICD_TIME = icdtime
                objlstIcuMedication.Medication_SLNO = MedicationSLNO(i)

                lstIcuMedication.Add(objlstIcuMedication)
            Next

            ' One BLL call receives every row, so the rows of one request are handed over together
            ' rather than one at a time.
            Return vitalsignsbll.SaveICUMedications(lstIcuMedication)
        Catch ex As Exception
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads medication and fluid entries for the 06:00 to 05:59 window and returns one dictionary
    ''' per row with display keys. The list is empty when no rows match, and Nothing on any
    ''' exception.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetICUMedicationsFluids(paramData As Dictionary(Of String, String)) As System.Collections.Generic.List(Of System.Collections.Generic.Dictionary(Of String, String))

        Dim genFun As New GenFunction()
        Dim fromDate As DateTime
        Dim vitalsignsbll As New ICUVitalSignsBLL()
        Dim dtICUFluids As New DataTable
        Dim toDate As DateTime
        Dim lstTableData As New List(Of Dictionary(Of String, String))

        Try

            ' Appending 06:00:00 and 05:59:00 before parsing gives the same charting-day window as
            ' GetPainAssessment.
            genFun.ConvertToDate(paramData("FromDate") + " 06:00:00", fromDate, "dd/MM/yyyy HH:mm:ss")
            genFun.ConvertToDate(paramData("ToDate") + " 05:59:00", toDate, "dd/MM/yyyy HH:mm:ss")

            ' Unlike GetICUIntake, this query filters by both IPNo and PTNo.
            dtICUFluids = vitalsignsbll.GetICUMedications(paramData("IPNo"), paramData("PTNo"), fromDate, toDate)
            If dtICUFluids.Rows.Count > 0 Then
                For Each drICUFluid As DataRow In dtICUFluids.Rows

                    Dim TableData As New Dictionary(Of String, String)
                    TableData.Add("Itno", IIf(Not IsDBNull(drICUFluid("IT_NO")), drICUFluid("IT_NO").ToString(), ""))
                    TableData.Add("Item", IIf(Not IsDBNull(drICUFluid("ITEM")), drICUFluid("ITEM").ToString(), ""))
                    TableData.Add("ItemQty", IIf(Not IsDBNull(drICUFluid("IMN_QTY")), drICUFluid("IMN_QTY").ToString(), ""))
                    TableData.Add("Order", IIf(Not IsDBNull(drICUFluid("SLNO")), drICUFluid("SLNO").ToString(), ""))
                    TableData.Add("IPNSLNO", IIf(Not IsDBNull(drICUFluid("IMN_SLNO")), drICUFluid("IMN_SLNO").ToString(), ""))
                    Dim CardDate As DateTime
                    ' IDD_TIME has no null check: a null value makes CType throw, the whole list
                    ' is lost and Nothing is returned.
                    CardDate = CType(drICUFluid("IDD_TIME"), DateTime)
                    ' CardDate is 24-hour text, so 14:30:00 stays "14:30:00".
                    TableData.Add("CardDate", CardDate.ToString("dd/MM/yyyy HH:mm:ss"))
                    ' In "dd/MM/yyyy HH:mm:ss tt" the designator starts at character 20, after ten
                    ' date characters, a space, eight time characters and a space, so 14:30:00
                    ' gives "PM". This holds only where the date separator is one character and
                    ' the designators are two characters long.
                    TableData.Add("AMPM", CardDate.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())
                    lstTableData.Add(TableData)
                Next
            End If
            Return lstTableData
        Catch ex As Exception
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Saves one hour's intake and output as two ICUIntakeOutputDto rows plus an ICUInOutSumDto of
    ''' totals, all handed to the BLL in one call. Any missing key or parse failure returns False.
    ''' </summary>
    <WebMethod()>
    Public Shared Function SaveICUIntakeOutput(paramData As Dictionary(Of String, String)) As Boolean
        Dim genFun As New GenFunction()
        Dim icdtime As DateTime
        Dim icddate As DateTime
        Dim vitalsignsbll As New ICUVitalSignsBLL()
        Dim lsticuIntakeOutputDto As New List(Of ICUIntakeOutputDto)
        Dim objOutIn As New ICUInOutSumDto
        Try
            genFun.ConvertToDate(paramData("IcdDate"), icddate, "dd/MM/yyyy")
            ' Hour parsing is the same as in SaveICUMedicationsFluids: hour 00 is stored one
            ' minute past midnight.
            If paramData("IcdTime").Substring(11, 2) = "00" Then
                genFun.ConvertToDate(paramData("IcdTime") + ":01:00", icdtime, "dd/MM/yyyy HH:mm:ss")
            Else
                genFun.ConvertToDate(paramData("IcdTime") + ":00:00", icdtime, "dd/MM/yyyy HH:mm:ss")
            End If

            ' The first row pairs IV hourly intake with chest-tube output and also carries urine
            ' and nasogastric output. The second pairs tube feeding with stool and does not set
            ' Urine or Nasogastric.
            Dim objlsticuIntakeOutputDto As New Cylaza.Mediware.CAS.Core.ICUIntakeOutputDto()
            Dim objlsticuIntakeOutputDto2 As New Cylaza.Mediware.CAS.Core.ICUIntakeOutputDto()
            objlsticuIntakeOutputDto.IP_NO = paramData("IpNo")
            objlsticuIntakeOutputDto.PT_NO = paramData("PTNo")
            objlsticuIntakeOutputDto.DO_CODE = paramData("DoCode")
            objlsticuIntakeOutputDto.US_CODE = genFun.SignedInUserCode()
            objlsticuIntakeOutputDto.INOthCode = paramData("IVhourCode")
            ' Each CDec here throws on an empty string, so the client must send "0" rather than a
            ' blank for an unused field, or the whole save returns False.
            objlsticuIntakeOutputDto.InOthValue = CDec(paramData("IVhourlow"))
            objlsticuIntakeOutputDto.OutOthCode = paramData("ChestTubeCode")
            objlsticuIntakeOutputDto.OutOthValue = CDec(paramData("ChestTube"))
            objlsticuIntakeOutputDto.Urine = CDec(paramData("Urine"))
            objlsticuIntakeOutputDto.Nasogastric = CDec(paramData("Nasogastric"))
            objlsticuIntakeOutputDto.ICD_DATE = icddate
            objlsticuIntakeOutputDto.ICD_TIME = icdtime
            ' InSlNO is read from IVhourInSlno for this row and from TfeedingInSlno for the second
            ' row.
            objlsticuIntakeOutputDto.InSlNO = paramData("IVhourInSlno")
            lsticuIntakeOutputDto.Add(objlsticuIntakeOutputDto)

            objlsticuIntakeOutputDto2.IP_NO = paramData("IpNo")
            objlsticuIntakeOutputDto2.PT_NO = paramData("PTNo")
            objlsticuIntakeOutputDto2.DO_CODE = paramData("DoCode")
            objlsticuIntakeOutputDto2.US_CODE = genFun.SignedInUserCode()
            objlsticuIntakeOutputDto2.INOthCode = paramData("TubeFeedCode")
            objlsticuIntakeOutputDto2.InOthValue = CDec(paramData("TubeFeeding"))
            objlsticuIntakeOutputDto2.OutOthCode = paramData("StoolCode")
            objlsticuIntakeOutputDto2.OutOthValue = CDec(paramData("Stool"))
            objlsticuIntakeOutputDto2.ICD_DATE = icddate
            objlsticuIntakeOutputDto2.ICD_TIME = icdtime
            objlsticuIntakeOutputDto2.InSlNO = paramData("TfeedingInSlno")
            lsticuIntakeOutputDto.Add(objlsticuIntakeOutputDto2)

            ' The summary gets only the IP number and date as keys; no patient number, time or
            ' user code is set here. Inother and OutOther are assigned without CDec, while
            ' OutUrine and OutNgt go through it.
            objOutIn.IP_NO = paramData("IpNo")
            objOutIn.ICD_DATE = icddate
            objOutIn.INOthSum = paramData("Inother")
            objOutIn.UrineSum = CDec(paramData("OutUrine"))
            objOutIn.OutOthSum = paramData("OutOther")
            objOutIn.NasogastricSum = CDec(paramData("OutNgt"))

            Return vitalsignsbll.SaveICUIntakeOutput(lsticuIntakeOutputDto, objOutIn)
        Catch ex As Exception
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same window and the same row mapping as GetICUMedicationsFluids, over intake and
    ''' output rows. The query takes only IPNo, and INTIME supplies CardDate and AMPM the same way,
    ''' throwing if it is null.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetICUIntake(paramData As Dictionary(Of String, String)) As System.Collections.Generic.List(Of System.Collections.Generic.Dictionary(Of String, String))

        Dim genFun As New GenFunction()
        Dim fromDate As DateTime
        Dim vitalsignsbll As New ICUVitalSignsBLL()
        Dim dtICUFluids As New DataTable
        Dim toDate As DateTime
        Dim lstTableData As New List(Of Dictionary(Of String, String))

        Try

            genFun.ConvertToDate(paramData("FromDate") + " 06:00:00", fromDate, "dd/MM/yyyy HH:mm:ss")
            genFun.ConvertToDate(paramData("ToDate") + " 05:59:00", toDate, "dd/MM/yyyy HH:mm:ss")

            dtICUFluids = vitalsignsbll.GetICUIntake(paramData("IPNo"), fromDate, toDate)
            If dtICUFluids.Rows.Count > 0 Then
                For Each drICUFluid As DataRow In dtICUFluids.Rows

                    Dim TableData As New Dictionary(Of String, String)
                    TableData.Add("ITEMOTH", IIf(Not IsDBNull(drICUFluid("ITEM_OTH")), drICUFluid("ITEM_OTH").ToString(), ""))
                    TableData.Add("VALUEOTH", IIf(Not IsDBNull(drICUFluid("VALUE_OTH")), drICUFluid("VALUE_OTH").ToString(), ""))
                    TableData.Add("OUT_NGT", IIf(Not IsDBNull(drICUFluid("OUT_NGT")), drICUFluid("OUT_NGT").ToString(), ""))
                    TableData.Add("OUTURINE", IIf(Not IsDBNull(drICUFluid("OUT_URINE")), drICUFluid("OUT_URINE").ToString(), ""))
                    TableData.Add("OUTOTHITEM", IIf(Not IsDBNull(drICUFluid("OUT_OTHITEM")), drICUFluid("OUT_OTHITEM").ToString(), ""))
                    TableData.Add("OUTOTHVALUE", IIf(Not IsDBNull(drICUFluid("OUT_OTHVALUE")), drICUFluid("OUT_OTHVALUE").ToString(), ""))
                    TableData.Add("SLNO", IIf(Not IsDBNull(drICUFluid("SLNO")), drICUFluid("SLNO").ToString(), ""))
                    TableData.Add("INSLNO", IIf(Not IsDBNull(drICUFluid("INSLNO")), drICUFluid("INSLNO").ToString(), ""))
                    Dim CardDate As DateTime
                    CardDate = CType(drICUFluid("INTIME"), DateTime)
                    TableData.Add("CardDate", CardDate.ToString("dd/MM/yyyy HH:mm:ss"))
                    TableData.Add("AMPM", CardDate.ToString("dd/MM/yyyy HH:mm:ss tt").Substring(20, 2).ToUpper())
                    lstTableData.Add(TableData)
                Next
            End If
            Return lstTableData
        Catch ex As Exception
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Passes paramData unchanged to the BLL and maps each row to ItemCode and Item. The same IT_NO
    ''' column is returned here as ItemCode but as Itno by GetICUMedicationsFluids.
    ''' </summary>
    <WebMethod()>
    Public Shared Function GetICUOtherItemcode(paramData As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))

        Dim genFun As New GenFunction()
        Dim vitalsignsbll As New ICUVitalSignsBLL()
        Dim dtICUFluids As New DataTable
        Dim lstTableData As New List(Of Dictionary(Of String, String))
        Try
            dtICUFluids = vitalsignsbll.ICUOtherItemCode(paramData)
            If dtICUFluids.Rows.Count > 0 Then
                For Each drICUFluid As DataRow In dtICUFluids.Rows
                    Dim TableData As New Dictionary(Of String, String)
                    TableData.Add("ItemCode", IIf(Not IsDBNull(drICUFluid("IT_NO")), drICUFluid("IT_NO").ToString(), ""))
                    TableData.Add("Item", IIf(Not IsDBNull(drICUFluid("ITEM")), drICUFluid("ITEM").ToString(), ""))
                    lstTableData.Add(TableData)
                Next
            End If
            Return lstTableData
        Catch ex As Exception
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the hospital header HTML from the hospital table and places it in divHospitalname.
    ''' Any exception is logged and leaves the div unchanged.
    ''' </summary>
    Private Sub LoadHospitalData()
        Try
            Dim sb As New System.Text.StringBuilder
            Dim patientbll As New PatientBLL()
            Dim dtHospital As New DataTable
            Dim hospitalbll As New HospitalBLL()
            Dim dt As New DataTable
            Dim html As String = ""
            Dim Pth As String
            Dim file As System.IO.FileInfo
            Dim sr As StreamReader
            Dim strReadLine As String = ""
            Dim bllip As New InPatientBLL()
            Dim drucode As String = ""
            Dim dtDoctorCode As New DataTable
            Dim doctorsbll As New DoctorBLL
            Dim genFun As New GenFunction()
            ' The Html folder is found under the application root, and this file is read before
            ' the header is built, so if the file cannot be opened the method stops here and no
            ' header is set.
            Pth = Server.MapPath("~") + "\Html\"
            file = New System.IO.FileInfo(Pth + "IpTreatmentSummary.html")
            sr = file.OpenText()
            html = Server.HtmlDecode(sr.ReadToEnd())
            sr.Close()
            ' Only Rows(0) is used; an empty table throws, and the exception is logged.
            dtHospital = hospitalbll.RetrieveAsDt()
            sb.Append("   <div style='float: left;width: 8%;margin-left: 2%;'>")
            sb.Append("    <img src='../img/HospitalLogo.png' width='74' height='87'>")
            sb.Append("    </div>")
            sb.Append("   <div style='width:82%'>")
            sb.Append("    <h1 style='font-size: 20px;'>")
            ' Each part is appended only when it is not null. Address parts one to three are
            ' followed by commas and part four is not; the phone number starts a new line.
            If Not IsDBNull(dtHospital.Rows(0)("HospitalName")) Then
                sb.Append("    " & dtHospital.Rows(0)("HospitalName") & "            </h1>")
            End If
            If Not IsDBNull(dtHospital.Rows(0)("HospitalAddress1")) Then
                sb.Append("  <span style='font-size: 14px;'>" & dtHospital.Rows(0)("HospitalAddress1") & ",")
            End If
            If Not IsDBNull(dtHospital.Rows(0)("HospitalAddress2")) Then
                sb.Append(" " & dtHospital.Rows(0)("HospitalAddress2") & ",")
            End If
            If Not IsDBNull(dtHospital.Rows(0)("HospitalAddress3")) Then
                sb.Append(" " & dtHospital.Rows(0)("HospitalAddress3") & "             ,")
            End If
            If Not IsDBNull(dtHospital.Rows(0)("HospitalAddress4")) Then
                sb.Append("" & dtHospital.Rows(0)("HospitalAddress4") & "  ")
            End If
            If Not IsDBNull(dtHospital.Rows(0)("HospitalPhone")) Then
                sb.Append(" <br>Phone : " & dtHospital.Rows(0)("HospitalPhone") & "</span> ")
            End If
            sb.Append(" </div>")
            divHospitalname.InnerHtml = sb.ToString()
        Catch ex As Exception
            Dim genFun As New GenFunction()
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the patient details table from GetPatientDataForAdmissionPrint and GetInPatientInfo
    ''' and writes it into divPatientDetails. Any exception is logged and leaves the div unchanged.
    ''' </summary>
    Private Sub GenarateIpPatientInfo()
        Dim ipno As New DataTable
        Dim bllip As New InPatientBLL()
        Dim age As String = ""
        Dim genFun As New GenFunction()
        Dim dtPatient As New DataTable
        Dim strHTML As String = ""
        Dim bllinpatient As New InPatientBLL
        Dim dtip As New DataTable

        Try
            ' Request("IPNO") searches the query string, form, cookies and server variables. The
            ' address lookup below reads Request.QueryString("IPNO") only, so IPNO must be in the
            ' query string for the table to be built.
            dtPatient = bllip.GetPatientDataForAdmissionPrint(Request("IPNO"))
            strHTML = ""

            strHTML += "<table width='80%' style='margin-left: 8%;'>"

            strHTML += "<tr >"
            strHTML += "<td style='text-align: left;' bgcolor='#F5F5F5'>Patient ID</td>"
            ' The patient ID shown is the HTML-encoded PT_NO request value, not a value from the
            ' query result.
            strHTML += "<td style='text-align: left;' class='PatientDetails'><strong>" & HttpUtility.HtmlEncode(Request("PT_NO")) & "</strong></td>"
            strHTML += "<td style='text-align: left;' bgcolor='#F5F5F5'>Gender / Age</td>"

            ' Age is the sex, a slash, then each nonzero part; Val yields 0 for non-numeric text.
            ' Sex "M" with 45 years, 0 months and 3 days gives "M/45Years 3Days ".
            age = dtPatient.Rows(0)("ptc_Sex").ToString() & "/"
            If Val(dtPatient.Rows(0)("ptn_YearAge").ToString()) > 0 Then
                age = age & dtPatient.Rows(0)("ptn_YearAge").ToString() & "Years "
            End If
            If Val(dtPatient.Rows(0)("ptn_MonthAge").ToString()) > 0 Then
                age = age & dtPatient.Rows(0)("ptn_MonthAge").ToString() & "Months "
            End If
            If Val(dtPatient.Rows(0)("ptn_Dayage").ToString()) > 0 Then
                age = age & dtPatient.Rows(0)("ptn_Dayage").ToString() & "Days "
            End If
            strHTML += "<td style='text-align: left;' class='PatientDetails'><strong> " & HttpUtility.HtmlEncode(age) & "</strong></td>"

            strHTML += "</tr>"

            strHTML += "<tr>"
            strHTML += "<td style='text-align: left;' width='10%' bgcolor='#F5F5F5'>Patient Name</td>"
            If Not IsDBNull(dtPatient.Rows(0)("PatientName")) Then

                ' The name is converted to proper case, then HTML-encoded.
                strHTML += "<td style='text-align: left;' width='37%' class='PatientDetails'><strong>" & HttpUtility.HtmlEncode(StrConv(dtPatient.Rows(0)("PatientName").ToString(), VbStrConv.ProperCase)) & "</strong></td>"
            Else
                strHTML += "<td width='37%'><strong></strong></td>"
            End If
            strHTML += "<td style='text-align: left;' bgcolor='#F5F5F5'>DOB</td>"
            If Not IsDBNull(dtPatient.Rows(0)("PTD_DOB")) Then
                ' DOB goes through ToString and CDate, so it is parsed with the current culture
                ' before GetDateString receives the dd/MM/yyyy pattern.
                strHTML += " <td style='text-align: left;' class='PatientDetails'><strong>" & genFun.GetDateString(CDate(dtPatient.Rows(0)("PTD_DOB").ToString()), "dd/MM/yyyy") & "</strong></td>"
            Else
                strHTML += " <td><strong></strong></td>"
            End If

            strHTML += "</tr>"


            strHTML += " <tr>"
            strHTML += "<td style='text-align: left;' bgcolor='#F5F5F5' class='style1'>Address</td>"
            ' Calling ToString on a missing QueryString value throws. The exception is caught, and
            ' the table is left unset.
            dtip = bllinpatient.GetInPatientInfo(Request.QueryString("IPNO").ToString())

            If Not IsDBNull(dtip.Rows(0)("address1")) Then
                strHTML += " <td style='text-align: left;' class='PatientDetails'><strong>" & HttpUtility.HtmlEncode(dtip.Rows(0)("address1").ToString()) & "</strong></td>"
            Else
                strHTML += " <td><strong></strong></td>"
            End If
            strHTML += "<td style='text-align: left;' bgcolor='#F5F5F5'>Admit Date</td>"

            If Not IsDBNull(dtPatient.Rows(0)("AdmitDate")) Then
                strHTML += "<td style='text-align: left;' class='PatientDetails'><strong>" & genFun.GetDateString(CDate(dtPatient.Rows(0)("AdmitDate")), "dd/MM/yyyy hh:mm:ss tt") & "</strong></td>"
            Else
                strHTML += "<td><strong></strong></td>"
            End If

            strHTML += "</tr>"

            strHTML += " <tr>"
            ' Address lines two and three each get a row with an empty label cell and two empty
            ' trailing cells, so every row keeps four columns.
            strHTML += "<td bgcolor='#F5F5F5' class='style1'></td>"
            If Not IsDBNull(dtip.Rows(0)("address2")) Then
                strHTML += "<td style='text-align: left;' class='PatientDetails'><strong>" & HttpUtility.HtmlEncode(dtip.Rows(0)("address2").ToString()) & "</strong></td>"
            Else
                strHTML += "<td><strong></strong></td>"
            End If
            strHTML += "<td><strong></strong></td><td><strong></strong></td>"

            strHTML += "</tr>"


            strHTML += "<tr>"
            strHTML += "<td bgcolor='#F5F5F5' class='style1'></td>"
            If Not IsDBNull(dtip.Rows(0)("address3")) Then
                strHTML += "<td style='text-align: left;' class='PatientDetails'><strong>" & HttpUtility.HtmlEncode(dtip.Rows(0)("address3").ToString()) & "</strong></td>"
            Else
                strHTML += "<td><strong></strong></td>"
            End If
            strHTML += "<td><strong></strong></td><td><strong></strong></td>"


            strHTML += "</tr>"

            strHTML += "</table>"

            ' The div is set only after the whole table is built, so a failure partway through
            ' shows nothing new.
            divPatientDetails.InnerHtml = strHTML.ToString()
        Catch ex As Exception
            genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

End Class
