''' <summary>
''' The rules a played day rests on: processing, assembly, sales, costs and the closing valuation.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub MachinesProcessAllOrNothingBeforeThePurchaseArrives()
        Using form = StartedGame()
            ' M1 wants 14 mB while G1 holds 10; the 10 bought today arrive only after processing.
            PlayDay(form, "mB", "10", "mB 20", "mF 20", "0")
            Assert.Contains("mB gagal diproses", form.txtInfo.Text)
            Assert.Equal("20", form.txtG1mB.Text)
            Assert.Equal("0", form.txtG2mB.Text)
            Assert.Equal("18", form.txtG1mF.Text)
            Assert.Equal("12", form.txtG2mF.Text)
            Assert.Equal("1,915,200.00", form.txtUang.Text)

            ' M2 sees G1 after M1 has taken its share of mF: 18 - 14 leaves 4, short of 12.
            PlayDay(form, "mB", "0", "mF 20", "mF 20", "0")
            Assert.Contains("mF diproses sebanyak 14", form.txtInfo.Text)
            Assert.Contains("mF gagal diproses", form.txtInfo.Text)
            Assert.Equal("4", form.txtG1mF.Text)
            Assert.Equal("26", form.txtG2mF.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AssemblyOfAIsLimitedByStock()
        Using form = StartedGame()
            PlayDay(form, "mC", "10", "mB 20", "mC 20", "0")
            PlayDay(form, "mC", "0", "mF 20", "mE 21", "1")
            Assert.Contains("A gagal diproduksi", form.txtInfo.Text)
            Assert.DoesNotContain("Jumlah A", form.txtInfo.Text)
            Assert.Equal("0", form.txtG3A.Text)

            ' G2 holds 12 mE and 14 mF: 14 mF make 7 A, not the 10 ordered.
            PlayDay(form, "mE", "4", "mB 20", "mC 20", "10")
            Assert.Contains("A diproduksi sebanyak 7 dengan biaya Rp7000 Jumlah A dari 0 menjadi 7", form.txtInfo.Text)
            Assert.Equal("7", form.txtG3A.Text)
            Assert.Equal("5", form.txtG2mE.Text)
            Assert.Equal("0", form.txtG2mF.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ADayCostsWhatItsLinesList()
        Using form = StartedGame()
            PlayDay1(form)
            Assert.Contains("A diproduksi sebanyak 0 dengan biaya Rp0 Jumlah A dari 0 menjadi 0", form.txtInfo.Text)
            Assert.Contains("Beli mC sebanyak 10 unit dengan biaya Rp10000 Jumlah mC dari 0 menjadi 10", form.txtInfo.Text)

            PlayDay(form, "mE", "4", "mB 20", "mC 20", "5")
            Assert.Contains("A diproduksi sebanyak 5 dengan biaya Rp5000 Jumlah A dari 0 menjadi 5", form.txtInfo.Text)
            Assert.Contains("Beli mE sebanyak 4 unit dengan biaya Rp2000 Jumlah mE dari 8 menjadi 12", form.txtInfo.Text)
            Assert.Equal("1,908,800.00", form.txtUang.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FinishValuesEachG2MaterialAtItsClearancePrice()
        Using form = NewGame()
            Opening(form, "20", "20", "20", "20", "30")
            PlayDay(form, "mB", "0", "mB 20", "mC 20", "0")
            PlayDay(form, "mB", "0", "mD 18", "mE 21", "0")
            PlayDay(form, "mB", "0", "mF 20", "mC 20", "0")
            ' G2 holds 14 mB, 12 mC, 12 mD, 12 mE and 14 mF.
            form.btnSelesai.PerformClick()
            Assert.Contains("Nilai uang Kas = 1,831,200.00", form.txtInfo.Text)
            Assert.Contains("Nilai persediaan di G1 = 46,400.00", form.txtInfo.Text)
            Assert.Contains("Nilai persediaan di G2 = 41,600.00", form.txtInfo.Text)
            Assert.Contains("Nilai Total Kekayaan adalah Rp1,919,200.00", form.txtInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ADayDemandShortOfAnyMaterialIsLostWhole()
        Using form = StartedGame()
            PlayDay1(form)
            PlayDay(form, "mE", "4", "mB 20", "mC 20", "5")
            ' The first two days settle the empty entries 0 and 1 of the schedule.
            Assert.Contains("Total Lost Sale Rp0", form.txtInfo.Text)
            Dim cash = Double.Parse(form.txtUang.Text)

            ' Day 3 settles 04 Mon, 2 P2 (6 mC, 2 mD, 2 A): G2 holds A but no mC and no mD.
            PlayDay(form, "mB", "1", "mB 20", "mC 20", "0")
            Assert.Contains("Jual p2 = 0 lost P2 = 2", form.txtInfo.Text)
            Assert.Contains("Total Lost Sale Rp16000", form.txtInfo.Text)
            Assert.Equal("0", form.txtG2mC.Text)
            Assert.Equal("0", form.txtG2mD.Text)
            Assert.Equal("5", form.txtG3A.Text)
            Assert.Equal(cash - 16000 - 2000, Double.Parse(form.txtUang.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ADayDemandCoveredByStockIsSoldWhole()
        Using form = NewGame()
            Opening(form, "20", "20", "0", "20", "30")
            PlayDay(form, "mB", "0", "mB 20", "mE 21", "0")
            PlayDay(form, "mB", "0", "mF 20", "mC 20", "0")
            For played = 3 To 5
                PlayDay(form, "mB", "0", "mD 18", "mC 20", "0")
            Next
            ' Day 5 settles 06 Wed, 2 P1: 4 mB, 2 mC, 8 mE and 2 mF, and no A, of which G3 holds none.
            Assert.Contains("Jual p1 = 2 lost P1 = 0", form.txtInfo.Text)
            Assert.Contains("Total penjualan Rp36000", form.txtInfo.Text)
            Assert.Equal("10", form.txtG2mB.Text)
            Assert.Equal("10", form.txtG2mC.Text)
            Assert.Equal("0", form.txtG2mD.Text)
            Assert.Equal("4", form.txtG2mE.Text)
            Assert.Equal("12", form.txtG2mF.Text)
        End Using
    End Sub
End Class
