<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUpdate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtPek = New System.Windows.Forms.TextBox
        Me.TxtKlien = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtBeli = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtBiro = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtHarga = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.LblPPN = New System.Windows.Forms.Label
        Me.DTP1 = New System.Windows.Forms.DateTimePicker
        Me.DTP2 = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LblPPH = New System.Windows.Forms.Label
        Me.LblTotal = New System.Windows.Forms.Label
        Me.BtnKeluar = New System.Windows.Forms.Button
        Me.BtnRefresh = New System.Windows.Forms.Button
        Me.BtnSimpan = New System.Windows.Forms.Button
        Me.RBPT = New System.Windows.Forms.RadioButton
        Me.RBCV = New System.Windows.Forms.RadioButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.LblKode = New System.Windows.Forms.Label
        Me.DTP = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ChkPajak = New System.Windows.Forms.CheckBox
        Me.TxtPot = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtPPN = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtPPH = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.RBCV2 = New System.Windows.Forms.RadioButton
        Me.RBPT2 = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(81, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pekerjaan"
        '
        'TxtPek
        '
        Me.TxtPek.Location = New System.Drawing.Point(142, 80)
        Me.TxtPek.Multiline = True
        Me.TxtPek.Name = "TxtPek"
        Me.TxtPek.Size = New System.Drawing.Size(299, 42)
        Me.TxtPek.TabIndex = 1
        '
        'TxtKlien
        '
        Me.TxtKlien.Location = New System.Drawing.Point(142, 128)
        Me.TxtKlien.Name = "TxtKlien"
        Me.TxtKlien.Size = New System.Drawing.Size(159, 20)
        Me.TxtKlien.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(106, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Klien"
        '
        'TxtBeli
        '
        Me.TxtBeli.Location = New System.Drawing.Point(538, 54)
        Me.TxtBeli.Name = "TxtBeli"
        Me.TxtBeli.Size = New System.Drawing.Size(159, 20)
        Me.TxtBeli.TabIndex = 7
        Me.TxtBeli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(508, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Beli"
        '
        'TxtBiro
        '
        Me.TxtBiro.Location = New System.Drawing.Point(142, 154)
        Me.TxtBiro.Name = "TxtBiro"
        Me.TxtBiro.Size = New System.Drawing.Size(159, 20)
        Me.TxtBiro.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(111, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Biro"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(63, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Periode Tgl. II"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(66, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Periode Tgl. I"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(505, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Total"
        '
        'TxtHarga
        '
        Me.TxtHarga.Location = New System.Drawing.Point(538, 80)
        Me.TxtHarga.Name = "TxtHarga"
        Me.TxtHarga.Size = New System.Drawing.Size(159, 20)
        Me.TxtHarga.TabIndex = 9
        Me.TxtHarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(496, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Harga"
        '
        'LblPPN
        '
        Me.LblPPN.BackColor = System.Drawing.Color.White
        Me.LblPPN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPPN.Location = New System.Drawing.Point(660, 431)
        Me.LblPPN.Name = "LblPPN"
        Me.LblPPN.Size = New System.Drawing.Size(159, 21)
        Me.LblPPN.TabIndex = 16
        Me.LblPPN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblPPN.Visible = False
        '
        'DTP1
        '
        Me.DTP1.Location = New System.Drawing.Point(142, 180)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.Size = New System.Drawing.Size(200, 20)
        Me.DTP1.TabIndex = 17
        '
        'DTP2
        '
        Me.DTP2.Location = New System.Drawing.Point(142, 206)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.Size = New System.Drawing.Size(200, 20)
        Me.DTP2.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(619, 435)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "PPN"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(621, 461)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "PPh"
        Me.Label12.Visible = False
        '
        'LblPPH
        '
        Me.LblPPH.BackColor = System.Drawing.Color.White
        Me.LblPPH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPPH.Location = New System.Drawing.Point(660, 457)
        Me.LblPPH.Name = "LblPPH"
        Me.LblPPH.Size = New System.Drawing.Size(159, 21)
        Me.LblPPH.TabIndex = 22
        Me.LblPPH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblPPH.Visible = False
        '
        'LblTotal
        '
        Me.LblTotal.BackColor = System.Drawing.Color.Black
        Me.LblTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal.ForeColor = System.Drawing.Color.White
        Me.LblTotal.Location = New System.Drawing.Point(538, 208)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(159, 24)
        Me.LblTotal.TabIndex = 28
        Me.LblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnKeluar
        '
        Me.BtnKeluar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnKeluar.Location = New System.Drawing.Point(469, 300)
        Me.BtnKeluar.Name = "BtnKeluar"
        Me.BtnKeluar.Size = New System.Drawing.Size(75, 43)
        Me.BtnKeluar.TabIndex = 33
        Me.BtnKeluar.Text = "Keluar"
        Me.BtnKeluar.UseVisualStyleBackColor = True
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRefresh.Location = New System.Drawing.Point(331, 300)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(75, 43)
        Me.BtnRefresh.TabIndex = 32
        Me.BtnRefresh.Text = "Refresh"
        Me.BtnRefresh.UseVisualStyleBackColor = True
        '
        'BtnSimpan
        '
        Me.BtnSimpan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSimpan.Location = New System.Drawing.Point(192, 300)
        Me.BtnSimpan.Name = "BtnSimpan"
        Me.BtnSimpan.Size = New System.Drawing.Size(75, 43)
        Me.BtnSimpan.TabIndex = 29
        Me.BtnSimpan.Text = "Simpan"
        Me.BtnSimpan.UseVisualStyleBackColor = True
        '
        'RBPT
        '
        Me.RBPT.AutoSize = True
        Me.RBPT.ForeColor = System.Drawing.Color.Red
        Me.RBPT.Location = New System.Drawing.Point(13, 6)
        Me.RBPT.Name = "RBPT"
        Me.RBPT.Size = New System.Drawing.Size(39, 17)
        Me.RBPT.TabIndex = 34
        Me.RBPT.TabStop = True
        Me.RBPT.Text = "PT"
        Me.RBPT.UseVisualStyleBackColor = True
        '
        'RBCV
        '
        Me.RBCV.AutoSize = True
        Me.RBCV.ForeColor = System.Drawing.Color.Red
        Me.RBCV.Location = New System.Drawing.Point(75, 6)
        Me.RBCV.Name = "RBCV"
        Me.RBCV.Size = New System.Drawing.Size(39, 17)
        Me.RBCV.TabIndex = 35
        Me.RBCV.TabStop = True
        Me.RBCV.Text = "CV"
        Me.RBCV.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(101, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Kode"
        '
        'LblKode
        '
        Me.LblKode.BackColor = System.Drawing.Color.White
        Me.LblKode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblKode.Location = New System.Drawing.Point(142, 20)
        Me.LblKode.Name = "LblKode"
        Me.LblKode.Size = New System.Drawing.Size(125, 21)
        Me.LblKode.TabIndex = 37
        Me.LblKode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTP
        '
        Me.DTP.Location = New System.Drawing.Point(142, 54)
        Me.DTP.Name = "DTP"
        Me.DTP.Size = New System.Drawing.Size(200, 20)
        Me.DTP.TabIndex = 40
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Tgl. Terima Pekerjaan"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RBCV)
        Me.Panel1.Controls.Add(Me.RBPT)
        Me.Panel1.Location = New System.Drawing.Point(660, 392)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(132, 29)
        Me.Panel1.TabIndex = 42
        Me.Panel1.Visible = False
        '
        'ChkPajak
        '
        Me.ChkPajak.AutoSize = True
        Me.ChkPajak.Location = New System.Drawing.Point(557, 398)
        Me.ChkPajak.Name = "ChkPajak"
        Me.ChkPajak.Size = New System.Drawing.Size(91, 17)
        Me.ChkPajak.TabIndex = 43
        Me.ChkPajak.Text = "Include Pajak"
        Me.ChkPajak.UseVisualStyleBackColor = True
        Me.ChkPajak.Visible = False
        '
        'TxtPot
        '
        Me.TxtPot.Location = New System.Drawing.Point(538, 184)
        Me.TxtPot.Name = "TxtPot"
        Me.TxtPot.Size = New System.Drawing.Size(159, 20)
        Me.TxtPot.TabIndex = 45
        Me.TxtPot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(483, 188)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Potongan"
        '
        'TxtPPN
        '
        Me.TxtPPN.Location = New System.Drawing.Point(538, 132)
        Me.TxtPPN.Name = "TxtPPN"
        Me.TxtPPN.Size = New System.Drawing.Size(159, 20)
        Me.TxtPPN.TabIndex = 47
        Me.TxtPPN.Text = "0"
        Me.TxtPPN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(507, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "PPN"
        '
        'TxtPPH
        '
        Me.TxtPPH.Location = New System.Drawing.Point(538, 158)
        Me.TxtPPH.Name = "TxtPPH"
        Me.TxtPPH.Size = New System.Drawing.Size(159, 20)
        Me.TxtPPH.TabIndex = 49
        Me.TxtPPH.Text = "0"
        Me.TxtPPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(507, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "PPh"
        '
        'RBCV2
        '
        Me.RBCV2.AutoSize = True
        Me.RBCV2.ForeColor = System.Drawing.Color.Red
        Me.RBCV2.Location = New System.Drawing.Point(605, 108)
        Me.RBCV2.Name = "RBCV2"
        Me.RBCV2.Size = New System.Drawing.Size(39, 17)
        Me.RBCV2.TabIndex = 51
        Me.RBCV2.TabStop = True
        Me.RBCV2.Text = "CV"
        Me.RBCV2.UseVisualStyleBackColor = True
        '
        'RBPT2
        '
        Me.RBPT2.AutoSize = True
        Me.RBPT2.ForeColor = System.Drawing.Color.Red
        Me.RBPT2.Location = New System.Drawing.Point(543, 108)
        Me.RBPT2.Name = "RBPT2"
        Me.RBPT2.Size = New System.Drawing.Size(39, 17)
        Me.RBPT2.TabIndex = 50
        Me.RBPT2.TabStop = True
        Me.RBPT2.Text = "PT"
        Me.RBPT2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(502, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Pajak"
        '
        'FormUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 374)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.RBCV2)
        Me.Controls.Add(Me.RBPT2)
        Me.Controls.Add(Me.TxtPPH)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtPPN)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtPot)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ChkPajak)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DTP)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LblKode)
        Me.Controls.Add(Me.BtnKeluar)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnSimpan)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LblPPH)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.LblPPN)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtHarga)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtBeli)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBiro)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtKlien)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtPek)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pekerjaan"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtPek As System.Windows.Forms.TextBox
    Friend WithEvents TxtKlien As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtBeli As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtBiro As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtHarga As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblPPN As System.Windows.Forms.Label
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LblPPH As System.Windows.Forms.Label
    Friend WithEvents LblTotal As System.Windows.Forms.Label
    Friend WithEvents BtnKeluar As System.Windows.Forms.Button
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents BtnSimpan As System.Windows.Forms.Button
    Friend WithEvents RBPT As System.Windows.Forms.RadioButton
    Friend WithEvents RBCV As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LblKode As System.Windows.Forms.Label
    Friend WithEvents DTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ChkPajak As System.Windows.Forms.CheckBox
    Friend WithEvents TxtPot As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtPPN As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtPPH As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RBCV2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBPT2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
