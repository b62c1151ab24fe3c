''' <summary>The entries charted hour by hour: each save comes back from its read in the chart day, and a save with the serials read updates.</summary>
Public Class HourlyChartTests

    ''' <summary>
    ''' Builds one hour of vitals: the hour's own reading uses serials(0), and the readings at 15,
    ''' 30 and 45 minutes past use serials(1) to serials(3). Only the hour's reading carries
    ''' temperature, SpO2 and CVP, and sbp lets the second save change it. Empty serials add
    ''' readings, while serials that were read back update them.
    ''' </summary>
    Private Shared Function Vitals(ByVal sbp As String, ByVal serials As String()) As Dictionary(Of String, String)
        Return Params("Sbp15", "121", "Dbp15", "81", "Hrate15", "71", "Respiration15", "15", "Vslno15", serials(1),
            "Sbp30", "122", "Dbp30", "82", "Hrate30", "72", "Respiration30", "16", "Vslno30", serials(2),
            "Sbp45", "123", "Dbp45", "83", "Hrate45", "73", "Respiration45", "17", "Vslno45", serials(3),
            "Sbp", sbp, "Dbp", "80", "Hrate", "70", "Respiration", "14", "Temperature", "37.2", "Spo", "97", "Cvp", "8", "Vslno", serials(0),
            "IpNo", "IP1", "DoCode", "D1", "UserCode", "U1", "MhCode", "H1", "VitalDate", "10/10/2026 08")
    End Function

    <Fact>
    Public Sub VitalsOfAnHourComeBackAndASaveWithTheirSerialsUpdatesThem()
        Assert.True(CBool(CallMethod("SaveVitalsigns", Vitals("120", {"", "", "", ""}))))
        Dim saved As List(Of Dictionary(Of String, Object)) = Rows("GetVitalsigns", ChartDay("10/10/2026"))

        ' One save answers four rows in time order. The quarter-hour rows read 0 for temperature,
        ' SpO2 and CVP because none were sent, and the read names Hrate as Pulse and Temperature
        ' as Temprature.
        Assert.Equal({"10/10/2026 08:00:00|120|80|70|14|37.2|97|8", "10/10/2026 08:15:00|121|81|71|15|0|0|0",
            "10/10/2026 08:30:00|122|82|72|16|0|0|0", "10/10/2026 08:45:00|123|83|73|17|0|0|0"},
            saved.Select(Function(r) Fields(r, "VsdDate", "Sbp", "dbp", "Pulse", "Respiration", "Temprature", "Spo2", "Cvp")))

        ' The read's order (08:00, then 15, 30 and 45 past) is the order in which Vitals takes its
        ' serials.
        Dim serials As String() = saved.Select(Function(r) CStr(r("Vslno"))).ToArray()
        Assert.True(CBool(CallMethod("SaveVitalsigns", Vitals("150", serials))))
        Dim updated As List(Of Dictionary(Of String, Object)) = Rows("GetVitalsigns", ChartDay("10/10/2026"))

        ' The same four serials come back, so the second save updated the rows instead of adding
        ' any.
        Assert.Equal(serials, updated.Select(Function(r) CStr(r("Vslno"))))
        Assert.Equal("150", updated(0)("Sbp"))
    End Sub

    <Fact>
    Public Sub VentilatorSettingsAndGasesComeBackAndACallerWithoutASessionIsRefused()
        ' Charted for 02 on 12/10, this still falls in the chart day of 11/10, which runs until
        ' 05:59 on 12/10.
        Dim settings As Dictionary(Of String, String) = Entry("11/10/2026", "12/10/2026 02", "VentilatorMode", "SIMV", "VentilatorRate", "14",
            "TidalValue", "450", "PeepFirst", "5", "PeepSecond", "8", "Fio2", "40", "Ph", "7.38", "Pco2", "42", "Po2", "88", "Hco3", "24",
            "BE", "-1", "Sao2", "96", "ICNSLNO", "")
        ' The refused save leaves nothing, so the signed-in save gives the day's single row.
        Assert.False(CBool(CallMethod("SaveVentilatorDetails", settings, signedIn:=False)))
        Assert.True(CBool(CallMethod("SaveVentilatorDetails", settings)))
        Dim row As Dictionary(Of String, Object) = Rows("GetVentilator", ChartDay("11/10/2026")).Single()

        ' Hour 02 reads as AM, and the PEEP values come back under ICNBEEPFIRST and ICNBEEPSECOND.
        Assert.Equal("12/10/2026 02:00:00|AM|SIMV|14|450|5|8|40|7.38|42|88|24|-1|96", Fields(row, "VsdDate", "AMPM", "ICCMODE", "ICNRATE",
            "ICNTIDALVOL", "ICNBEEPFIRST", "ICNBEEPSECOND", "ICNFIO2", "ICNPH", "ICNPCO2", "ICNPO2", "ICNHCO3", "ICNBE", "ICNSAO2"))
    End Sub

    <Fact>
    Public Sub NeurologicalAssessmentComesBack()
        ' A time given to the hour is stored on the hour, as 09:00:00.
        Assert.True(CBool(CallMethod("SaveNuerological", Entry("12/10/2026", "12/10/2026 09", "consciousness", "Alert", "openeyse", "4",
            "VerbalResp", "5", "MotorResp", "6", "pupilsizeright", "3", "pupilsizeleft", "3", "pupilreaction", "Brisk",
            "extremityLU", "5", "extremityRU", "4", "extremityLL", "3", "extremityRL", "2", "reflexes", "Normal", "NueroSLNO", ""))))
        ' The neurological read answers each field under its upper-case name, and the time as
        ' VsdDate.
        Dim row As Dictionary(Of String, Object) = Rows("GetNueroligical", ChartDay("12/10/2026")).Single()

        Assert.Equal("12/10/2026 09:00:00|Alert|4|5|6|3|3|Brisk|5|4|3|2|Normal", Fields(row, "VsdDate", "CONSCIOUSNESS", "OPENEYSE", "VERBALRESP",
            "MOTORRESP", "PUPILSIZERIGHT", "PUPILSIZELEFT", "PUPILREACTION", "EXTREMITYLU", "EXTREMITYRU", "EXTREMITYLL", "EXTREMITYRL", "REFLEXES"))
    End Sub

    <Fact>
    Public Sub CardiovascularRespiratoryAndGIAssessmentComesBack()
        ' A time may carry minutes: 10:30 comes back as 10:30:00.
        Assert.True(CBool(CallMethod("SaveCardioVascular", Entry("13/10/2026", "13/10/2026 10:30", "Color", "Pink", "Temperature", "Warm",
            "HSound", "S1S2", "Edema", "None", "Rhythm", "Sinus", "RESPIRATIONS", "Regular", "RESPBREATHSOUND", "Clear", "RESPSPUTUM", "Scanty",
            "RESPCOUGH", "Weak", "GIABDOMEN", "Soft", "GIBOWELSOUNDS", "Present", "CardioSLNO", ""))))
        ' The read renames HSound to HEARSOUND, RESPSPUTUM to SPSPUTUM and RESPCOUGH to COUGH; the
        ' other fields keep their names in upper case.
        Dim row As Dictionary(Of String, Object) = Rows("GetCardioVascular", ChartDay("13/10/2026")).Single()

        Assert.Equal("13/10/2026 10:30:00|Pink|Warm|S1S2|None|Sinus|Regular|Clear|Scanty|Weak|Soft|Present", Fields(row, "CardDate", "COLOR",
            "TEMPERATURE", "HEARSOUND", "EDEMA", "RHYTHM", "RESPIRATIONS", "RESPBREATHSOUND", "SPSPUTUM", "COUGH", "GIABDOMEN", "GIBOWELSOUNDS"))
    End Sub

    <Fact>
    Public Sub DrainsComeBack()
        Assert.True(CBool(CallMethod("SaveDrain", Entry("14/10/2026", "14/10/2026 11:00", "NASOGASTRIC", "Free", "NASOGASDRAINAGE", "Bilious",
            "RENALURINE", "Clear", "CHESTTUBES", "Swinging", "DRAIN1", "Serous", "DRAIN2", "Nil", "DrainSLNO", ""))))
        Dim row As Dictionary(Of String, Object) = Rows("GetDrain", ChartDay("14/10/2026")).Single()

        Assert.Equal("14/10/2026 11:00:00|Free|Bilious|Clear|Swinging|Serous|Nil", Fields(row, "CardDate", "NASOGASTRIC", "NASOGASDRAINAGE",
            "RENALURINE", "CHESTTUBES", "DRAIN1", "DRAIN2"))
    End Sub

    <Fact>
    Public Sub SuctionAndNursingCareComeBack()
        Assert.True(CBool(CallMethod("SaveSuction", Entry("15/10/2026", "15/10/2026 12", "Suction", "Y", "CoughBreath", "N", "Positioning", "Y",
            "MouthCare", "Y", "MDVisit", "N", "SuctionSLNO", ""))))
        ' Hour 12 reads as PM, so noon is charted in the afternoon half.
        Dim row As Dictionary(Of String, Object) = Rows("GetICUSuction", ChartDay("15/10/2026")).Single()

        Assert.Equal("15/10/2026 12:00:00|PM|Y|N|Y|Y|N", Fields(row, "VsdDate", "AMPM", "Suction", "CoughBreath", "Positioning", "MouthCare", "MDVisit"))
    End Sub

    <Fact>
    Public Sub PeripheralPulsesComeBack()
        ' Pulse grades such as +2 are kept as text, sign included.
        Assert.True(CBool(CallMethod("SaveCardio", Entry("16/10/2026", "16/10/2026 13", "Radialleft", "+2", "Radialright", "+1",
            "Posterialleft", "+2", "Posterialright", "0", "Dorsalisleft", "+1", "Dorsalisright", "+2", "Cardio_SLNO", ""))))
        Dim row As Dictionary(Of String, Object) = Rows("GetICUCardioValues", ChartDay("16/10/2026")).Single()

        Assert.Equal("16/10/2026 13:00:00|+2|+1|+2|0|+1|+2", Fields(row, "CardDate", "RADIALLEFT", "RADIALRIGHT", "POSTERIALLEFT",
            "POSTERIALRIGHT", "DORSALISLEFT", "DORSALISRIGHT"))
    End Sub

End Class
