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
            PlayDay(form, "mC", "10", "mF 20", "mE 21", "1")
            Assert.Contains("A gagal diproduksi", form.txtInfo.Text)
            Assert.Equal("0", form.txtG3A.Text)

            ' G2 holds 12 mE and 14 mF: 14 mF make 7 A, not the 10 ordered.
            PlayDay(form, "mE", "4", "mB 20", "mC 20", "10")
            Assert.Contains("A diproduksi sebanyak 7 dengan biaya Rp7000", form.txtInfo.Text)
            Assert.Equal("7", form.txtG3A.Text)
            Assert.Equal("5", form.txtG2mE.Text)
            Assert.Equal("0", form.txtG2mF.Text)
        End Using
    End Sub
End Class
