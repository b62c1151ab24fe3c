''' <summary>
''' Charts medications and an hour's intake and output for IP1, reads them back in the chart day,
''' and checks the item list. Medication lists are comma-separated with an empty first slot, so
''' ",IT1,IT3" names two items and ",," holds two empty serials. A save with empty serials adds
''' rows, and a second save passing the IPNSLNO values that were read back updates the same rows in
''' place.
''' </summary>
Public Class MedicationsIntakeTests

    Private Shared Function Medications(ByVal items As String, ByVal quantities As String, ByVal serials As String) As Dictionary(Of String, String)
        Return Entry("01/11/2026", "01/11/2026 10", "Itemno", items, "ItemQty", quantities, "MedicationSLNO", serials)
    End Function

    <Fact>
    Public Sub MedicationsOfAnHourComeBackAndASaveWithTheirSerialsUpdatesThem()
        Assert.True(CBool(CallMethod("SaveICUMedicationsFluids", Medications(",IT1,IT3", ",100,1", ",,"))))
        Dim saved As List(Of Dictionary(Of String, Object)) = Rows("GetICUMedicationsFluids", ChartDay("01/11/2026"))

        ' Rows come in the order the items were listed, numbered from 1 in Order, and each carries
        ' its name from the item master.
        Assert.Equal({"IT1|Normal saline 0.9%|100|1", "IT3|Paracetamol 1 g|1|2"},
            saved.Select(Function(r) String.Join("|", r("Itno"), r("Item"), r("ItemQty"), r("Order"))))
        Assert.All(saved, Sub(r) Assert.Equal("01/11/2026 10:00:00", r("CardDate")))

        ' Rebuilds the serial list in the same shape, leading comma first, so that each serial
        ' lines up with its item.
        Dim serials As String = "," & String.Join(",", saved.Select(Function(r) r("IPNSLNO")))
        Assert.True(CBool(CallMethod("SaveICUMedicationsFluids", Medications(",IT1,IT3", ",250,2", serials))))
        Dim updated As List(Of Dictionary(Of String, Object)) = Rows("GetICUMedicationsFluids", ChartDay("01/11/2026"))

        Assert.Equal({"250", "2"}, updated.Select(Function(r) r("ItemQty")))
        Assert.Equal(saved.Select(Function(r) r("IPNSLNO")), updated.Select(Function(r) r("IPNSLNO")))
    End Sub

    <Fact>
    Public Sub IntakeAndOutputOfAnHourComeBack()
        Assert.True(CBool(CallMethod("SaveICUIntakeOutput", Entry("02/11/2026", "02/11/2026 14",
            "IVhourCode", "IT1", "IVhourlow", "100", "ChestTubeCode", "IT2", "ChestTube", "20", "Urine", "60", "Nasogastric", "10", "IVhourInSlno", "",
            "TubeFeedCode", "IT3", "TubeFeeding", "50", "StoolCode", "IT2", "Stool", "5", "TfeedingInSlno", "",
            "Inother", "150", "OutUrine", "60", "OutOther", "25", "OutNgt", "10"))))

        Dim lines As List(Of Dictionary(Of String, Object)) = Rows("GetICUIntake", ChartDay("02/11/2026"))

        ' One save yields two numbered lines. The first holds the IV hourly, chest tube, urine and
        ' nasogastric values; the second holds tube feeding and stool, with urine and NGT reading
        ' 0.
        Assert.Equal({"1|IT1|100|IT2|20|60|10", "2|IT3|50|IT2|5|0|0"}, lines.Select(Function(r) String.Join("|",
            r("SLNO"), r("ITEMOTH"), r("VALUEOTH"), r("OUTOTHITEM"), r("OUTOTHVALUE"), r("OUTURINE"), r("OUT_NGT"))))
        Assert.Equal("02/11/2026 14:00:00", lines(0)("CardDate"))
        Assert.Equal("PM", lines(0)("AMPM"))
    End Sub

    <Fact>
    Public Sub ItemListHoldsTheItemMaster()
        Dim items As List(Of Dictionary(Of String, Object)) = Rows("GetICUOtherItemcode", Params())

        ' The item list is ordered by name, not by code, so IT2 comes first.
        Assert.Equal({"IT2 Dextrose 5%", "IT1 Normal saline 0.9%", "IT3 Paracetamol 1 g"}, items.Select(Function(r) r("ItemCode") & " " & r("Item")))
    End Sub

End Class
