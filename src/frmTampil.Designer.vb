<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTampil
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkUtilitas = New System.Windows.Forms.CheckBox
        Me.btnAwal = New System.Windows.Forms.Button
        Me.txtG3P = New System.Windows.Forms.TextBox
        Me.txtG2P = New System.Windows.Forms.TextBox
        Me.txtG1P = New System.Windows.Forms.TextBox
        Me.txtG3A = New System.Windows.Forms.TextBox
        Me.txtG2mF = New System.Windows.Forms.TextBox
        Me.txtG1mF = New System.Windows.Forms.TextBox
        Me.txtG2mE = New System.Windows.Forms.TextBox
        Me.txtG1mE = New System.Windows.Forms.TextBox
        Me.txtG2mD = New System.Windows.Forms.TextBox
        Me.txtG1mD = New System.Windows.Forms.TextBox
        Me.txtG2mC = New System.Windows.Forms.TextBox
        Me.txtG1mC = New System.Windows.Forms.TextBox
        Me.txtG2mB = New System.Windows.Forms.TextBox
        Me.txtG1mB = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtUang = New System.Windows.Forms.TextBox
        Me.txtPermintaan = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboBeli = New System.Windows.Forms.ComboBox
        Me.txtQtyBeli = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.grpKeputusan = New System.Windows.Forms.GroupBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.cboM2 = New System.Windows.Forms.ComboBox
        Me.cboM1 = New System.Windows.Forms.ComboBox
        Me.txtQtyA = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtUtilitasM2 = New System.Windows.Forms.TextBox
        Me.txtUtilitasM1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtTanggal = New System.Windows.Forms.TextBox
        Me.txtInfo = New System.Windows.Forms.TextBox
        Me.txtHari = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdo7 = New System.Windows.Forms.RadioButton
        Me.rdo5 = New System.Windows.Forms.RadioButton
        Me.rdo3 = New System.Windows.Forms.RadioButton
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnSelesai = New System.Windows.Forms.Button
        Me.btnKeluar = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.grpKeputusan.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkUtilitas)
        Me.GroupBox1.Controls.Add(Me.btnAwal)
        Me.GroupBox1.Controls.Add(Me.txtG3P)
        Me.GroupBox1.Controls.Add(Me.txtG2P)
        Me.GroupBox1.Controls.Add(Me.txtG1P)
        Me.GroupBox1.Controls.Add(Me.txtG3A)
        Me.GroupBox1.Controls.Add(Me.txtG2mF)
        Me.GroupBox1.Controls.Add(Me.txtG1mF)
        Me.GroupBox1.Controls.Add(Me.txtG2mE)
        Me.GroupBox1.Controls.Add(Me.txtG1mE)
        Me.GroupBox1.Controls.Add(Me.txtG2mD)
        Me.GroupBox1.Controls.Add(Me.txtG1mD)
        Me.GroupBox1.Controls.Add(Me.txtG2mC)
        Me.GroupBox1.Controls.Add(Me.txtG1mC)
        Me.GroupBox1.Controls.Add(Me.txtG2mB)
        Me.GroupBox1.Controls.Add(Me.txtG1mB)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 343)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status Gudang"
        '
        'chkUtilitas
        '
        Me.chkUtilitas.AutoSize = True
        Me.chkUtilitas.Location = New System.Drawing.Point(9, 285)
        Me.chkUtilitas.Name = "chkUtilitas"
        Me.chkUtilitas.Size = New System.Drawing.Size(100, 17)
        Me.chkUtilitas.TabIndex = 7
        Me.chkUtilitas.Text = "Random Utilitas"
        Me.chkUtilitas.UseVisualStyleBackColor = True
        '
        'btnAwal
        '
        Me.btnAwal.Location = New System.Drawing.Point(6, 308)
        Me.btnAwal.Name = "btnAwal"
        Me.btnAwal.Size = New System.Drawing.Size(140, 26)
        Me.btnAwal.TabIndex = 6
        Me.btnAwal.TabStop = False
        Me.btnAwal.Text = "Mulai Permainan"
        Me.btnAwal.UseVisualStyleBackColor = True
        '
        'txtG3P
        '
        Me.txtG3P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG3P.Location = New System.Drawing.Point(115, 200)
        Me.txtG3P.Name = "txtG3P"
        Me.txtG3P.ReadOnly = True
        Me.txtG3P.Size = New System.Drawing.Size(34, 22)
        Me.txtG3P.TabIndex = 1
        Me.txtG3P.TabStop = False
        '
        'txtG2P
        '
        Me.txtG2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2P.Location = New System.Drawing.Point(74, 200)
        Me.txtG2P.Name = "txtG2P"
        Me.txtG2P.ReadOnly = True
        Me.txtG2P.Size = New System.Drawing.Size(34, 22)
        Me.txtG2P.TabIndex = 1
        Me.txtG2P.TabStop = False
        '
        'txtG1P
        '
        Me.txtG1P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1P.Location = New System.Drawing.Point(34, 200)
        Me.txtG1P.Name = "txtG1P"
        Me.txtG1P.ReadOnly = True
        Me.txtG1P.Size = New System.Drawing.Size(34, 22)
        Me.txtG1P.TabIndex = 1
        Me.txtG1P.TabStop = False
        '
        'txtG3A
        '
        Me.txtG3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG3A.Location = New System.Drawing.Point(115, 167)
        Me.txtG3A.Name = "txtG3A"
        Me.txtG3A.ReadOnly = True
        Me.txtG3A.Size = New System.Drawing.Size(34, 22)
        Me.txtG3A.TabIndex = 1
        Me.txtG3A.TabStop = False
        '
        'txtG2mF
        '
        Me.txtG2mF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2mF.Location = New System.Drawing.Point(74, 141)
        Me.txtG2mF.Name = "txtG2mF"
        Me.txtG2mF.ReadOnly = True
        Me.txtG2mF.Size = New System.Drawing.Size(34, 22)
        Me.txtG2mF.TabIndex = 1
        Me.txtG2mF.TabStop = False
        '
        'txtG1mF
        '
        Me.txtG1mF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1mF.Location = New System.Drawing.Point(34, 141)
        Me.txtG1mF.Name = "txtG1mF"
        Me.txtG1mF.Size = New System.Drawing.Size(34, 22)
        Me.txtG1mF.TabIndex = 5
        '
        'txtG2mE
        '
        Me.txtG2mE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2mE.Location = New System.Drawing.Point(74, 115)
        Me.txtG2mE.Name = "txtG2mE"
        Me.txtG2mE.ReadOnly = True
        Me.txtG2mE.Size = New System.Drawing.Size(34, 22)
        Me.txtG2mE.TabIndex = 1
        Me.txtG2mE.TabStop = False
        '
        'txtG1mE
        '
        Me.txtG1mE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1mE.Location = New System.Drawing.Point(34, 115)
        Me.txtG1mE.Name = "txtG1mE"
        Me.txtG1mE.Size = New System.Drawing.Size(34, 22)
        Me.txtG1mE.TabIndex = 4
        '
        'txtG2mD
        '
        Me.txtG2mD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2mD.Location = New System.Drawing.Point(74, 89)
        Me.txtG2mD.Name = "txtG2mD"
        Me.txtG2mD.ReadOnly = True
        Me.txtG2mD.Size = New System.Drawing.Size(34, 22)
        Me.txtG2mD.TabIndex = 1
        Me.txtG2mD.TabStop = False
        '
        'txtG1mD
        '
        Me.txtG1mD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1mD.Location = New System.Drawing.Point(34, 89)
        Me.txtG1mD.Name = "txtG1mD"
        Me.txtG1mD.Size = New System.Drawing.Size(34, 22)
        Me.txtG1mD.TabIndex = 3
        '
        'txtG2mC
        '
        Me.txtG2mC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2mC.Location = New System.Drawing.Point(74, 63)
        Me.txtG2mC.Name = "txtG2mC"
        Me.txtG2mC.ReadOnly = True
        Me.txtG2mC.Size = New System.Drawing.Size(34, 22)
        Me.txtG2mC.TabIndex = 1
        Me.txtG2mC.TabStop = False
        '
        'txtG1mC
        '
        Me.txtG1mC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1mC.Location = New System.Drawing.Point(34, 63)
        Me.txtG1mC.Name = "txtG1mC"
        Me.txtG1mC.Size = New System.Drawing.Size(34, 22)
        Me.txtG1mC.TabIndex = 2
        '
        'txtG2mB
        '
        Me.txtG2mB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2mB.Location = New System.Drawing.Point(74, 37)
        Me.txtG2mB.Name = "txtG2mB"
        Me.txtG2mB.ReadOnly = True
        Me.txtG2mB.Size = New System.Drawing.Size(34, 22)
        Me.txtG2mB.TabIndex = 1
        Me.txtG2mB.TabStop = False
        '
        'txtG1mB
        '
        Me.txtG1mB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1mB.Location = New System.Drawing.Point(34, 37)
        Me.txtG1mB.Name = "txtG1mB"
        Me.txtG1mB.Size = New System.Drawing.Size(34, 22)
        Me.txtG1mB.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(121, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "G3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(79, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "G2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 207)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "GP"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "A"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "mF"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "mE"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "mD"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "mC"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "mB"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "G1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(567, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Nilai Uang Sekarang"
        '
        'txtUang
        '
        Me.txtUang.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUang.Location = New System.Drawing.Point(568, 25)
        Me.txtUang.Name = "txtUang"
        Me.txtUang.ReadOnly = True
        Me.txtUang.Size = New System.Drawing.Size(218, 31)
        Me.txtUang.TabIndex = 2
        Me.txtUang.TabStop = False
        '
        'txtPermintaan
        '
        Me.txtPermintaan.BackColor = System.Drawing.Color.Chocolate
        Me.txtPermintaan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPermintaan.Location = New System.Drawing.Point(11, 19)
        Me.txtPermintaan.Multiline = True
        Me.txtPermintaan.Name = "txtPermintaan"
        Me.txtPermintaan.ReadOnly = True
        Me.txtPermintaan.Size = New System.Drawing.Size(562, 167)
        Me.txtPermintaan.TabIndex = 3
        Me.txtPermintaan.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(788, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Tanggal Hari Ini"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Pembelian"
        '
        'cboBeli
        '
        Me.cboBeli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBeli.FormattingEnabled = True
        Me.cboBeli.Items.AddRange(New Object() {"mB", "mC", "mD", "mE", "mF"})
        Me.cboBeli.Location = New System.Drawing.Point(66, 37)
        Me.cboBeli.Name = "cboBeli"
        Me.cboBeli.Size = New System.Drawing.Size(44, 24)
        Me.cboBeli.TabIndex = 0
        '
        'txtQtyBeli
        '
        Me.txtQtyBeli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtyBeli.Location = New System.Drawing.Point(116, 38)
        Me.txtQtyBeli.Name = "txtQtyBeli"
        Me.txtQtyBeli.Size = New System.Drawing.Size(35, 22)
        Me.txtQtyBeli.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Material"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(157, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "unit"
        '
        'grpKeputusan
        '
        Me.grpKeputusan.Controls.Add(Me.btnNext)
        Me.grpKeputusan.Controls.Add(Me.cboM2)
        Me.grpKeputusan.Controls.Add(Me.cboM1)
        Me.grpKeputusan.Controls.Add(Me.txtQtyA)
        Me.grpKeputusan.Controls.Add(Me.txtQtyBeli)
        Me.grpKeputusan.Controls.Add(Me.cboBeli)
        Me.grpKeputusan.Controls.Add(Me.Label20)
        Me.grpKeputusan.Controls.Add(Me.Label15)
        Me.grpKeputusan.Controls.Add(Me.Label19)
        Me.grpKeputusan.Controls.Add(Me.Label17)
        Me.grpKeputusan.Controls.Add(Me.Label16)
        Me.grpKeputusan.Controls.Add(Me.Label14)
        Me.grpKeputusan.Controls.Add(Me.Label18)
        Me.grpKeputusan.Controls.Add(Me.Label12)
        Me.grpKeputusan.Controls.Add(Me.Label13)
        Me.grpKeputusan.Controls.Add(Me.txtUtilitasM2)
        Me.grpKeputusan.Controls.Add(Me.txtUtilitasM1)
        Me.grpKeputusan.Location = New System.Drawing.Point(765, 111)
        Me.grpKeputusan.Name = "grpKeputusan"
        Me.grpKeputusan.Size = New System.Drawing.Size(235, 231)
        Me.grpKeputusan.TabIndex = 7
        Me.grpKeputusan.TabStop = False
        Me.grpKeputusan.Text = "Keputusan"
        Me.grpKeputusan.Visible = False
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(134, 196)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(66, 26)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "Next >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'cboM2
        '
        Me.cboM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboM2.FormattingEnabled = True
        Me.cboM2.Items.AddRange(New Object() {"mC 20", "mE 21", "mF 20"})
        Me.cboM2.Location = New System.Drawing.Point(51, 128)
        Me.cboM2.Name = "cboM2"
        Me.cboM2.Size = New System.Drawing.Size(85, 24)
        Me.cboM2.TabIndex = 3
        '
        'cboM1
        '
        Me.cboM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboM1.FormattingEnabled = True
        Me.cboM1.Items.AddRange(New Object() {"mB 20", "mD 18", "mF 20"})
        Me.cboM1.Location = New System.Drawing.Point(51, 101)
        Me.cboM1.Name = "cboM1"
        Me.cboM1.Size = New System.Drawing.Size(85, 24)
        Me.cboM1.TabIndex = 2
        '
        'txtQtyA
        '
        Me.txtQtyA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtyA.Location = New System.Drawing.Point(51, 196)
        Me.txtQtyA.Name = "txtQtyA"
        Me.txtQtyA.Size = New System.Drawing.Size(35, 22)
        Me.txtQtyA.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(98, 199)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 16)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "unit"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "A"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 131)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 16)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "M2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "M1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 174)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 16)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Produksi"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Proses"
        '
        'txtUtilitasM2
        '
        Me.txtUtilitasM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilitasM2.Location = New System.Drawing.Point(145, 131)
        Me.txtUtilitasM2.Name = "txtUtilitasM2"
        Me.txtUtilitasM2.ReadOnly = True
        Me.txtUtilitasM2.Size = New System.Drawing.Size(84, 22)
        Me.txtUtilitasM2.TabIndex = 1
        Me.txtUtilitasM2.Text = "0,6"
        '
        'txtUtilitasM1
        '
        Me.txtUtilitasM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilitasM1.Location = New System.Drawing.Point(145, 101)
        Me.txtUtilitasM1.Name = "txtUtilitasM1"
        Me.txtUtilitasM1.ReadOnly = True
        Me.txtUtilitasM1.Size = New System.Drawing.Size(84, 22)
        Me.txtUtilitasM1.TabIndex = 1
        Me.txtUtilitasM1.Text = "0,7"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtPermintaan)
        Me.GroupBox3.Location = New System.Drawing.Point(173, 111)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(586, 201)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Jadwal Permintaan"
        '
        'txtTanggal
        '
        Me.txtTanggal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTanggal.Location = New System.Drawing.Point(791, 25)
        Me.txtTanggal.Name = "txtTanggal"
        Me.txtTanggal.ReadOnly = True
        Me.txtTanggal.Size = New System.Drawing.Size(155, 31)
        Me.txtTanggal.TabIndex = 2
        Me.txtTanggal.TabStop = False
        '
        'txtInfo
        '
        Me.txtInfo.BackColor = System.Drawing.Color.Chocolate
        Me.txtInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo.Location = New System.Drawing.Point(173, 318)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.Size = New System.Drawing.Size(586, 232)
        Me.txtInfo.TabIndex = 3
        Me.txtInfo.TabStop = False
        '
        'txtHari
        '
        Me.txtHari.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHari.Location = New System.Drawing.Point(950, 25)
        Me.txtHari.Name = "txtHari"
        Me.txtHari.ReadOnly = True
        Me.txtHari.Size = New System.Drawing.Size(50, 31)
        Me.txtHari.TabIndex = 9
        Me.txtHari.TabStop = False
        Me.txtHari.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(947, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Hari ke"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdo7)
        Me.GroupBox2.Controls.Add(Me.rdo5)
        Me.GroupBox2.Controls.Add(Me.rdo3)
        Me.GroupBox2.Location = New System.Drawing.Point(568, 62)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 43)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Level Permainan"
        '
        'rdo7
        '
        Me.rdo7.AutoSize = True
        Me.rdo7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo7.Location = New System.Drawing.Point(308, 19)
        Me.rdo7.Name = "rdo7"
        Me.rdo7.Size = New System.Drawing.Size(79, 20)
        Me.rdo7.TabIndex = 0
        Me.rdo7.Text = "7 Produk"
        Me.rdo7.UseVisualStyleBackColor = True
        '
        'rdo5
        '
        Me.rdo5.AutoSize = True
        Me.rdo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo5.Location = New System.Drawing.Point(180, 19)
        Me.rdo5.Name = "rdo5"
        Me.rdo5.Size = New System.Drawing.Size(79, 20)
        Me.rdo5.TabIndex = 0
        Me.rdo5.Text = "5 Produk"
        Me.rdo5.UseVisualStyleBackColor = True
        '
        'rdo3
        '
        Me.rdo3.AutoSize = True
        Me.rdo3.Checked = True
        Me.rdo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo3.Location = New System.Drawing.Point(37, 19)
        Me.rdo3.Name = "rdo3"
        Me.rdo3.Size = New System.Drawing.Size(79, 20)
        Me.rdo3.TabIndex = 0
        Me.rdo3.TabStop = True
        Me.rdo3.Text = "3 Produk"
        Me.rdo3.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(768, 355)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(232, 32)
        Me.btnReset.TabIndex = 11
        Me.btnReset.TabStop = False
        Me.btnReset.Text = "Reset Game"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnSelesai
        '
        Me.btnSelesai.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelesai.Location = New System.Drawing.Point(768, 387)
        Me.btnSelesai.Name = "btnSelesai"
        Me.btnSelesai.Size = New System.Drawing.Size(232, 32)
        Me.btnSelesai.TabIndex = 11
        Me.btnSelesai.TabStop = False
        Me.btnSelesai.Text = "Selesai"
        Me.btnSelesai.UseVisualStyleBackColor = True
        '
        'btnKeluar
        '
        Me.btnKeluar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeluar.Location = New System.Drawing.Point(768, 419)
        Me.btnKeluar.Name = "btnKeluar"
        Me.btnKeluar.Size = New System.Drawing.Size(232, 35)
        Me.btnKeluar.TabIndex = 11
        Me.btnKeluar.TabStop = False
        Me.btnKeluar.Text = "Keluar"
        Me.btnKeluar.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Ravie", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(8, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(396, 86)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Gemas..."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Ravie", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Location = New System.Drawing.Point(379, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(173, 86)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "tik"
        '
        'frmTampil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Chocolate
        Me.ClientSize = New System.Drawing.Size(1008, 562)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.btnKeluar)
        Me.Controls.Add(Me.btnSelesai)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtHari)
        Me.Controls.Add(Me.txtInfo)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpKeputusan)
        Me.Controls.Add(Me.txtTanggal)
        Me.Controls.Add(Me.txtUang)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmTampil"
        Me.Text = "Velvivio 2011"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpKeputusan.ResumeLayout(False)
        Me.grpKeputusan.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtG3A As System.Windows.Forms.TextBox
    Friend WithEvents txtG2mF As System.Windows.Forms.TextBox
    Friend WithEvents txtG1mF As System.Windows.Forms.TextBox
    Friend WithEvents txtG2mE As System.Windows.Forms.TextBox
    Friend WithEvents txtG1mE As System.Windows.Forms.TextBox
    Friend WithEvents txtG2mD As System.Windows.Forms.TextBox
    Friend WithEvents txtG1mD As System.Windows.Forms.TextBox
    Friend WithEvents txtG2mC As System.Windows.Forms.TextBox
    Friend WithEvents txtG1mC As System.Windows.Forms.TextBox
    Friend WithEvents txtG2mB As System.Windows.Forms.TextBox
    Friend WithEvents txtG1mB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAwal As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtUang As System.Windows.Forms.TextBox
    Friend WithEvents txtPermintaan As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboBeli As System.Windows.Forms.ComboBox
    Friend WithEvents txtQtyBeli As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents grpKeputusan As System.Windows.Forms.GroupBox
    Friend WithEvents cboM1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboM2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtQtyA As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtUtilitasM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtUtilitasM1 As System.Windows.Forms.TextBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTanggal As System.Windows.Forms.TextBox
    Friend WithEvents txtG3P As System.Windows.Forms.TextBox
    Friend WithEvents txtG2P As System.Windows.Forms.TextBox
    Friend WithEvents txtG1P As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents txtHari As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdo7 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnSelesai As System.Windows.Forms.Button
    Friend WithEvents btnKeluar As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents chkUtilitas As System.Windows.Forms.CheckBox
End Class
