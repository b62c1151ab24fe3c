Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>
    ''' One vital-signs entry of the flow sheet: the page sends the :15, :30, :45 and hourly entries
    ''' of an hour as four of these.
    ''' </summary>
    Public Class ICUVitalSignsDto
        Public Property SBP As String
        Public Property DBP As String
        Public Property Pulse As String
        Public Property Respiration As String
        Public Property Temperatue As String
        Public Property SPO2 As String
        Public Property CVP As String
        Public Property IpNo As String
        Public Property DoCode As String
        Public Property UserCode As String
        Public Property MultiHospitalCode As String
        Public Property VitalDate As Date
        Public Property haveDate As Boolean
        Public Property VTSLNO As String
    End Class

    ''' <summary>
    ''' What every entry of an admission's chart carries: the admission, patient, doctor, the user
    ''' who charts it and the chart day.
    ''' </summary>
    Public MustInherit Class ICUChartEntryDto
        Public Property IP_NO As String
        Public Property PT_NO As String
        Public Property DO_CODE As String
        Public Property US_CODE As String
        Public Property ICD_DATE As Date
    End Class

    ''' <summary>One item (medication or fluid) given in an hour.</summary>
    Public Class ICUMedicationDto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property ItemNo As String
        Public Property ItemQty As Decimal
        Public Property Medication_SLNO As String
    End Class

    ''' <summary>One line of an hour's intake and output.</summary>
    Public Class ICUIntakeOutputDto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property INOthCode As String
        Public Property InOthValue As Decimal
        Public Property OutOthCode As String
        Public Property OutOthValue As Decimal
        Public Property Urine As Decimal
        Public Property Nasogastric As Decimal
        Public Property InSlNO As String
    End Class

    ''' <summary>The day's intake and output totals of an admission.</summary>
    Public Class ICUInOutSumDto
        Public Property IP_NO As String
        Public Property ICD_DATE As Date
        Public Property INOthSum As String
        Public Property UrineSum As Decimal
        Public Property OutOthSum As String
        Public Property NasogastricSum As Decimal
    End Class

    ''' <summary>The ventilator settings and blood gases of an hour.</summary>
    Public Class ICUVentilatorAbbsdto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property ICC_MODE As String
        Public Property ICN_RATE As String
        Public Property ICN_TIDALVOL As String
        Public Property ICN_BEEPFIRST As String
        Public Property ICN_BEEPSECOND As String
        Public Property ICN_FIO2 As String
        Public Property ICN_PH As String
        Public Property ICN_PCO2 As String
        Public Property ICN_PO2 As String
        Public Property ICN_HCO3 As String
        Public Property ICN_BE As String
        Public Property ICN_SAO2 As String
        Public Property ICN_SLNO As String
    End Class

    ''' <summary>The neurological assessment of an hour.</summary>
    Public Class ICUNuerologicaldto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property consciousness As String
        Public Property openeyse As String
        Public Property VerbalResp As String
        Public Property MotorResp As String
        Public Property pupilsizeright As String
        Public Property pupilsizeleft As String
        Public Property pupilreaction As String
        Public Property extremityLU As Integer
        Public Property extremityRU As Integer
        Public Property extremityLL As Integer
        Public Property extremityRL As Integer
        Public Property reflexes As String
        Public Property Nuero_SLNO As String
    End Class

    ''' <summary>The cardiovascular, respiratory and GI assessment of an hour.</summary>
    Public Class ICUCardioVasculardto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property Color As String
        Public Property Temperature As String
        Public Property HSound As String
        Public Property Edema As String
        Public Property Rhythm As String
        Public Property RESPIRATIONS As String
        Public Property RESPBREATHSOUND As String
        Public Property RESPSPUTUM As String
        Public Property RESPCOUGH As String
        Public Property GIABDOMEN As String
        Public Property GIBOWELSOUNDS As String
        Public Property Cardio_SLNO As String
    End Class

    ''' <summary>The drains of an hour.</summary>
    Public Class ICUDraindto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property GINASOGASTRIC As String
        Public Property GINASOGASDRAINAGE As String
        Public Property RENALURINE As String
        Public Property CHESTTUBES As String
        Public Property DRAIN1 As String
        Public Property DRAIN2 As String
        Public Property Drain_SLNO As String
    End Class

    ''' <summary>The suction and nursing care of an hour.</summary>
    Public Class ICUSuctondto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property Suction As String
        Public Property CoughBreath As String
        Public Property Positioning As String
        Public Property MouthCare As String
        Public Property MDVisit As String
        Public Property Suction_SLNO As String
    End Class

    ''' <summary>The invasive lines and incisions of a day.</summary>
    Public Class ICUInvasivelinesdto
        Inherits ICUChartEntryDto
        Public Property Invasivelines As String
        Public Property Incision As String
        Public Property Invasive_SLNO As String
    End Class

    ''' <summary>The peripheral pulses of an hour.</summary>
    Public Class ICUCardioto
        Inherits ICUChartEntryDto
        Public Property ICD_TIME As Date
        Public Property Radialleft As String
        Public Property Radialright As String
        Public Property Posterialleft As String
        Public Property Posterialright As String
        Public Property Dorsalisleft As String
        Public Property Dorsalisright As String
        Public Property Cardio_SLNO As String
    End Class

    ''' <summary>The daily checklist, kept in the day's chart row (ICN_NO).</summary>
    Public Class ICUChecklistDto
        Inherits ICUChartEntryDto
        Public Property Bath As String
        Public Property Foleycare As String
        Public Property Backrub As String
        Public Property IVTubingChange As String
        Public Property SiteCare As String
        Public Property Trachcare As String
        Public Property Labwork As String
        Public Property ArterialLine As String
        Public Property Tansducer As String
        Public Property Equipment As String
        Public Property IVpump As String
        Public Property Pressuremonitor As String
        Public Property NonInvasive As String
        Public Property BloodPressure As String
        Public Property Temperature As String
        Public Property CardiacOutput As String
        Public Property Iabp As String
        Public Property Glucometer As String
        Public Property ICN_NO As String
    End Class

    ''' <summary>The diet, special procedure and STAT orders of a day, kept in the day's chart row.</summary>
    Public Class ICUSoftDietdto
        Inherits ICUChartEntryDto
        Public Property SoftDiet As String
        Public Property SpProcedure As String
        Public Property StatOrders As String
        Public Property ChartSLNO As String
    End Class

    ''' <summary>The ETT and lines of a day with their days in place, kept in the day's chart row.</summary>
    Public Class ICUETTdto
        Inherits ICUChartEntryDto
        Public Property EttSize As String
        Public Property ETTDay As String
        Public Property CVPLineSite As String
        Public Property CVPLineDay As String
        Public Property FoleysCath As String
        Public Property FoleysCathDay As String
        Public Property PacingCath As String
        Public Property PacingCathDay As String
        Public Property ArtLineSite As String
        Public Property ArtLineDay As String
        Public Property ChartSLNO As String
    End Class

    ''' <summary>The clinical condition and the significant events of each shift, kept in the day's chart row.</summary>
    Public Class ICUClinicalConditiondto
        Inherits ICUChartEntryDto
        Public Property Condition As String
        Public Property Morning As String
        Public Property Afternoon As String
        Public Property Night As String
        Public Property ChartSLNO As String
    End Class

End Namespace
