''' <summary>What is charted once a day: invasive lines, and the day's one chart row read back by GetICUChecklist.</summary>
Public Class DayChartTests

    ''' <summary>
    ''' Day-level entries carry no time, so the time slot is empty and only the chart day dates
    ''' them.
    ''' </summary>
    Private Shared Function OnDay(ByVal chartDay As String, ByVal ParamArray namesAndValues As String()) As Dictionary(Of String, String)
        Return Entry(chartDay, "", namesAndValues)
    End Function

    ''' <summary>
    ''' Bath varies between calls and the other seventeen flags alternate Y and N. chartSerial is
    ''' empty to create the day's chart row, or that row's ICNNO to update it.
    ''' </summary>
    Private Shared Function Checklist(ByVal day As String, ByVal bath As String, ByVal chartSerial As String) As Dictionary(Of String, String)
        Return OnDay(day, "Bath", bath, "Foleycare", "Y", "Backrub", "N", "IVTubingChange", "Y", "SiteCare", "N", "Trachcare", "Y", "Labwork", "N",
            "ArterialLine", "Y", "Tansducer", "N", "Equipment", "Y", "IVpump", "N", "Pressuremonitor", "Y", "NonInvasive", "N",
            "BloodPressure", "Y", "Temperature", "N", "CardiacOutput", "Y", "Iabp", "N", "Glucometer", "Y", "ICNNO", chartSerial)
    End Function

    ''' <summary>
    ''' GetICUChecklist answers one row as a dictionary rather than a list, and an empty dictionary
    ''' when the day has none.
    ''' </summary>
    Private Shared Function ChartRow(ByVal day As String) As Dictionary(Of String, Object)
        Return CType(CallMethod("GetICUChecklist", Params("IPNo", "IP1", "PTNo", "PT1", "FromDate", day)), Dictionary(Of String, Object))
    End Function

    <Fact>
    Public Sub InvasiveLinesAndIncisionsOfADayComeBackAndACallerWithoutASessionIsRefused()
        Dim day As Dictionary(Of String, String) = Params("IPNo", "IP1", "PTNo", "PT1", "FromDate", "20/10/2026")
        Dim invasive As Dictionary(Of String, String) = OnDay("20/10/2026", "InvasiveLine", "CVC right IJ", "Incision", "Midline, clean", "InsiveSlno", "")
        ' Posted from a browser with no session, the save answers False, and the read right after
        ' finds nothing stored.
        Assert.False(CBool(CallMethod("SaveICUInvasiveline", invasive, signedIn:=False)))
        Assert.Empty(CType(CallMethod("GetICUInvasiveLine", day), Dictionary(Of String, Object)))

        Assert.True(CBool(CallMethod("SaveICUInvasiveline", invasive)))
        Dim lines As Dictionary(Of String, Object) = CType(CallMethod("GetICUInvasiveLine", day), Dictionary(Of String, Object))

        ' The read answers the line under IvasiveLine.
        Assert.Equal("CVC right IJ|Midline, clean", Fields(lines, "IvasiveLine", "Incision"))
    End Sub

    <Fact>
    Public Sub DailyChecklistComesBack()
        Assert.True(CBool(CallMethod("SaveICUChecklist", Checklist("21/10/2026", "Y", ""))))

        Assert.Equal("Y|Y|N|Y|N|Y|N|Y|N|Y|N|Y|N|Y|N|Y|N|Y", Fields(ChartRow("21/10/2026"), "Bath", "Foleycare", "Backrub", "IVTubingChange",
            "SiteCare", "Trachcare", "Labwork", "ArterialLine", "Tansducer", "Equipment", "IVpump", "Pressuremonitor", "NonInvasive",
            "BloodPressure", "Temperature", "CardiacOutput", "Iabp", "Glucometer"))
    End Sub

    <Fact>
    Public Sub DietOrdersETTLinesAndConditionLandInTheDaysChartRowWithTheChecklist()
        Assert.True(CBool(CallMethod("SaveICUChecklist", Checklist("22/10/2026", "Y", ""))))
        ' The checklist save created the day's chart row, and its ICNNO is the serial that the
        ' later saves pass back.
        Dim serial As String = CStr(ChartRow("22/10/2026")("ICNNO"))
        ' Soft diet and ETT go in with an empty ChartSlno, yet the reads below find them in the
        ' same row as the checklist.
        Assert.True(CBool(CallMethod("SaveICUSoftDiet", OnDay("22/10/2026", "SoftDiet", "Soft diet", "SpProcedure", "Bronchoscopy",
            "SatOrder", "Chest X-ray", "ChartSlno", ""))))
        Assert.True(CBool(CallMethod("SaveICUETT", OnDay("22/10/2026", "EttSize", "7.5", "ETTDay", "2", "CVPLineSite", "Right IJ", "CVPLineDay", "3",
            "FoleysCath", "16 Fr", "FoleysCathDay", "4", "PacingCath", "None", "PacingCathDay", "0", "ArtLineSite", "Left radial", "ArtLineDay", "1",
            "ChartSlno", ""))))
        Assert.True(CBool(CallMethod("SaveICUSignificant", OnDay("22/10/2026", "Condition", "Stable", "Morning", "Extubation trial",
            "Afternoon", "Family visit", "Night", "Slept well", "ChartSlno", serial))))
        ' Saving the checklist again with the serial and Bath N updates that row in place: ICNNO
        ' stays the same and the other sections' values survive.
        Assert.True(CBool(CallMethod("SaveICUChecklist", Checklist("22/10/2026", "N", serial))))

        Dim row As Dictionary(Of String, Object) = ChartRow("22/10/2026")
        Assert.Equal(serial, row("ICNNO"))
        ' The save's SatOrder comes back as StatOrder, and the ETT section comes back under
        ' upper-case names such as ETTDAY and FOLEYSDAY.
        Assert.Equal("N|Y|Soft diet|Bronchoscopy|Chest X-ray", Fields(row, "Bath", "Foleycare", "SoftDiet", "SpProcedure", "StatOrder"))
        Assert.Equal("7.5|2|Right IJ|3|16 Fr|4|None|0|Left radial|1", Fields(row, "ETT", "ETTDAY", "CVPLINE", "CVPLINEDAY", "FOLEYSCATH",
            "FOLEYSDAY", "PACINGCATH", "PACINGCATHDAY", "ARTLINE", "ARTLINEDAY"))
        Assert.Equal("Stable|Extubation trial|Family visit|Slept well", Fields(row, "Condition", "Morning", "Afternoon", "Night"))
    End Sub

    <Fact>
    Public Sub DayWithoutAChartRowAnswersEmpty()
        ' No test saves on 23/10/2026, so the read finds no row.
        Assert.Empty(ChartRow("23/10/2026"))
    End Sub

End Class
