Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>
    ''' The entries of the ICU flow sheet. Every Get… answers the rows of an admission whose time
    ''' lies in the window given (a chart day runs 06:00 to 05:59 the next day), ordered by time.
    ''' Every Save… stores its entries and answers True, False where a row could not be stored; an
    ''' entry without a serial is inserted, one with the serial that a Get… answered updates that row.
    ''' </summary>
    Public Class ICUVitalSignsBLL

#Region "Vital signs, medications, intake and output"
        ''' <summary>Stores the vitals entries of an hour; vitalType tells who charted them ("N": the nurse).</summary>
        Public Function SaveNSVitalSigns(ByVal vitals As List(Of ICUVitalSignsDto), ByVal vitalType As String) As Boolean
            Return SaveRows("icu_vitals", "vt_slno", vitals.Select(Function(v) New Dictionary(Of String, Object) From {
                {"vt_slno", v.VTSLNO}, {"ip_no", v.IpNo}, {"do_code", v.DoCode}, {"us_code", v.UserCode}, {"mh_code", v.MultiHospitalCode},
                {"vtc_type", vitalType}, {"vtd_date", If(v.haveDate, v.VitalDate, Date.Now)}, {"vtn_sbp", v.SBP}, {"vtn_dbp", v.DBP},
                {"vtn_pulse", v.Pulse}, {"vtn_respiration", v.Respiration}, {"vtn_temprature", v.Temperatue}, {"vtn_spo2", v.SPO2}, {"vtn_cvp", v.CVP}}))
        End Function

        Public Function GetVitalSigns(ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_vitals", "vtd_date", ipNo, fromDate, toDate)
        End Function

        ''' <summary>Stores the items given in an hour; SLNO keeps each item's line in the list.</summary>
        Public Function SaveICUMedications(ByVal items As List(Of ICUMedicationDto)) As Boolean
            Return SaveRows("icu_medication", "imn_slno", items.Select(Function(m, i) Entry(m, "imn_slno", m.Medication_SLNO,
                "slno", i + 1, "idd_time", m.ICD_TIME, "it_no", m.ItemNo, "imn_qty", m.ItemQty)))
        End Function

        Public Function GetICUMedications(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetTable("SELECT m.*, i.itc_desc AS item FROM icu_medication m LEFT JOIN item_master i ON i.it_no = m.it_no " &
                "WHERE m.ip_no = @p0 AND m.idd_time BETWEEN @p1 AND @p2 ORDER BY m.idd_time, m.slno", ipNo, fromDate, toDate)
        End Function

        ''' <summary>Stores the lines of an hour's intake and output (SLNO keeps each line's place) and the day's totals.</summary>
        Public Function SaveICUIntakeOutput(ByVal lines As List(Of ICUIntakeOutputDto), ByVal totals As ICUInOutSumDto) As Boolean
            Return SaveRows("icu_intake", "inslno", lines.Select(Function(l, i) Entry(l, "inslno", l.InSlNO, "slno", i + 1, "intime", l.ICD_TIME,
                "item_oth", l.INOthCode, "value_oth", l.InOthValue, "out_othitem", l.OutOthCode, "out_othvalue", l.OutOthValue,
                "out_urine", l.Urine, "out_ngt", l.Nasogastric))) AndAlso
                SaveRows("icu_inout_sum", "", {New Dictionary(Of String, Object) From {{"ip_no", totals.IP_NO}, {"icd_date", totals.ICD_DATE},
                    {"inothsum", totals.INOthSum}, {"urinesum", totals.UrineSum}, {"outothsum", totals.OutOthSum}, {"nasogastricsum", totals.NasogastricSum}}},
                    "ip_no, icd_date")
        End Function

        Public Function GetICUIntake(ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_intake", "intime", ipNo, fromDate, toDate)
        End Function

        ''' <summary>The item master: the items that can be charted as given, with their names.</summary>
        Public Function ICUOtherItemCode(ByVal paramData As Dictionary(Of String, String)) As DataTable
            Return GetTable("SELECT it_no, itc_desc AS item FROM item_master ORDER BY itc_desc")
        End Function
#End Region

#Region "Helpers"
        ''' <summary>
        ''' The row of a chart entry: its serial, admission, patient, doctor, user and chart day, then
        ''' the pairs of column name and value given.
        ''' </summary>
        Private Shared Function Entry(ByVal dto As ICUChartEntryDto, ByVal serialColumn As String, ByVal serial As String, ByVal ParamArray columnsAndValues As Object()) As Dictionary(Of String, Object)
            Dim row As New Dictionary(Of String, Object) From {{serialColumn, serial}, {"ip_no", dto.IP_NO}, {"pt_no", dto.PT_NO},
                {"do_code", dto.DO_CODE}, {"us_code", dto.US_CODE}, {"icd_date", dto.ICD_DATE}}
            For i As Integer = 0 To columnsAndValues.Length - 1 Step 2
                row.Add(CStr(columnsAndValues(i)), columnsAndValues(i + 1))
            Next
            Return row
        End Function

        Private Shared Function SaveEntry(ByVal table As String, ByVal serialColumn As String, ByVal serial As String, ByVal dto As ICUChartEntryDto, ByVal ParamArray columnsAndValues As Object()) As Boolean
            Return SaveRows(table, serialColumn, {Entry(dto, serialColumn, serial, columnsAndValues)})
        End Function

        Private Shared Function GetEntries(ByVal table As String, ByVal timeColumn As String, ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetTable("SELECT * FROM " & table & " WHERE ip_no = @p0 AND " & timeColumn & " BETWEEN @p1 AND @p2 ORDER BY " & timeColumn, ipNo, fromDate, toDate)
        End Function
#End Region

    End Class

End Namespace
