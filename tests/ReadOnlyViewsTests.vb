''' <summary>The views of what other parts of the hospital system write (tests/data.sql): the chart day's rows of this patient or admission only.</summary>
Public Class ReadOnlyViewsTests

    <Fact>
    Public Sub LabResultsAreThePatientsCollectedInTheChartDay()
        Dim results As List(Of Dictionary(Of String, Object)) = Rows("GetLabAnalysis", ChartDay("10/11/2026"))

        ' The chart day of 10/11 ends at 05:59 on 11/11, so the haemoglobin collected at that
        ' minute is still included.
        Assert.Equal({"10/11/2026 07:15:00|Serum sodium|139|BIO", "11/11/2026 05:59:00|Haemoglobin|11.2|HEM"},
            results.Select(Function(r) Fields(r, "VsdDate", "INC_DESC", "TSN_RESULT", "PD_CODE")))
    End Sub

    <Fact>
    Public Sub DiabeticChartIsTheAdmissionsInTheChartDayByTime()
        Dim chart As List(Of Dictionary(Of String, Object)) = Rows("GetDibaticInformation", ChartDay("12/11/2026"))

        ' The diabetic chart gives times as HH:mm, in time order.
        Assert.Equal({"08:00|180|Trace|Actrapid|4", "22:00|210|Nil|Actrapid|6"},
            chart.Select(Function(r) Fields(r, "Time", "BloodSugar", "Ketone", "Insuline", "Dosage")))
    End Sub

    <Fact>
    Public Sub PainAssessmentsAreTheChartDaysWithTheMedicineGiven()
        ' Score and intervention times come with AM or PM rather than on a 24-hour clock.
        Dim pain As List(Of Dictionary(Of String, Object)) = Rows("GetPainAssessment", ChartDay("14/11/2026"))

        Assert.Equal("Numeric rating scale|7|3|Paracetamol 1 g|09:00 AM|10:00 AM", Fields(pain(0), "PROCNAME", "PainScore", "Intervention",
            "Medicine", "ScoreTime", "InterventionTime"))
        ' The second assessment had no intervention: Medicine reads empty, and InterventionTime is
        ' missing from the row altogether.
        Assert.Equal("2||05:00 AM", Fields(pain(1), "PainScore", "Medicine", "ScoreTime"))
        Assert.False(pain(1).ContainsKey("InterventionTime"))
        Assert.Equal(2, pain.Count)
    End Sub

End Class
