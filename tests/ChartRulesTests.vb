''' <summary>The rules that every page method rests on: exact dates, the midnight hour and the chart day.</summary>
Public Class ChartRulesTests

    ''' <summary>
    ''' Charts one unit of IT1 as one-slot lists: each list opens with a comma, and the serial slot
    ''' is left empty, as in a first save.
    ''' </summary>
    Private Shared Function SaveMedication(ByVal day As String, ByVal time As String) As Boolean
        Return CBool(CallMethod("SaveICUMedicationsFluids", Entry(day, time, "Itemno", ",IT1", "ItemQty", ",1", "MedicationSLNO", ",")))
    End Function

    <Fact>
    Public Sub ChartDayRunsFromSixToFiveFiftyNineAndMidnightIsChartedAtOneMinutePast()
        Assert.True(SaveMedication("03/11/2026", "03/11/2026 05"))
        Assert.True(SaveMedication("03/11/2026", "03/11/2026 06"))
        Assert.True(SaveMedication("03/11/2026", "04/11/2026 00"))
        Assert.True(SaveMedication("04/11/2026", "04/11/2026 06"))

        ' The chart day of 03/11 runs from 03/11 06:00 to 04/11 05:59, so only the 06 and 00 saves
        ' come back. Hour 05 belongs to the day before, 04/11 06 starts the next day, and hour 00
        ' is stored as 00:01.
        Assert.Equal({"03/11/2026 06:00:00", "04/11/2026 00:01:00"}, Rows("GetICUMedicationsFluids", ChartDay("03/11/2026")).Select(Function(r) r("CardDate")))
    End Sub

    <Fact>
    Public Sub DatesAreReadExactlyAndAMalformedOneFindsNothing()
        Assert.True(SaveMedication("05/11/2026", "05/11/2026 09"))

        Assert.Single(Rows("GetICUMedicationsFluids", ChartDay("05/11/2026")))
        Dim malformed As Dictionary(Of String, String) = ChartDay("05/11/2026")
        ' Dates in yyyy-MM-dd instead of dd/MM/yyyy match no row, and the read answers an empty
        ' list rather than failing.
        malformed("FromDate") = "2026-11-05"
        malformed("ToDate") = "2026-11-06"
        Assert.Empty(Rows("GetICUMedicationsFluids", malformed))
    End Sub

    <Fact>
    Public Sub SaveWithoutItsTimeAnswersFalse()
        Dim missing As Dictionary(Of String, String) = Entry("06/11/2026", "06/11/2026 09", "Itemno", ",IT1", "ItemQty", ",1", "MedicationSLNO", ",")
        ' Without IcdTime the save answers False and, as the read below shows, stores nothing.
        missing.Remove("IcdTime")

        Assert.False(CBool(CallMethod("SaveICUMedicationsFluids", missing)))
        Assert.Empty(Rows("GetICUMedicationsFluids", ChartDay("06/11/2026")))
    End Sub

End Class
