''' <summary>
''' One test for each job of the main window, with the values a run of the game gives.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Checks the state every new or restarted game must show: 2,000,000 cash, day 0, the first
    ''' date, the decision panel hidden, the opening button enabled, and the five G1 opening boxes
    ''' empty and editable.
    ''' </summary>
    Private Shared Sub AssertStartState(ByVal form As frmTampil)
        Assert.Equal("2,000,000.00", form.txtUang.Text)
        Assert.Equal("0", form.txtHari.Text)
        ' Compares the parsed date rather than its text, so the test holds for any display format;
        ' NewGame sets the invariant culture that Date.Parse reads with.
        Assert.Equal(#7/1/2011#, Date.Parse(form.txtTanggal.Text))
        Assert.False(form.grpKeputusan.Visible)
        Assert.True(form.btnAwal.Enabled)
        For Each box In {form.txtG1mB, form.txtG1mC, form.txtG1mD, form.txtG1mE, form.txtG1mF}
            Assert.Equal("", box.Text)
            Assert.False(box.ReadOnly)
        Next
    End Sub

    <Fact>
    Public Sub StartShowsNewGameAndWholeSchedule()
        Using form = NewGame()
            Assert.Equal("Velvivio 2011", form.Text)
            AssertStartState(form)
            ' Empty entries are dropped, so a trailing newline adds no line; 27 lines are the
            ' header plus 26 schedule rows, one for each playable day.
            Dim lines = form.txtPermintaan.Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal("Tanggal" & vbTab & "P1" & vbTab & "P2" & vbTab & "P3", lines(0))
            Assert.Equal(27, lines.Length)
            ' The rows skip day 03, so the schedule goes from 02 Sat straight to 04 Mon.
            Assert.StartsWith("01 Fri", lines(1))
            Assert.StartsWith("02 Sat", lines(2))
            Assert.StartsWith("04 Mon", lines(3))
        End Using
    End Sub

    <Fact>
    Public Sub OpeningStockIsPaidAndOpensThePanel()
        Using form = StartedGame()
            ' The opening stock of 10, 0, 0, 20 and 30 costs 60,000, so cash falls from 2,000,000
            ' to 1,940,000.
            Assert.Equal("1,940,000.00", form.txtUang.Text)
            Assert.True(form.grpKeputusan.Visible)
            Assert.True(form.txtG1mB.ReadOnly)
            Assert.True(form.txtG1mF.ReadOnly)
            Assert.False(form.btnAwal.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OpeningStockWithEmptyOrNonNumericBoxChangesNothing()
        Using form = NewGame()
            ' With mD and mE both empty, focus goes to mD, the first empty box in order, and
            ' nothing is paid.
            Opening(form, "10", "0", "", "", "30")
            Assert.Same(form.txtG1mD, form.ActiveControl)
            Assert.Equal("2,000,000.00", form.txtUang.Text)
            Assert.False(form.grpKeputusan.Visible)

            ' A non-numeric "x" is refused just like an empty box, while "0" in the other boxes is
            ' accepted.
            Opening(form, "10", "x", "0", "20", "30")
            Assert.Equal("2,000,000.00", form.txtUang.Text)
            Assert.False(form.grpKeputusan.Visible)
            Assert.True(form.btnAwal.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NextPlaysADay()
        Using form = StartedGame()
            PlayDay1(form)
            Assert.Equal("1", form.txtHari.Text)
            ' G1 keeps 8 of its 20 mE and 16 of its 30 mF, and G2 receives the 12 and 14 units
            ' processed.
            Assert.Equal("10", form.txtG1mC.Text)
            Assert.Equal("8", form.txtG1mE.Text)
            Assert.Equal("16", form.txtG1mF.Text)
            Assert.Equal("12", form.txtG2mE.Text)
            Assert.Equal("14", form.txtG2mF.Text)
            ' The day costs 7,000 + 7,200 + 10,000 = 24,200, so 1,940,000 becomes 1,915,800.
            Assert.Equal("1,915,800.00", form.txtUang.Text)
            Assert.Contains("Jual p1 = 0 lost P1 = 0", form.txtInfo.Text)
            Assert.Contains("A diproduksi sebanyak 0", form.txtInfo.Text)
            Assert.Contains("mF diproses sebanyak 14 dengan biaya Rp7000", form.txtInfo.Text)
            Assert.Contains("mE diproses sebanyak 12 dengan biaya Rp7200", form.txtInfo.Text)
            Assert.Contains("Beli mC sebanyak 10 unit dengan biaya Rp10000", form.txtInfo.Text)

            ' A blank A quantity refuses the whole day, and the day counter stays at 1.
            PlayDay(form, "mE", "4", "mB 20", "mC 20", "")
            Assert.Equal("1", form.txtHari.Text)
            ' A non-numeric purchase quantity is also refused, and the stock and cash checks show
            ' that no part of the day is applied.
            PlayDay(form, "mE", "abc", "mB 20", "mC 20", "0")
            Assert.Equal("1", form.txtHari.Text)
            Assert.Equal("10", form.txtG1mC.Text)
            Assert.Equal("1,915,800.00", form.txtUang.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SevenProductsRestartAndShowP1ToP7()
        Using form = StartedGame()
            ' Switching to seven products restarts the game, even after the opening has been paid.
            form.rdo7.Checked = True
            AssertStartState(form)
            Dim lines = form.txtPermintaan.Lines
            Assert.Equal("Tanggal" & vbTab & "P1" & vbTab & "P2" & vbTab & "P3" & vbTab & "P4" & vbTab & "P5" & vbTab & "P6" & vbTab & "P7", lines(0))
            Assert.Equal("04 Mon" & vbTab & "0" & vbTab & "2" & vbTab & "0" & vbTab & "1" & vbTab & "2" & vbTab & "0" & vbTab & "0", lines(3))

            Opening(form, "10", "0", "0", "20", "30")
            PlayDay1(form)
            ' Day 1 settles no demand, so each added product reports zero sales.
            For Each product In {"p4", "p5", "p6", "p7"}
                Assert.Contains("Jual " & product & " = 0", form.txtInfo.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RandomUtilisationRestartsWithinItsRanges()
        Using form = StartedGame()
            ' Turning on random utilisation restarts the game and draws M1 and M2 within their own
            ' ranges. Turning it off restores the fixed 0.7 and 0.6.
            form.chkUtilitas.Checked = True
            AssertStartState(form)
            Assert.InRange(CDbl(form.txtUtilitasM1.Text), 0.7, 0.9)
            Assert.InRange(CDbl(form.txtUtilitasM2.Text), 0.6, 0.8)

            form.chkUtilitas.Checked = False
            Assert.Equal("0.7", form.txtUtilitasM1.Text)
            Assert.Equal("0.6", form.txtUtilitasM2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetGameStartsOver()
        Using form = StartedGame()
            PlayDay1(form)
            ' Reset after a played day returns the window to the start state, and a second opening
            ' costs the same 60,000.
            form.btnReset.PerformClick()
            AssertStartState(form)

            Opening(form, "10", "0", "0", "20", "30")
            Assert.Equal("1,940,000.00", form.txtUang.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FinishValuesCashAndStock()
        Using form = StartedGame()
            ' Finishing straight after the opening values cash of 1,940,000 plus 60,000 of G1
            ' stock at 2,000,000 in total, and it disables Next.
            form.btnSelesai.PerformClick()
            Assert.False(form.btnNext.Enabled)
            Assert.Contains("Nilai uang Kas = 1,940,000.00", form.txtInfo.Text)
            Assert.Contains("Nilai persediaan di G1 = 60,000.00", form.txtInfo.Text)
            Assert.Contains("Nilai persediaan di G2 = 0.00", form.txtInfo.Text)
            Assert.Contains("Nilai persediaan di G3 = 0.00", form.txtInfo.Text)
            Assert.Contains("Nilai Total Kekayaan adalah Rp2,000,000.00", form.txtInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheClickAfterDay26EndsTheGame()
        Using form = StartedGame()
            ' Twenty-six days play without ending the game. The 27th click ends it instead of
            ' playing a day: the counter stays at 26 and the final valuation is written.
            For played = 1 To 26
                PlayDay(form, "mB", "0", "mB 20", "mC 20", "0")
            Next
            Assert.Equal("26", form.txtHari.Text)
            Assert.True(form.btnNext.Enabled)

            PlayDay(form, "mB", "0", "mB 20", "mC 20", "0")
            Assert.Equal("26", form.txtHari.Text)
            Assert.False(form.btnNext.Enabled)
            Assert.Contains("Nilai Total Kekayaan adalah Rp", form.txtInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' No Using block here, since clicking Exit disposes the form itself.
        Dim form = NewGame()
        form.btnKeluar.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
