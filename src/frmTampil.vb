''' <summary>
''' Runs a day-by-day production and stock game on a Windows form. The player enters opening raw
''' stock, and each Next click then sells against a fixed demand table, assembles A, runs two
''' machines and buys one material, with the cash in uang changing at each step. All stock lives in
''' the shared matrix g: G1 raw materials are in row 0, G2 processed materials in row 1, and A in
''' g(2, 5). The table bom gives how much of each G2 material and of A one unit of each product
''' uses. Awal resets everything, btnAwal_Click records opening G1 stock before daily decisions
''' open, btnNext_Click drives pendapatan (with cek and UpdateGudang) and MenampilkanInfo, and
''' Selesai closes the run by valuing leftover stock.
''' </summary>
Public Class frmTampil


    ''' <summary>
    ''' Cash balance. Awal restores it to 2,000,000. Opening stock, purchases, processing and
    ''' assembly costs and lost-sale penalties subtract from it, and sales add to it.
    ''' </summary>
    Dim uang As Double = 2000000
    ''' <summary>
    ''' Start date. Every date in permintaan is an offset from it, with Sundays skipped.
    ''' </summary>
    Dim tanggal As Date = #7/1/2011#
    ''' <summary>
    ''' Stock matrix shared by every step. Row 0 columns 0 to 4 hold mB to mF in G1, and row 1
    ''' columns 0 to 4 hold the same materials after processing (G2). Only column 5 of row 2 (A in
    ''' G3) is used; column 6 and column 5 of rows 0 and 1 are not read.
    ''' </summary>
    Dim g(2, 6) As Integer
    ''' <summary>
    ''' j is the cursor and k the day offset of the date loop in IsiDataPermintaan. Being fields,
    ''' they keep their values between calls, and nothing in this class resets them.
    ''' </summary>
    Dim j, k As Integer
    Dim kepBeli As String
    Dim kepProsesM1 As String
    Dim kepProsesM2 As String
    ''' <summary>
    ''' Quantities parsed from the controls on each Next click. kepQtyA may be lowered to what the
    ''' stock allows.
    ''' </summary>
    Dim kepQtyBeli As Integer
    Dim kepQtyM1 As Integer
    Dim kepQtyM2 As Integer
    Dim kepQtyA As Integer

    Dim statusBeli As String
    Dim statusProsesM1 As String
    Dim statusprosesM2 As String
    Dim statusProduksiA As String
    Dim statusG1 As String
    Dim statusG2M1 As String
    Dim statusG2M2 As String
    Dim statusG3 As String

    Dim statusBiayaBeli As String
    Dim statusBiayaProses As String
    Dim statusBiayaProduksi As String
    ''' <summary>
    ''' Sum of the day's purchase, processing and assembly costs, deducted once per click.
    ''' </summary>
    Dim totalBiaya As Integer

    Dim biayaBeli As Integer
    Dim biayaProsesM1 As Integer
    Dim biayaProsesM2 As Integer
    Dim biayaProduksi As Integer
    Dim hargaBeli As Integer

    ''' <summary>
    ''' Completed days, 0 to 26. It indexes the date shown next, and hari - 1 indexes the demand
    ''' settled on the current click.
    ''' </summary>
    Dim hari As Integer

    ''' <summary>
    ''' Set to 3, 5 or 7 only by pilihLevel. Products beyond it are neither sold nor listed. At its
    ''' initial 0, nothing sells and no demand table is written.
    ''' </summary>
    Dim level As Integer
    ''' <summary>
    ''' Inclusive permintaan index range that TampilDatapermintaan lists.
    ''' </summary>
    Dim start As Integer
    Dim finish As Integer

    ''' <summary>
    ''' Totals and per-product sold and lost units, recomputed by pendapatan each day.
    ''' MenampilkanInfo reads penjualan and lostsale.
    ''' </summary>
    Dim totalpendapatan As Integer
    Dim penjualan As Integer
    Dim lostsale As Integer
    Dim p1Jual As Integer
    Dim p2Jual As Integer
    Dim p3Jual As Integer
    Dim p4Jual As Integer
    Dim p5Jual As Integer
    Dim p6Jual As Integer
    Dim p7Jual As Integer
    Dim p1Lost As Integer
    Dim p2Lost As Integer
    Dim p3Lost As Integer
    Dim p4Lost As Integer
    Dim p5Lost As Integer
    Dim p6Lost As Integer
    Dim p7Lost As Integer

    Dim nilaiG1 As Integer
    Dim nilaiG2 As Integer
    Dim nilaiG3 As Integer

    ''' <summary>
    ''' Random utilisation offsets, each in the range 0 to under 0.2.
    ''' </summary>
    Dim rndM1 As Double
    Dim rndM2 As Double

    ''' <summary>
    ''' Text lines built during a click and joined in order by MenampilkanInfo.
    ''' </summary>
    Dim infoP1 As String
    Dim infoP2 As String
    Dim infoP3 As String
    Dim infoP4 As String
    Dim infop5 As String
    Dim infoP6 As String
    Dim infoP7 As String
    Dim infoproduksiA As String
    Dim infoprosesM1 As String
    Dim infoprosesM2 As String
    Dim infoBeli As String

    ''' <summary>
    ''' Sale price per unit, credited only when a product's whole daily demand can be built from
    ''' stock.
    ''' </summary>
    Const hargaP1 As Integer = 18000
    Const hargaP2 As Integer = 20000
    Const hargaP3 As Integer = 21000
    Const hargaP4 As Integer = 30000
    Const hargaP5 As Integer = 30000
    Const hargaP6 As Integer = 40000
    Const hargaP7 As Integer = 40000

    ''' <summary>
    ''' Purchase price per unit of mB to mF. It is used for opening stock, daily buying and the
    ''' closing value of G1.
    ''' </summary>
    Const hargaB As Integer = 2000
    Const hargaC As Integer = 1000
    Const hargaD As Integer = 800
    Const hargaE As Integer = 500
    Const hargaF As Integer = 1000

    ''' <summary>
    ''' Penalty per unit of unmet demand, subtracted from cash in pendapatan.
    ''' </summary>
    Const lostP1 As Integer = 7000
    Const lostP2 As Integer = 8000
    Const lostp3 As Integer = 10000
    Const lostp4 As Integer = 8500
    Const lostp5 As Integer = 12000
    Const lostp6 As Integer = 20000
    Const lostp7 As Integer = 20000

    Const obralG2A As Integer = 250
    Const obralG2B As Integer = 1000
    Const obralG2C As Integer = 500
    Const obralG2D As Integer = 600
    Const obralG2E As Integer = 500
    Const obralG2F As Integer = 600

    ''' <summary>
    ''' One day of demand: its calendar date and the units wanted of P1 to P7.
    ''' </summary>
    Structure demand
        Dim tgl As Date
        Dim P1 As Integer
        Dim P2 As Integer
        Dim P3 As Integer
        Dim P4 As Integer
        Dim P5 As Integer
        Dim P6 As Integer
        Dim P7 As Integer
    End Structure
    ''' <summary>
    ''' 27 days, indexed 0 to 26. DataPermintaan sets quantities only for 2 to 25, so days 0, 1 and
    ''' 26 demand nothing.
    ''' </summary>
    Dim permintaan(26) As demand

    ''' <summary>
    ''' Rows are P1 to P7. Columns 0 to 4 are G2 materials mB to mF and column 5 is A. Example: row
    ''' 1 (P2) needs 3 mC, 1 mD and 1 A per unit.
    ''' </summary>
    Dim bom(6, 5) As Integer
    ''' <summary>
    ''' If no button is checked, level keeps its previous value.
    ''' </summary>
    Sub pilihLevel()
        If rdo3.Checked = True Then
            level = 3
        ElseIf rdo5.Checked = True Then
            level = 5
        ElseIf rdo7.Checked = True Then
            level = 7
        End If
    End Sub
    ''' <summary>
    ''' Restores the starting state and restarts the run. It is called at load, by Reset, and
    ''' whenever a level button or the utilisation box changes.
    ''' </summary>
    Sub Awal()
        btnNext.Enabled = True
        txtTanggal.Text = Format(tanggal, "Medium Date")
        txtHari.Text = 0
        txtG1P.Text = 0
        txtG1mB.Text = ""
        txtG1mC.Text = ""
        txtG1mD.Text = ""
        txtG1mE.Text = ""
        txtG1mF.Text = ""
        txtG2mB.Text = 0
        txtG2mC.Text = 0
        txtG2mD.Text = 0
        txtG2mE.Text = 0
        txtG2mF.Text = 0
        txtG2P.Text = 0
        txtG3A.Text = 0
        txtG3P.Text = 0

        cboM1.Text = ""
        cboM2.Text = ""
        cboBeli.Text = ""
        txtQtyA.Text = ""
        txtQtyBeli.Text = ""
        grpKeputusan.Visible = False
        btnAwal.Enabled = True
        ' Reopens the G1 boxes so opening stock can be entered again; btnAwal_Click locks them
        ' once it is accepted.
        txtG1mB.ReadOnly = False
        txtG1mC.ReadOnly = False
        txtG1mD.ReadOnly = False
        txtG1mE.ReadOnly = False
        txtG1mF.ReadOnly = False
        txtG1mB.Focus()
        '-----isi matriks gudang-----------------
        For m = 0 To 2
            For n = 0 To 6
                g(m, n) = 0
            Next
        Next

        '----isi nilai var kas dan tanggal------------
        uang = 2000000
        txtUang.Text = Format(uang, "standard")
        tanggal = #7/1/2011#
        nilaiG1 = 0
        nilaiG2 = 0

        '-------isi variabel lain-----------------
        hari = 0

        infoBeli = ""
        infoP1 = ""
        infoP2 = ""
        infoP3 = ""
        infoP4 = ""
        infop5 = ""
        infoP6 = ""
        infoP7 = ""
        infoproduksiA = ""
        infoprosesM1 = ""
        infoprosesM2 = ""

        ' Fills the utilisation boxes that btnNext_Click multiplies into machine capacity.
        randomUtilitas()
        'isi bom
        IsiBom()
        'isi data permintaan
        IsiDataPermintaan()
        ' pilihLevel must run before this last TampilDatapermintaan. The table that
        ' IsiDataPermintaan just drew used the previous level; this redraw uses the current one.
        pilihLevel()
        TampilDatapermintaan()
    End Sub
    ''' <summary>
    ''' Gives each day index a date and skips Sundays. When index j would land on a Sunday, k moves
    ''' one further, so that index takes the Monday and every later index shifts a day. Example: if
    ''' j = 2 at k = 2 is a Sunday, k becomes 3 for j = 2, and j = 3 gets k = 4. Because j stays at
    ''' 27 after the first call, later calls keep the first dates.
    ''' </summary>
    Sub IsiDataPermintaan()
        Do While j <= 26
            permintaan(j).tgl = tanggal.AddDays(k)
            If permintaan(j).tgl.DayOfWeek = DayOfWeek.Sunday Then
                k = k + 1
            End If
            permintaan(j).tgl = tanggal.AddDays(k)
            j = j + 1
            k = k + 1
        Loop

        ' Quantities are filled first so the table drawn next shows them.
        DataPermintaan()
        TampilDatapermintaan()


    End Sub
    ''' <summary>
    ''' Fixed recipe table, filled on every Awal. cek and UpdateGudang read it by product row.
    ''' </summary>
    Sub IsiBom()
        bom(0, 0) = 2
        bom(0, 1) = 1
        bom(0, 2) = 0
        bom(0, 3) = 4
        bom(0, 4) = 1
        bom(0, 5) = 0

        bom(1, 0) = 0
        bom(1, 1) = 3
        bom(1, 2) = 1
        bom(1, 3) = 0
        bom(1, 4) = 0
        bom(1, 5) = 1

        bom(2, 0) = 2
        bom(2, 1) = 0
        bom(2, 2) = 0
        bom(2, 3) = 1
        bom(2, 4) = 0
        bom(2, 5) = 1

        bom(3, 0) = 2
        bom(3, 1) = 0
        bom(3, 2) = 1
        bom(3, 3) = 0
        bom(3, 4) = 0
        bom(3, 5) = 2

        bom(4, 0) = 0
        bom(4, 1) = 1
        bom(4, 2) = 0
        bom(4, 3) = 3
        bom(4, 4) = 1
        bom(4, 5) = 2

        bom(5, 0) = 1
        bom(5, 1) = 2
        bom(5, 2) = 2
        bom(5, 3) = 0
        bom(5, 4) = 1
        bom(5, 5) = 1

        bom(6, 0) = 0
        bom(6, 1) = 1
        bom(6, 2) = 0
        bom(6, 3) = 1
        bom(6, 4) = 3
        bom(6, 5) = 0

    End Sub

    ''' <summary>
    ''' Builds the tables and the initial display before the form is first shown.
    ''' </summary>
    Private Sub frmTampil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Awal()

    End Sub

    ''' <summary>
    ''' Records opening G1 stock and pays for it. If a box is empty, focus goes to the first empty
    ''' one, from mB to mF, and nothing is recorded. Example: 10 mB and 20 mE cost 10 * 2000 + 20 *
    ''' 500 = 30,000.
    ''' </summary>
    Private Sub btnAwal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAwal.Click
        If txtG1mB.Text = "" Or txtG1mC.Text = "" Or txtG1mD.Text = "" _
            Or txtG1mE.Text = "" Or txtG1mF.Text = "" Then
            If txtG1mB.Text = "" Then
                txtG1mB.Focus()
            ElseIf txtG1mC.Text = "" Then
                txtG1mC.Focus()
            ElseIf txtG1mD.Text = "" Then
                txtG1mD.Focus()
            ElseIf txtG1mE.Text = "" Then
                txtG1mE.Focus()
            ElseIf txtG1mF.Text = "" Then
                txtG1mF.Focus()
            End If
        Else
            Try

                ' The Text values convert implicitly. A non-numeric entry throws, and the catch
                ' leaves with the earlier boxes already copied into g but no money deducted and
                ' the button still enabled.
                g(0, 0) = txtG1mB.Text
                g(0, 1) = txtG1mC.Text
                g(0, 2) = txtG1mD.Text
                g(0, 3) = txtG1mE.Text
                g(0, 4) = txtG1mF.Text

                uang = uang - ((txtG1mB.Text * hargaB) + (txtG1mC.Text * hargaC) + (txtG1mD.Text * hargaD) + (txtG1mE.Text * hargaE) + (txtG1mF.Text * hargaF))
                txtUang.Text = Format(uang, "standard")

                ' Disabling this button and showing grpKeputusan moves play into the daily
                ' decision phase.
                btnAwal.Enabled = False
                grpKeputusan.Visible = True
                txtG1mB.ReadOnly = True
                txtG1mC.ReadOnly = True
                txtG1mD.ReadOnly = True
                txtG1mE.ReadOnly = True
                txtG1mF.ReadOnly = True
                txtG1mB.TabIndex = 0
                txtG1mC.TabIndex = 0
                txtG1mD.TabIndex = 0
                txtG1mE.TabIndex = 0
                txtG1mF.TabIndex = 0
                cboBeli.Focus()

            Catch ex As Exception
                Exit Sub
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fixed demand for day indexes 2 to 25. Index 0 and 1 rows and index 26 keep zero quantities.
    ''' </summary>
    Sub DataPermintaan()

        permintaan(2).P1 = 0
        permintaan(2).P2 = 2
        permintaan(2).P3 = 0
        permintaan(2).P4 = 1
        permintaan(2).P5 = 2
        permintaan(2).P6 = 0
        permintaan(2).P7 = 0

        permintaan(3).P1 = 0
        permintaan(3).P2 = 0
        permintaan(3).P3 = 1
        permintaan(3).P4 = 2
        permintaan(3).P5 = 2
        permintaan(3).P6 = 1
        permintaan(3).P7 = 0

        permintaan(4).P1 = 2
        permintaan(4).P2 = 0
        permintaan(4).P3 = 0
        permintaan(4).P4 = 1
        permintaan(4).P5 = 0
        permintaan(4).P6 = 1
        permintaan(4).P7 = 0

        permintaan(5).P1 = 1
        permintaan(5).P2 = 0
        permintaan(5).P3 = 1
        permintaan(5).P4 = 0
        permintaan(5).P5 = 2
        permintaan(5).P6 = 0
        permintaan(5).P7 = 2

        permintaan(6).P1 = 0
        permintaan(6).P2 = 2
        permintaan(6).P3 = 0
        permintaan(6).P4 = 1
        permintaan(6).P5 = 1
        permintaan(6).P6 = 0
        permintaan(6).P7 = 1

        permintaan(7).P1 = 1
        permintaan(7).P2 = 0
        permintaan(7).P3 = 1
        permintaan(7).P4 = 2
        permintaan(7).P5 = 0
        permintaan(7).P6 = 1
        permintaan(7).P7 = 0

        permintaan(8).P1 = 0
        permintaan(8).P2 = 0
        permintaan(8).P3 = 1
        permintaan(8).P4 = 2
        permintaan(8).P5 = 1
        permintaan(8).P6 = 1
        permintaan(8).P7 = 0

        permintaan(9).P1 = 2
        permintaan(9).P2 = 0
        permintaan(9).P3 = 0
        permintaan(9).P4 = 1
        permintaan(9).P5 = 1
        permintaan(9).P6 = 0
        permintaan(9).P7 = 1

        permintaan(10).P1 = 2
        permintaan(10).P2 = 0
        permintaan(10).P3 = 0
        permintaan(10).P4 = 1
        permintaan(10).P5 = 2
        permintaan(10).P6 = 1
        permintaan(10).P7 = 0

        permintaan(11).P1 = 1
        permintaan(11).P2 = 1
        permintaan(11).P3 = 0
        permintaan(11).P4 = 0
        permintaan(11).P5 = 0
        permintaan(11).P6 = 1
        permintaan(11).P7 = 0

        permintaan(12).P1 = 1
        permintaan(12).P2 = 1
        permintaan(12).P3 = 0
        permintaan(12).P4 = 2
        permintaan(12).P5 = 0
        permintaan(12).P6 = 0
        permintaan(12).P7 = 1

        permintaan(13).P1 = 0
        permintaan(13).P2 = 1
        permintaan(13).P3 = 1
        permintaan(13).P4 = 0
        permintaan(13).P5 = 0
        permintaan(13).P6 = 2
        permintaan(13).P7 = 1

        permintaan(14).P1 = 0
        permintaan(14).P2 = 2
        permintaan(14).P3 = 0
        permintaan(14).P4 = 2
        permintaan(14).P5 = 1
        permintaan(14).P6 = 0
        permintaan(14).P7 = 1

        permintaan(15).P1 = 2
        permintaan(15).P2 = 0
        permintaan(15).P3 = 0
        permintaan(15).P4 = 1
        permintaan(15).P5 = 1
        permintaan(15).P6 = 2
        permintaan(15).P7 = 0

        permintaan(16).P1 = 0
        permintaan(16).P2 = 2
        permintaan(16).P3 = 0
        permintaan(16).P4 = 2
        permintaan(16).P5 = 1
        permintaan(16).P6 = 1
        permintaan(16).P7 = 2

        permintaan(17).P1 = 1
        permintaan(17).P2 = 2
        permintaan(17).P3 = 0
        permintaan(17).P4 = 2
        permintaan(17).P5 = 1
        permintaan(17).P6 = 0
        permintaan(17).P7 = 1

        permintaan(18).P1 = 2
        permintaan(18).P2 = 0
        permintaan(18).P3 = 0
        permintaan(18).P4 = 1
        permintaan(18).P5 = 1
        permintaan(18).P6 = 0
        permintaan(18).P7 = 1

        permintaan(19).P1 = 2
        permintaan(19).P2 = 0
        permintaan(19).P3 = 0
        permintaan(19).P4 = 1
        permintaan(19).P5 = 0
        permintaan(19).P6 = 1
        permintaan(19).P7 = 1


        permintaan(20).P1 = 2
        permintaan(20).P2 = 0
        permintaan(20).P3 = 0
        permintaan(20).P4 = 0
        permintaan(20).P5 = 1
        permintaan(20).P6 = 0
        permintaan(20).P7 = 1

        permintaan(21).P1 = 0
        permintaan(21).P2 = 0
        permintaan(21).P3 = 1
        permintaan(21).P4 = 1
        permintaan(21).P5 = 0
        permintaan(21).P6 = 1
        permintaan(21).P7 = 0

        permintaan(22).P1 = 0
        permintaan(22).P2 = 2
        permintaan(22).P3 = 0
        permintaan(22).P4 = 1
        permintaan(22).P5 = 0
        permintaan(22).P6 = 1
        permintaan(22).P7 = 2

        permintaan(23).P1 = 0
        permintaan(23).P2 = 1
        permintaan(23).P3 = 1
        permintaan(23).P4 = 1
        permintaan(23).P5 = 2
        permintaan(23).P6 = 0
        permintaan(23).P7 = 2

        permintaan(24).P1 = 1
        permintaan(24).P2 = 2
        permintaan(24).P3 = 0
        permintaan(24).P4 = 1
        permintaan(24).P5 = 0
        permintaan(24).P6 = 2
        permintaan(24).P7 = 1

        permintaan(25).P1 = 0
        permintaan(25).P2 = 0
        permintaan(25).P3 = 1
        permintaan(25).P4 = 1
        permintaan(25).P5 = 0
        permintaan(25).P6 = 1
        permintaan(25).P7 = 1
    End Sub
    ''' <summary>
    ''' Before day 2 the full range 0 to 25 is listed. After that a six-row window is listed: hari 2
    ''' to 7 shows 2 to 7, 8 to 13 shows 8 to 13, and so on. Example: hari = 9 lists indexes 8 to
    ''' 13. At hari = 26 no branch matches, so start and finish stay at 20 to 25.
    ''' </summary>
    Sub TampilDatapermintaan()
        If hari < 2 Then
            start = 0
            finish = 25
        ElseIf hari < 8 Then
            start = 2
            finish = 7
        ElseIf hari < 14 Then
            start = 8
            finish = 13
        ElseIf hari < 20 Then
            start = 14
            finish = 19
        ElseIf hari < 26 Then
            start = 20
            finish = 25
        End If


        ' The columns follow level: P1 to P3, P1 to P5, or all seven. Each row begins with the day
        ' number and short weekday.
        If level = 3 Then
            txtPermintaan.Text = "Tanggal" & vbTab & "P1" & vbTab & "P2" & vbTab & "P3" & vbNewLine
            For i = start To finish
                txtPermintaan.Text = txtPermintaan.Text & _
                Format(permintaan(i).tgl, "dd ddd") & vbTab & _
                permintaan(i).P1 & vbTab & _
                permintaan(i).P2 & vbTab & _
                permintaan(i).P3 & vbTab & vbNewLine
            Next
        ElseIf level = 5 Then
            txtPermintaan.Text = "Tanggal" & vbTab & "P1" & vbTab & "P2" & vbTab & "P3" _
            & vbTab & "P4" & vbTab & "P5" & vbNewLine
            For i = start To finish
                txtPermintaan.Text = txtPermintaan.Text & _
                Format(permintaan(i).tgl, "dd ddd") & vbTab & _
                permintaan(i).P1 & vbTab & _
                permintaan(i).P2 & vbTab & _
                permintaan(i).P3 & vbTab & _
                permintaan(i).P4 & vbTab & _
                permintaan(i).P5 & vbNewLine
            Next
        ElseIf level = 7 Then
            txtPermintaan.Text = "Tanggal" & vbTab & "P1" & vbTab & "P2" & vbTab & "P3" _
            & vbTab & "P4" & vbTab & "P5" & vbTab & "P6" & vbTab & "P7" & vbNewLine
            For i = start To finish
                txtPermintaan.Text = txtPermintaan.Text & _
                Format(permintaan(i).tgl, "dd ddd") & vbTab & _
                permintaan(i).P1 & vbTab & _
                permintaan(i).P2 & vbTab & _
                permintaan(i).P3 & vbTab & _
                permintaan(i).P4 & vbTab & _
                permintaan(i).P5 & vbTab & _
                permintaan(i).P6 & vbTab & _
                permintaan(i).P7 & vbNewLine
            Next
        End If

    End Sub

    ''' <summary>
    ''' Plays one day in a fixed order. Sales use stock as it stood before today's work. Then A is
    ''' built from G2 mE and mF, the machines move G1 stock to G2, and the purchase lands in G1
    ''' last. So material processed or bought today only serves later days. Costs are deducted and
    ''' the info box rebuilt at the end.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' New utilisation values are drawn on every click, even one that stops at the checks
        ' below. The values used for capacity are these fresh ones, not the ones shown before the
        ' click.
        randomUtilitas()

        If cboM1.Text = "" Or cboM2.Text = "" Or cboBeli.Text = "" Or txtQtyBeli.Text = "" Or txtQtyA.Text = "" Then
            Exit Sub
        End If
        ' At hari = 26 the click ends the game instead of advancing. Because this comes after the
        ' empty-field check, the fields must still be filled to reach it.
        If hari = 26 Then
            Selesai()
            Exit Sub
        End If
        'menghitung-----------------------------------------------------------------------------------

        biayaBeli = 0
        biayaProsesM1 = 0
        biayaProsesM2 = 0
        biayaProduksi = 0

        ' A quantity or machine entry that is not a number ends the click here, before the day
        ' is advanced, as an empty field does.
        Try
            kepBeli = cboBeli.Text
            kepQtyBeli = CInt(txtQtyBeli.Text)

            ' Characters 1 and 2 of each machine choice are the material code that selects the
            ' branch further down.
            kepProsesM1 = Mid(cboM1.Text, 1, 2)
            kepProsesM2 = Mid(cboM2.Text, 1, 2)

            ' Characters 4 and 5 are read as a number and scaled by utilisation, with Int
            ' truncating. Example: text "mB 50" at 0.75 gives Int(37.5) = 37 units.
            kepQtyM1 = Int(CDbl(Mid(cboM1.Text, 4, 2)) * CDbl(txtUtilitasM1.Text))
            kepQtyM2 = Int(CDbl(Mid(cboM2.Text, 4, 2)) * CDbl(txtUtilitasM2.Text))

            kepQtyA = CInt(txtQtyA.Text)
        Catch ex As Exception
            Exit Sub
        End Try

        ' hari advances before pendapatan, which reads index hari - 1, so the first click settles
        ' index 0.
        hari = hari + 1

        pendapatan()

        statusProduksiA = ""
        statusG3 = ""
        ' A full run needs one mE and two mF from G2 per A, at 1000 per A.
        If g(1, 3) >= kepQtyA And g(1, 4) >= (2 * kepQtyA) Then
            statusG3 = "Jumlah A dari " & g(2, 5) & " menjadi " & (g(2, 5) + kepQtyA)

            g(2, 5) = g(2, 5) + kepQtyA
            g(1, 3) = g(1, 3) - kepQtyA
            g(1, 4) = g(1, 4) - (2 * kepQtyA)

            biayaProduksi = kepQtyA * 1000
            statusProduksiA = "A diproduksi sebanyak " & kepQtyA & " dengan biaya Rp" & biayaProduksi
        ElseIf g(1, 3) >= 1 Or g(1, 4) >= 2 Then
            If g(1, 3) <= g(1, 4) \ 2 Then
                kepQtyA = g(1, 3)
            Else
                kepQtyA = g(1, 4) \ 2
            End If
            statusG3 = "Jumlah A dari " & g(2, 5) & " menjadi " & (g(2, 5) + kepQtyA)

            g(2, 5) = g(2, 5) + kepQtyA
            g(1, 3) = g(1, 3) - kepQtyA
            g(1, 4) = g(1, 4) - (2 * kepQtyA)

            biayaProduksi = kepQtyA * 1000
            statusProduksiA = "A diproduksi sebanyak " & kepQtyA & " dengan biaya Rp" & biayaProduksi
        Else
            statusProduksiA = "A gagal diproduksi"
        End If
        txtG3A.Text = g(2, 5)

        txtG2mE.Text = g(1, 3)
        txtG2mF.Text = g(1, 4)

        statusG2M1 = ""
        statusProsesM1 = ""
        ' M1 accepts mB, mD or mF at 500, 600 or 500 per unit. A run is all or nothing: if G1
        ' holds fewer than kepQtyM1, nothing moves and nothing is charged. Any other code leaves
        ' both statuses empty.
        If kepProsesM1 = "mB" Then
            If g(0, 0) >= kepQtyM1 Then
                statusG2M1 = "Jumlah mB di G2 dari " & g(1, 0) & " menjadi " & (g(1, 0) + kepQtyM1)
                g(1, 0) = g(1, 0) + kepQtyM1
                g(0, 0) = g(0, 0) - kepQtyM1

                txtG1mB.Text = g(0, 0)
                txtG2mB.Text = g(1, 0)

                biayaProsesM1 = kepQtyM1 * 500
                statusProsesM1 = "mB diproses sebanyak " & kepQtyM1 & " dengan biaya Rp" & biayaProsesM1
            Else
                statusProsesM1 = "mB gagal diproses"
            End If
        ElseIf kepProsesM1 = "mD" Then
            If g(0, 2) >= kepQtyM1 Then
                statusG2M1 = "Jumlah mD dari " & g(1, 2) & " menjadi " & (g(1, 2) + kepQtyM1)

                g(1, 2) = g(1, 2) + kepQtyM1
                g(0, 2) = g(0, 2) - kepQtyM1

                txtG1mD.Text = g(0, 2)
                txtG2mD.Text = g(1, 2)

                biayaProsesM1 = kepQtyM1 * 600
                statusProsesM1 = "mD diproses sebanyak " & kepQtyM1 & " dengan biaya Rp" & biayaProsesM1
            Else
                statusProsesM1 = "mD gagal diproses"
            End If
        ElseIf kepProsesM1 = "mF" Then
            If g(0, 4) >= kepQtyM1 Then
                statusG2M1 = "Jumlah mF dari " & g(1, 4) & " menjadi " & (g(1, 4) + kepQtyM1)
                g(1, 4) = g(1, 4) + kepQtyM1
                g(0, 4) = g(0, 4) - kepQtyM1

                txtG1mF.Text = g(0, 4)
                txtG2mF.Text = g(1, 4)

                biayaProsesM1 = kepQtyM1 * 500
                statusProsesM1 = "mF diproses sebanyak " & kepQtyM1 & " dengan biaya Rp" & biayaProsesM1
            Else
                statusProsesM1 = "mF gagal diproses"
            End If
        End If

        statusG2M2 = ""
        statusprosesM2 = ""
        ' M2 accepts mC, mE or mF at 700, 600 or 400 per unit. It runs after M1, so when both pick
        ' mF it checks only what M1 left in g(0, 4).
        If kepProsesM2 = "mC" Then
            If g(0, 1) >= kepQtyM2 Then
                statusG2M2 = "Jumlah mC di G2 dari " & g(1, 1) & " menjadi " & (g(1, 1) + kepQtyM2)
                g(1, 1) = g(1, 1) + kepQtyM2
                g(0, 1) = g(0, 1) - kepQtyM2

                txtG1mC.Text = g(0, 1)
                txtG2mC.Text = g(1, 1)

                biayaProsesM2 = kepQtyM2 * 700
                statusprosesM2 = "mC diproses sebanyak " & kepQtyM2 & " dengan biaya Rp" & biayaProsesM2
            Else
                statusprosesM2 = "mC gagal diproses"
            End If
        ElseIf kepProsesM2 = "mE" Then
            If g(0, 3) >= kepQtyM2 Then
                statusG2M2 = "Jumlah mE dari " & g(1, 3) & " menjadi " & (g(1, 3) + kepQtyM2)
                g(1, 3) = g(1, 3) + kepQtyM2
                g(0, 3) = g(0, 3) - kepQtyM2

                txtG1mE.Text = g(0, 3)
                txtG2mE.Text = g(1, 3)

                biayaProsesM2 = kepQtyM2 * 600
                statusprosesM2 = "mE diproses sebanyak " & kepQtyM2 & " dengan biaya Rp" & biayaProsesM2
            Else
                statusprosesM2 = "mE gagal diproses"
            End If
        ElseIf kepProsesM2 = "mF" Then
            If g(0, 4) >= kepQtyM2 Then
                statusG2M2 = "Jumlah mF dari " & g(1, 4) & " menjadi " & (g(1, 4) + kepQtyM2)
                g(1, 4) = g(1, 4) + kepQtyM2
                g(0, 4) = g(0, 4) - kepQtyM2

                txtG1mF.Text = g(0, 4)
                txtG2mF.Text = g(1, 4)

                biayaProsesM2 = kepQtyM2 * 400
                statusprosesM2 = "mF diproses sebanyak " & kepQtyM2 & " dengan biaya Rp" & biayaProsesM2
            Else
                statusprosesM2 = "mF gagal diproses"
            End If
        End If

        statusG1 = ""
        ' The purchase is added to G1 after processing, so it can be processed from the next click
        ' on.
        If kepBeli = "mB" Then
            hargaBeli = hargaB
            statusG1 = "Jumlah mB dari " & g(0, 0) & " menjadi " & (g(0, 0) + kepQtyBeli)
            g(0, 0) = g(0, 0) + kepQtyBeli
            txtG1mB.Text = g(0, 0)
        ElseIf kepBeli = "mC" Then
            hargaBeli = hargaC
            statusG1 = "Jumlah mC dari " & g(0, 1) & " menjadi " & (g(0, 1) + kepQtyBeli)
            g(0, 1) = g(0, 1) + kepQtyBeli
            txtG1mC.Text = g(0, 1)
        ElseIf kepBeli = "mD" Then

            hargaBeli = hargaD
            statusG1 = "Jumlah mD dari " & g(0, 2) & " menjadi " & (g(0, 2) + kepQtyBeli)
            g(0, 2) = g(0, 2) + kepQtyBeli
            txtG1mD.Text = g(0, 2)
        ElseIf kepBeli = "mE" Then
            hargaBeli = hargaE
            statusG1 = "Jumlah mE dari " & g(0, 3) & " menjadi " & (g(0, 3) + kepQtyBeli)
            g(0, 3) = g(0, 3) + kepQtyBeli
            txtG1mE.Text = g(0, 3)
        ElseIf kepBeli = "mF" Then
            hargaBeli = hargaF
            statusG1 = "Jumlah mF dari " & g(0, 4) & " menjadi " & (g(0, 4) + kepQtyBeli)
            g(0, 4) = g(0, 4) + kepQtyBeli
            txtG1mF.Text = g(0, 4)
        End If

        ' hargaBeli comes from the branch above that matched kepBeli.
        biayaBeli = kepQtyBeli * hargaBeli
        statusBeli = "Beli " & kepBeli & " sebanyak " & kepQtyBeli & " unit dengan biaya Rp" _
        & biayaBeli


        ' Sales and penalties already moved cash inside pendapatan; only the day's costs are taken
        ' here.
        totalBiaya = biayaBeli + biayaProduksi + biayaProsesM1 + biayaProsesM2
        uang = uang - totalBiaya
        txtUang.Text = Format(uang, "standard")

        infoproduksiA = statusProduksiA & " " & statusG3 & vbNewLine
        infoprosesM1 = statusProsesM1 & " " & statusG2M1 & vbNewLine
        infoprosesM2 = statusprosesM2 & " " & statusG2M2 & vbNewLine
        infoBeli = statusBeli & " " & statusG1 & vbNewLine


        txtHari.Text = hari

        TampilDatapermintaan()
        ' hari now names the coming day, so this shows the date of the next demand index, at most
        ' 26, within permintaan.
        txtTanggal.Text = Format((permintaan(hari).tgl), "medium date")

        ' Cleared so each day needs new choices; the empty-field check rejects a click otherwise.
        cboBeli.Text = ""
        cboM1.Text = ""
        cboM2.Text = ""
        txtQtyA.Text = ""
        txtQtyBeli.Text = ""

        cboBeli.Focus()
        MenampilkanInfo()
    End Sub
    ''' <summary>
    ''' Settles the demand of index hari - 1 for each product up to level. cek decides whether the
    ''' whole quantity can be built from stock. UpdateGudang removes sold stock before the next
    ''' product is checked, so P1 claims stock first, then P2, and so on. Example: P2 demand 2 needs
    ''' 6 mC, 2 mD and 2 A. With that stock it earns 40,000; otherwise it is charged 16,000.
    ''' </summary>
    Sub pendapatan()
        totalpendapatan = 0
        penjualan = 0
        lostsale = 0
        Dim tgl As Integer = hari - 1
        If level >= 3 Then
            ' Zero demand skips cek and leaves stock untouched.
            If permintaan(tgl).P1 > 0 Then
                p1Jual = cek(0, permintaan(tgl).P1)
                p1Lost = permintaan(tgl).P1 - p1Jual
                UpdateGudang(0, p1Jual)
            Else
                p1Jual = 0
                p1Lost = 0
            End If
            If permintaan(tgl).P2 > 0 Then
                p2Jual = cek(1, permintaan(tgl).P2)
                p2Lost = permintaan(tgl).P2 - p2Jual
                UpdateGudang(1, p2Jual)
            Else
                p2Jual = 0
                p2Lost = 0
            End If
            If permintaan(tgl).P3 > 0 Then
                p3Jual = cek(2, permintaan(tgl).P3)
                p3Lost = permintaan(tgl).P3 - p3Jual
                UpdateGudang(2, p3Jual)
            Else
                p3Jual = 0
                p3Lost = 0
            End If

            infoP1 = "Jual p1 = " & p1Jual & " lost P1 = " & p1Lost & vbNewLine
            infoP2 = "Jual p2 = " & p2Jual & " lost P2 = " & p2Lost & vbNewLine
            infoP3 = "Jual p3 = " & p3Jual & " lost P3 = " & p3Lost & vbNewLine


            penjualan = penjualan + (p1Jual * hargaP1) + (p2Jual * hargaP2) + (p3Jual * hargaP3)

            lostsale = lostsale + (p1Lost * lostP1) + (p2Lost * lostP2) + (p3Lost * lostp3)
            If level >= 5 Then
                If permintaan(tgl).P4 > 0 Then
                    p4Jual = cek(3, permintaan(tgl).P4)
                    p4Lost = permintaan(tgl).P4 - p4Jual
                    UpdateGudang(3, p4Jual)
                Else
                    p4Jual = 0
                    p4Lost = 0
                End If
                If permintaan(tgl).P5 > 0 Then
                    p5Jual = cek(4, permintaan(tgl).P5)
                    p5Lost = permintaan(tgl).P5 - p5Jual
                    UpdateGudang(4, p5Jual)
                Else
                    p5Jual = 0
                    p5Lost = 0
                End If

                infoP4 = "Jual p4 = " & p4Jual & " lost P4 = " & p4Lost & vbNewLine
                infop5 = "Jual p5 = " & p5Jual & " lost P5 = " & p5Lost & vbNewLine

                penjualan = penjualan + (p4Jual * hargaP4) + (p5Jual * hargaP5)
                lostsale = lostsale + (p4Lost * lostp4) + (p5Lost * lostp5)

                If level = 7 Then
                    If permintaan(tgl).P6 > 0 Then
                        p6Jual = cek(5, permintaan(tgl).P6)
                        p6Lost = permintaan(tgl).P6 - p6Jual
                        UpdateGudang(5, p6Jual)
                    Else
                        p6Jual = 0
                        p6Lost = 0
                    End If
                    If permintaan(tgl).P7 > 0 Then
                        p7Jual = cek(6, permintaan(tgl).P7)
                        p7Lost = permintaan(tgl).P7 - p7Jual
                        UpdateGudang(6, p7Jual)
                    Else
                        p7Jual = 0
                        p7Lost = 0
                    End If
                    infoP6 = "Jual p6 = " & p6Jual & " lost P6 = " & p6Lost & vbNewLine
                    infoP7 = "Jual p7 = " & p7Jual & " lost P7 = " & p7Lost & vbNewLine

                    penjualan = penjualan + (p6Jual * hargaP6) + (p7Jual * hargaP7)
                    lostsale = lostsale + (p6Lost * lostp6) + (p7Lost * lostp7)
                End If
            End If
        End If

        ' Penalties can exceed sales, so the net can lower cash.
        uang = uang + (penjualan - lostsale)
        txtUang.Text = Format(uang, "standard")

    End Sub
    ''' <summary>
    ''' Rebuilds the info box from the texts set by pendapatan and btnNext_Click. Product lines
    ''' beyond level are left out.
    ''' </summary>
    Sub MenampilkanInfo()

        txtInfo.Text = ""
        If level >= 3 Then
            txtInfo.Text = txtInfo.Text & infoP1
            txtInfo.Text = txtInfo.Text & infoP2
            txtInfo.Text = txtInfo.Text & infoP3
            If level >= 5 Then
                txtInfo.Text = txtInfo.Text & infoP4
                txtInfo.Text = txtInfo.Text & infop5
                If level >= 7 Then
                    txtInfo.Text = txtInfo.Text & infoP6
                    txtInfo.Text = txtInfo.Text & infoP7
                End If
            End If
        End If

        txtInfo.Text = txtInfo.Text & "Total penjualan Rp" & penjualan & vbNewLine
        txtInfo.Text = txtInfo.Text & "Total Lost Sale Rp" & lostsale & vbNewLine
        txtInfo.Text = txtInfo.Text & infoproduksiA
        txtInfo.Text = txtInfo.Text & infoprosesM1
        txtInfo.Text = txtInfo.Text & infoprosesM2
        txtInfo.Text = txtInfo.Text & infoBeli

    End Sub

    ''' <summary>
    ''' Any level change restarts the run. CheckedChanged fires for both the button being cleared
    ''' and the one being set, so Awal runs twice per switch.
    ''' </summary>
    Private Sub rdo3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo3.CheckedChanged
        Awal()
    End Sub

    Private Sub rdo5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo5.CheckedChanged
        Awal()
    End Sub

    Private Sub rdo7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo7.CheckedChanged
        Awal()
    End Sub

    ''' <summary>
    ''' Returns either qty or 0, so a day's demand for one product is filled completely or lost
    ''' completely, never split. Columns 0 to 4 of the bill of materials are checked against
    ''' processed stock in G2, column 5 against A in G3; any column short of its need for the
    ''' whole qty loses the sale.
    ''' </summary>
    Function cek(ByVal prod, ByVal qty) As Integer
        cek = qty
        For i = 0 To 5
            If i <> 5 Then
                If g(1, i) < (bom(prod, i) * qty) Then
                    cek = 0
                End If
            Else
                ' A zero bom entry needs nothing, so that column passes even with empty stock.
                If g(2, 5) < (bom(prod, i) * qty) Then
                    cek = 0
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Removes bom(prod, i) * qty of each material from G2 and of A from G3. It is called with the
    ''' amount cek returned, so qty is either an amount cek found enough stock for or 0, which
    ''' removes nothing.
    ''' </summary>
    Sub UpdateGudang(ByVal prod, ByVal qty)
        'Men-update gudang
        For i = 0 To 5
            If i <> 5 Then
                g(1, i) = g(1, i) - (bom(prod, i) * qty)
            Else
                g(2, 5) = g(2, 5) - (bom(prod, i) * qty)
            End If
        Next

        txtG2mB.Text = g(1, 0)
        txtG2mC.Text = g(1, 1)
        txtG2mD.Text = g(1, 2)
        txtG2mE.Text = g(1, 3)
        txtG2mF.Text = g(1, 4)

        txtG3A.Text = g(2, 5)
    End Sub

    ''' <summary>
    ''' Restarts the run through Awal.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Awal()
    End Sub

    Private Sub btnKeluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeluar.Click
        Close()
    End Sub
    ''' <summary>
    ''' Ends the run: Next is disabled, and total wealth is cash plus the three stock values. It is
    ''' reached from btnSelesai at any time or from Next at hari 26, and leaves g and uang
    ''' unchanged.
    ''' </summary>
    Sub Selesai()
        btnNext.Enabled = False
        txtInfo.Text = ""
        txtInfo.Text = txtInfo.Text & "Nilai uang Kas = " & Format(uang, "standard") & vbNewLine

        ' Closing valuation puts G1 at purchase price, each G2 material at its own clearance price,
        ' obralG2B for mB to obralG2F for mF, and each A in G3 at obralG2A, 250. Example: 4 A in G3
        ' are worth 1000.
        nilaiG1 = (g(0, 0) * hargaB) + (g(0, 1) * hargaC) + (g(0, 2) * hargaD) + (g(0, 3) * hargaE) + (g(0, 4) * hargaF)
        nilaiG2 = (g(1, 0) * obralG2B) + (g(1, 1) * obralG2C) + (g(1, 2) * obralG2D) + (g(1, 3) * obralG2E) + (g(1, 4) * obralG2F)
        nilaiG3 = g(2, 5) * obralG2A

        txtInfo.Text = txtInfo.Text & "Nilai persediaan di G1 = " & Format(nilaiG1, "standard") & vbNewLine
        txtInfo.Text = txtInfo.Text & "Nilai persediaan di G2 = " & Format(nilaiG2, "standard") & vbNewLine
        txtInfo.Text = txtInfo.Text & "Nilai persediaan di G3 = " & Format(nilaiG3, "standard") & vbNewLine

        txtInfo.Text = txtInfo.Text & "Nilai Total Kekayaan adalah Rp" & Format(uang + nilaiG1 + nilaiG2 + nilaiG3, "standard") & vbNewLine
    End Sub
    Private Sub btnSelesai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelesai.Click
        Selesai()
    End Sub
    ''' <summary>
    ''' When the box is checked, M1 utilisation is 0.70 plus up to 0.20 and M2 is 0.60 plus up to
    ''' 0.20. Rnd gives 0 to under 1, so the values stay below 0.90 and 0.80. They are shown with
    ''' two decimals and parsed back by btnNext_Click. Unchecked, they are fixed at 0.7 and 0.6.
    ''' </summary>
    Sub randomUtilitas()
        If chkUtilitas.Checked = True Then
            ' Reseeds from the system timer on each call.
            Randomize()
            rndM1 = Rnd() * 0.2
            rndM2 = Rnd() * 0.2
            txtUtilitasM1.Text = Format(0.7 + rndM1, "fixed")
            txtUtilitasM2.Text = Format(0.6 + rndM2, "Fixed")
        Else
            txtUtilitasM1.Text = 0.7
            txtUtilitasM2.Text = 0.6
        End If
    End Sub

    ''' <summary>
    ''' Toggling random utilisation restarts the run.
    ''' </summary>
    Private Sub chkUtilitas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUtilitas.CheckedChanged
        Awal()
    End Sub
End Class
