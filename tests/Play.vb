''' <summary>
''' Drives the main window as a player does: fills its boxes and clicks its buttons.
''' </summary>
Module Play
    ''' <summary>
    ''' Shows a new window, whose Load starts a game at level 3 with utilisation 0.7 and 0.6.
    ''' Numbers and dates are read in the invariant culture, whatever the machine's.
    ''' </summary>
    Function NewGame() As frmTampil
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim form As New frmTampil()
        form.Show()
        Return form
    End Function

    Sub Opening(ByVal form As frmTampil, ByVal g1mB As String, ByVal g1mC As String, ByVal g1mD As String, ByVal g1mE As String, ByVal g1mF As String)
        form.txtG1mB.Text = g1mB
        form.txtG1mC.Text = g1mC
        form.txtG1mD.Text = g1mD
        form.txtG1mE.Text = g1mE
        form.txtG1mF.Text = g1mF
        form.btnAwal.PerformClick()
    End Sub

    ''' <summary>The opening stock of the issues' example run: 10 mB, 0 mC, 0 mD, 20 mE, 30 mF.</summary>
    Function StartedGame() As frmTampil
        Dim form = NewGame()
        Opening(form, "10", "0", "0", "20", "30")
        Return form
    End Function

    Sub PlayDay(ByVal form As frmTampil, ByVal beli As String, ByVal qtyBeli As String, ByVal m1 As String, ByVal m2 As String, ByVal qtyA As String)
        form.cboBeli.Text = beli
        form.txtQtyBeli.Text = qtyBeli
        form.cboM1.Text = m1
        form.cboM2.Text = m2
        form.txtQtyA.Text = qtyA
        form.btnNext.PerformClick()
    End Sub

    ''' <summary>Day 1 of the example run: buy mC 10, M1 "mF 20", M2 "mE 21", A 0.</summary>
    Sub PlayDay1(ByVal form As frmTampil)
        PlayDay(form, "mC", "10", "mF 20", "mE 21", "0")
    End Sub
End Module
