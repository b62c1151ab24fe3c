Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>
    ''' The entries of the ICU flow sheet. Every Get… answers the rows of an admission whose time
    ''' lies in the window given (a chart day runs 06:00 to 05:59 the next day), ordered by time.
    ''' Every Save… stores its entries and answers True, False where a row could not be stored; an
    ''' entry without a serial is inserted, one with the serial that a Get… answered updates that row.
    ''' </summary>
    Public Class ICUVitalSignsBLL

#Region "Vital signs, medications, intake and output"
        ''' <summary>Stores the vitals entries of an hour with the kind of entry the caller names (the flow sheet's is "N").</summary>
        Public Function SaveNSVitalSigns(ByVal vitals As List(Of ICUVitalSignsDto), ByVal vitalType As String) As Boolean
            ' Vitals rows are built here rather than through Entry, so they carry mh_code and the
            ' kind of entry but no patient number or chart day. An entry whose haveDate is False
            ' is stamped with the server's time at the moment of saving, so it falls in whatever
            ' window holds that moment. All the entries given share one transaction: if any of
            ' them updates no row, none is kept.
            Return SaveRows("icu_vitals", "vt_slno", vitals.Select(Function(v) New Dictionary(Of String, Object) From {
                {"vt_slno", v.VTSLNO}, {"ip_no", v.IpNo}, {"do_code", v.DoCode}, {"us_code", v.UserCode}, {"mh_code", v.MultiHospitalCode},
                {"vtc_type", vitalType}, {"vtd_date", If(v.haveDate, v.VitalDate, Date.Now)}, {"vtn_sbp", v.SBP}, {"vtn_dbp", v.DBP},
                {"vtn_pulse", v.Pulse}, {"vtn_respiration", v.Respiration}, {"vtn_temprature", v.Temperatue}, {"vtn_spo2", v.SPO2}, {"vtn_cvp", v.CVP}}))
        End Function

        Public Function GetVitalSigns(ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' BETWEEN includes both ends, so with a window of 06:00 to 05:59:00 the next day an
            ' entry stamped exactly 05:59:00 is returned, while one at 05:59:30 is not.
            Return GetEntries("icu_vitals", "vtd_date", ipNo, fromDate, toDate)
        End Function

        ''' <summary>Stores the items given in an hour; SLNO keeps each item's line in the list.</summary>
        Public Function SaveICUMedications(ByVal items As List(Of ICUMedicationDto)) As Boolean
            ' Each item's slno is its position plus one, so the third item of the list is stored
            ' with slno 3. An item sent back with its serial also has its slno rewritten to its
            ' place in this list. All the items share one transaction.
            Return SaveRows("icu_medication", "imn_slno", items.Select(Function(m, i) Entry(m, "imn_slno", m.Medication_SLNO,
                "slno", i + 1, "idd_time", m.ICD_TIME, "it_no", m.ItemNo, "imn_qty", m.ItemQty)))
        End Function

        Public Function GetICUMedications(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' The LEFT JOIN keeps an item that has no master row, with its item column null.
            ' Sorting by slno after time keeps the items of one hour in the order they were
            ' listed.
            Return GetTable("SELECT m.*, i.itc_desc AS item FROM icu_medication m LEFT JOIN item_master i ON i.it_no = m.it_no " &
                "WHERE m.ip_no = @p0 AND m.idd_time BETWEEN @p1 AND @p2 ORDER BY m.idd_time, m.slno", ipNo, fromDate, toDate)
        End Function

        ''' <summary>Stores the lines of an hour's intake and output (SLNO keeps each line's place) and the day's totals.</summary>
        Public Function SaveICUIntakeOutput(ByVal lines As List(Of ICUIntakeOutputDto), ByVal totals As ICUInOutSumDto) As Boolean
            ' The lines and the totals are stored by two calls, each in its own transaction. The
            ' totals are written only when every line was stored, and a failure on the totals
            ' leaves the lines already committed. The totals row names no serial column, so it
            ' takes the insert path. The ON CONFLICT on ip_no and icd_date then turns a second
            ' save of the same day into an update of that day's totals, which needs a unique key
            ' on those two columns.
            Return SaveRows("icu_intake", "inslno", lines.Select(Function(l, i) Entry(l, "inslno", l.InSlNO, "slno", i + 1, "intime", l.ICD_TIME,
                "item_oth", l.INOthCode, "value_oth", l.InOthValue, "out_othitem", l.OutOthCode, "out_othvalue", l.OutOthValue,
                "out_urine", l.Urine, "out_ngt", l.Nasogastric))) AndAlso
                SaveRows("icu_inout_sum", "", {New Dictionary(Of String, Object) From {{"ip_no", totals.IP_NO}, {"icd_date", totals.ICD_DATE},
                    {"inothsum", totals.INOthSum}, {"urinesum", totals.UrineSum}, {"outothsum", totals.OutOthSum}, {"nasogastricsum", totals.NasogastricSum}}},
                    "ip_no, icd_date")
        End Function

        Public Function GetICUIntake(ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' Intake lines are windowed on intime, the time each line was charted, not on the
            ' chart day.
            Return GetEntries("icu_intake", "intime", ipNo, fromDate, toDate)
        End Function

        ''' <summary>The item master: the items that can be charted as given, with their names.</summary>
        Public Function ICUOtherItemCode(ByVal paramData As Dictionary(Of String, String)) As DataTable
            ' Items come back alphabetically by name. it_no is the key that icu_medication rows
            ' hold and that GetICUMedications joins back to this name.
            Return GetTable("SELECT it_no, itc_desc AS item FROM item_master ORDER BY itc_desc")
        End Function
#End Region

#Region "Ventilator, lab results, diabetic chart"
        Public Function SaveICUVentilator(ByVal dto As ICUVentilatorAbbsdto) As Boolean
            ' ICN_SLNO decides the path in SaveRows: a blank or "0" inserts a new row, while "17"
            ' updates the row whose icn_slno is 17.
            Return SaveEntry("icu_ventilator", "icn_slno", dto.ICN_SLNO, dto, "icd_time", dto.ICD_TIME, "icc_mode", dto.ICC_MODE,
                "icn_rate", dto.ICN_RATE, "icn_tidalvol", dto.ICN_TIDALVOL, "icn_beepfirst", dto.ICN_BEEPFIRST, "icn_beepsecond", dto.ICN_BEEPSECOND,
                "icn_fio2", dto.ICN_FIO2, "icn_ph", dto.ICN_PH, "icn_pco2", dto.ICN_PCO2, "icn_po2", dto.ICN_PO2, "icn_hco3", dto.ICN_HCO3,
                "icn_be", dto.ICN_BE, "icn_sao2", dto.ICN_SAO2)
        End Function

        Public Function GetVentilator(ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_ventilator", "icd_time", ipNo, fromDate, toDate)
        End Function

        ''' <summary>The patient's lab results collected in the window, written by the laboratory.</summary>
        Public Function GetLabresults(ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' Lab results are chosen by patient number rather than admission. They are ordered by
            ' collection time and then bmc_slno, so the results of one collection stay together.
            Return GetTable("SELECT * FROM lab_result WHERE pt_no = @p0 AND bmd_coll BETWEEN @p1 AND @p2 ORDER BY bmd_coll, bmc_slno", ptNo, fromDate, toDate)
        End Function

        ''' <summary>The admission's diabetic chart in the window, written by the diabetic chart; RES_TIME is the time of day.</summary>
        Public Function GetDiabeticInformation(ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' The date part is dropped, so res_time comes back as text such as "14:05". The ORDER
            ' BY names diabetic_chart.res_time because an unqualified res_time there would mean
            ' the text output column, and sorting text would put a 00:30 reading before a 23:00
            ' one from the same chart day. The qualified column sorts by the full timestamp. The
            ' WHERE clause always sees the table column.
            Return GetTable("SELECT to_char(res_time, 'HH24:MI') AS res_time, blood_sugar, urine_keto, insu_type, insu_dose FROM diabetic_chart " &
                "WHERE ip_no = @p0 AND res_time BETWEEN @p1 AND @p2 ORDER BY diabetic_chart.res_time", ipNo, fromDate, toDate)
        End Function
#End Region

#Region "Assessments, drains, suction"
        Public Function SaveICUNueorological(ByVal dto As ICUNuerologicaldto) As Boolean
            ' The Glasgow responses and pupils are text, while the four extremity scores are
            ' Integer, so an extremity the page leaves unset goes in as 0 rather than null.
            Return SaveEntry("icu_neuro", "inn_slno", dto.Nuero_SLNO, dto, "ind_time", dto.ICD_TIME, "inc_consciousness", dto.consciousness,
                "inc_glasgowopeneyse", dto.openeyse, "inc_glasgowverbalresp", dto.VerbalResp, "inn_glasgowmotorresp", dto.MotorResp,
                "inc_pupilsizeright", dto.pupilsizeright, "inc_pupilsizeleft", dto.pupilsizeleft, "inc_pupilreaction", dto.pupilreaction,
                "inn_extremitylu", dto.extremityLU, "inn_extremityru", dto.extremityRU, "inn_extremityll", dto.extremityLL,
                "inn_extremityrl", dto.extremityRL, "inc_reflexes", dto.reflexes)
        End Function

        Public Function GetICUNueorological(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_neuro", "ind_time", ipNo, fromDate, toDate)
        End Function

        Public Function SaveCardioVascular(ByVal dto As ICUCardioVasculardto) As Boolean
            ' Cardio_SLNO here keys icu_cardiovascular. ICUCardioto has a property of the same
            ' name that keys icu_pulse instead, so the two serials are not interchangeable.
            Return SaveEntry("icu_cardiovascular", "icn_slno", dto.Cardio_SLNO, dto, "icd_time", dto.ICD_TIME, "icc_color", dto.Color,
                "icc_temperature", dto.Temperature, "icc_hearsound", dto.HSound, "icc_edema", dto.Edema, "icc_rhythm", dto.Rhythm,
                "icc_respirations", dto.RESPIRATIONS, "icc_respbreathsound", dto.RESPBREATHSOUND, "icc_respsputum", dto.RESPSPUTUM,
                "icc_respcough", dto.RESPCOUGH, "icc_giabdomen", dto.GIABDOMEN, "icc_gibowelsounds", dto.GIBOWELSOUNDS)
        End Function

        Public Function GetCardioVascular(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_cardiovascular", "icd_time", ipNo, fromDate, toDate)
        End Function

        Public Function SaveDrain(ByVal dto As ICUDraindto) As Boolean
            Return SaveEntry("icu_drain", "idn_slno", dto.Drain_SLNO, dto, "idd_time", dto.ICD_TIME, "idc_ginasogastric", dto.GINASOGASTRIC,
                "idc_ginasogasdrainage", dto.GINASOGASDRAINAGE, "idc_renalurine", dto.RENALURINE, "idc_chesttubes", dto.CHESTTUBES,
                "idc_drain1", dto.DRAIN1, "idc_drain2", dto.DRAIN2)
        End Function

        Public Function GetDrain(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_drain", "idd_time", ipNo, fromDate, toDate)
        End Function

        Public Function SaveICUSuction(ByVal dto As ICUSuctondto) As Boolean
            ' CoughBreath is stored in isc_cough and MDVisit in isc_visitstatus.
            Return SaveEntry("icu_suction", "isn_slno", dto.Suction_SLNO, dto, "isd_time", dto.ICD_TIME, "isc_suction", dto.Suction,
                "isc_cough", dto.CoughBreath, "isc_positioning", dto.Positioning, "isc_mouthcare", dto.MouthCare, "isc_visitstatus", dto.MDVisit)
        End Function

        Public Function GetICUSuction(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_suction", "isd_time", ipNo, fromDate, toDate)
        End Function
#End Region

#Region "Invasive lines, pulses, the day's chart row, pain assessment"
        Public Function SaveICUInvasiveLine(ByVal dto As ICUInvasivelinesdto) As Boolean
            ' Invasive lines carry no time, only the chart day taken from ICD_DATE, so they are
            ' read back by day rather than by a window.
            Return SaveEntry("icu_invasive", "iin_slno", dto.Invasive_SLNO, dto, "iic_invasive", dto.Invasivelines, "iic_incisions", dto.Incision)
        End Function

        ''' <summary>The invasive lines and incisions charted for the admission on a chart day.</summary>
        Public Function ICUInvasiveLine(ByVal ipNo As String, ByVal ptNo As String, ByVal chartDate As Date) As DataTable
            ' icd_date is matched for equality, so the caller must pass the same chart-day value
            ' the entry was saved with, not a time inside the day.
            Return GetTable("SELECT * FROM icu_invasive WHERE ip_no = @p0 AND icd_date = @p1 ORDER BY iin_slno", ipNo, chartDate)
        End Function

        Public Function SaveICUCardio(ByVal dto As ICUCardioto) As Boolean
            ' The serial comes from ICUCardioto.Cardio_SLNO and is matched against ipn_slno in
            ' icu_pulse.
            Return SaveEntry("icu_pulse", "ipn_slno", dto.Cardio_SLNO, dto, "ipd_time", dto.ICD_TIME, "ipc_radialleft", dto.Radialleft,
                "ipc_radialright", dto.Radialright, "ipc_posterialleft", dto.Posterialleft, "ipc_posterialright", dto.Posterialright,
                "ipc_dorsalisleft", dto.Dorsalisleft, "ipc_dorsalisright", dto.Dorsalisright)
        End Function

        Public Function GetICUCardio(ByVal ipNo As String, ByVal ptNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetEntries("icu_pulse", "ipd_time", ipNo, fromDate, toDate)
        End Function

        Public Function SaveICUChecklist(ByVal dto As ICUChecklistDto) As Boolean
            ' The checklist, diet, ETT and condition saves all write into the same icu_chart row.
            ' The checklist passes its ICN_NO as the serial, while the other three pass ChartSLNO.
            Return SaveChartRow(dto, dto.ICN_NO, "icc_bath", dto.Bath, "icc_foleycare", dto.Foleycare, "icc_backrub", dto.Backrub,
                "icc_ivtubing", dto.IVTubingChange, "icc_ivsite", dto.SiteCare, "icc_et", dto.Trachcare, "icc_xray", dto.Labwork,
                "icc_arterialline", dto.ArterialLine, "icc_transducer", dto.Tansducer, "icc_eqyipused", dto.Equipment, "icc_ivpump", dto.IVpump,
                "icc_pressuremon", dto.Pressuremonitor, "icc_noninvasive", dto.NonInvasive, "icc_bpcuff", dto.BloodPressure,
                "icc_tempmon", dto.Temperature, "icc_cardiac", dto.CardiacOutput, "icc_iabp", dto.Iabp, "icc_glucometer", dto.Glucometer)
        End Function

        Public Function SaveICUSoftDiet(ByVal dto As ICUSoftDietdto) As Boolean
            ' SpProcedure is stored in icc_specialorder.
            Return SaveChartRow(dto, dto.ChartSLNO, "icc_diet", dto.SoftDiet, "icc_specialorder", dto.SpProcedure, "icc_statorders", dto.StatOrders)
        End Function

        Public Function SaveICUETT(ByVal dto As ICUETTdto) As Boolean
            ' Each line's days are kept as text beside its site, such as CVPLineDay next to
            ' CVPLineSite. Nothing here counts them from the chart day.
            Return SaveChartRow(dto, dto.ChartSLNO, "icn_ett", dto.EttSize, "icc_ettday", dto.ETTDay, "icc_cvpline", dto.CVPLineSite,
                "icc_cvplineday", dto.CVPLineDay, "icc_foleyscath", dto.FoleysCath, "icc_foleysday", dto.FoleysCathDay,
                "icc_pacingcath", dto.PacingCath, "icc_pacingcathday", dto.PacingCathDay, "icc_artline", dto.ArtLineSite, "icc_artlineday", dto.ArtLineDay)
        End Function

        Public Function SaveICUConditionSave(ByVal dto As ICUClinicalConditiondto) As Boolean
            ' On a second save of the day, the condition and the three shift notes replace the
            ' stored text in full rather than being appended to it.
            Return SaveChartRow(dto, dto.ChartSLNO, "icc_cliniccondition", dto.Condition, "icc_signifmorning", dto.Morning,
                "icc_signifafternoon", dto.Afternoon, "icc_signifnight", dto.Night)
        End Function

        ''' <summary>The admission's chart row of a day: checklist, diet and orders, ETT and lines, clinical condition.</summary>
        Public Function GetICUChecklist(ByVal ipNo As String, ByVal ptNo As String, ByVal chartDate As Date) As DataTable
            ' Every chart-row save upserts on ip_no and icd_date, so this returns the day's single
            ' row under that key. It holds whatever columns the four saves have written so far.
            Return GetTable("SELECT * FROM icu_chart WHERE ip_no = @p0 AND icd_date = @p1", ipNo, chartDate)
        End Function

        ''' <summary>The admission's pain assessments in the window, written by the pain assessment, with the medicine given.</summary>
        Public Function GetPainAssessment(ByVal ptNo As String, ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' This takes the patient number first and the admission second, the reverse of the
            ' other Get… methods. Rows are chosen by admission and pad_takendate, and itc_desc is
            ' null where the medicine has no master row.
            Return GetTable("SELECT p.*, i.itc_desc FROM pain_assessment p LEFT JOIN item_master i ON i.it_no = p.it_no " &
                "WHERE p.ip_no = @p0 AND p.pad_takendate BETWEEN @p1 AND @p2 ORDER BY p.pad_takendate", ipNo, fromDate, toDate)
        End Function
#End Region

#Region "Helpers"
        ''' <summary>
        ''' The row of a chart entry: its serial, admission, patient, doctor, user and chart day, then
        ''' the pairs of column name and value given.
        ''' </summary>
        Private Shared Function Entry(ByVal dto As ICUChartEntryDto, ByVal serialColumn As String, ByVal serial As String, ByVal ParamArray columnsAndValues As Object()) As Dictionary(Of String, Object)
            ' The six fixed keys come first. A pair that names one of them, or names the same
            ' column twice, makes Dictionary.Add throw ArgumentException.
            Dim row As New Dictionary(Of String, Object) From {{serialColumn, serial}, {"ip_no", dto.IP_NO}, {"pt_no", dto.PT_NO},
                {"do_code", dto.DO_CODE}, {"us_code", dto.US_CODE}, {"icd_date", dto.ICD_DATE}}
            ' Step 2 walks name and value pairs, so ("icc_mode", "A", "icn_rate", "12") adds
            ' icc_mode and icn_rate. With an odd count the last name has no value, and
            ' columnsAndValues(i + 1) throws IndexOutOfRangeException.
            For i As Integer = 0 To columnsAndValues.Length - 1 Step 2
                row.Add(CStr(columnsAndValues(i)), columnsAndValues(i + 1))
            Next
            Return row
        End Function

        Private Shared Function SaveEntry(ByVal table As String, ByVal serialColumn As String, ByVal serial As String, ByVal dto As ICUChartEntryDto, ByVal ParamArray columnsAndValues As Object()) As Boolean
            ' columnsAndValues is already an Object(), so VB hands it to Entry's ParamArray as the
            ' array itself rather than as one wrapped element. The single row is stored in its own
            ' transaction.
            Return SaveRows(table, serialColumn, {Entry(dto, serialColumn, serial, columnsAndValues)})
        End Function

        ''' <summary>
        ''' Stores columns of the admission's one chart row of the day (ICN_NO): the serial sent back
        ''' updates that row; without it, the day's row is made or, where it exists, updated.
        ''' </summary>
        Private Shared Function SaveChartRow(ByVal dto As ICUChartEntryDto, ByVal serial As String, ByVal ParamArray columnsAndValues As Object()) As Boolean
            ' Without a serial, the ON CONFLICT on ip_no and icd_date updates only the columns in
            ' this row, so saving the checklist leaves the same day's diet, ETT and condition
            ' columns untouched. The fixed columns from Entry, us_code among them, take the values
            ' of the latest save. With a serial, the row is updated by icn_no and the day key is
            ' not consulted.
            Return SaveRows("icu_chart", "icn_no", {Entry(dto, "icn_no", serial, columnsAndValues)}, "ip_no, icd_date")
        End Function

        Private Shared Function GetEntries(ByVal table As String, ByVal timeColumn As String, ByVal ipNo As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            ' Table and column names are spliced into the SQL text because PostgreSQL parameters
            ' bind only values. The admission and the two window ends go in as @p0, @p1 and @p2,
            ' and callers in this class pass fixed names.
            Return GetTable("SELECT * FROM " & table & " WHERE ip_no = @p0 AND " & timeColumn & " BETWEEN @p1 AND @p2 ORDER BY " & timeColumn, ipNo, fromDate, toDate)
        End Function
#End Region

    End Class

End Namespace
