<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPembayaran2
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPembayaran2))
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BtnKeluar2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnCetak2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnRefresh2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnSimpan2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnCari2 = New DevComponents.DotNetBar.ButtonX
        Me.TxtCari = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LblApprove = New System.Windows.Forms.Label
        Me.LblKlien = New System.Windows.Forms.Label
        Me.LblPek = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DTP = New System.Windows.Forms.DateTimePicker
        Me.LblLunas = New System.Windows.Forms.Label
        Me.LblSisa = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtJml = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LblJmlTagihan = New System.Windows.Forms.Label
        Me.CmbTagihan = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.LblKode = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.DGV = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter
        Me.Panel1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(558, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(18, 541)
        Me.Panel4.TabIndex = 41
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(17, 541)
        Me.Panel2.TabIndex = 39
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.BtnKeluar2)
        Me.Panel1.Controls.Add(Me.BtnCetak2)
        Me.Panel1.Controls.Add(Me.BtnRefresh2)
        Me.Panel1.Controls.Add(Me.BtnSimpan2)
        Me.Panel1.Controls.Add(Me.BtnCari2)
        Me.Panel1.Controls.Add(Me.TxtCari)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LblApprove)
        Me.Panel1.Controls.Add(Me.LblKlien)
        Me.Panel1.Controls.Add(Me.LblPek)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DTP)
        Me.Panel1.Controls.Add(Me.LblLunas)
        Me.Panel1.Controls.Add(Me.LblSisa)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxtJml)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.LblJmlTagihan)
        Me.Panel1.Controls.Add(Me.CmbTagihan)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.LblKode)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(17, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(541, 239)
        Me.Panel1.TabIndex = 38
        '
        'BtnKeluar2
        '
        Me.BtnKeluar2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnKeluar2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnKeluar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnKeluar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnKeluar2, True)
        Me.BtnKeluar2.Location = New System.Drawing.Point(377, 145)
        Me.BtnKeluar2.Name = "BtnKeluar2"
        Me.BtnKeluar2.Size = New System.Drawing.Size(97, 43)
        Me.BtnKeluar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnKeluar2.TabIndex = 67
        Me.BtnKeluar2.Text = "Keluar"
        '
        'BtnCetak2
        '
        Me.BtnCetak2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnCetak2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnCetak2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCetak2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnCetak2, True)
        Me.BtnCetak2.Location = New System.Drawing.Point(274, 145)
        Me.BtnCetak2.Name = "BtnCetak2"
        Me.BtnCetak2.Size = New System.Drawing.Size(97, 43)
        Me.BtnCetak2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnCetak2.TabIndex = 66
        Me.BtnCetak2.Text = "Cetak Invoice"
        '
        'BtnRefresh2
        '
        Me.BtnRefresh2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRefresh2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnRefresh2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRefresh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnRefresh2, True)
        Me.BtnRefresh2.Location = New System.Drawing.Point(171, 145)
        Me.BtnRefresh2.Name = "BtnRefresh2"
        Me.BtnRefresh2.Size = New System.Drawing.Size(97, 43)
        Me.BtnRefresh2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnRefresh2.TabIndex = 65
        Me.BtnRefresh2.Text = "Refresh"
        '
        'BtnSimpan2
        '
        Me.BtnSimpan2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSimpan2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnSimpan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSimpan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnSimpan2, True)
        Me.BtnSimpan2.Location = New System.Drawing.Point(68, 145)
        Me.BtnSimpan2.Name = "BtnSimpan2"
        Me.BtnSimpan2.Size = New System.Drawing.Size(97, 43)
        Me.BtnSimpan2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnSimpan2.TabIndex = 64
        Me.BtnSimpan2.Text = "Simpan"
        '
        'BtnCari2
        '
        Me.BtnCari2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnCari2.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.BtnCari2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnCari2, True)
        Me.BtnCari2.Location = New System.Drawing.Point(251, 17)
        Me.BtnCari2.Name = "BtnCari2"
        Me.BtnCari2.Size = New System.Drawing.Size(75, 23)
        Me.BtnCari2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnCari2.TabIndex = 44
        Me.BtnCari2.Text = "Cari"
        '
        'TxtCari
        '
        Me.Highlighter1.SetHighlightOnFocus(Me.TxtCari, True)
        Me.TxtCari.Location = New System.Drawing.Point(77, 208)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(170, 20)
        Me.TxtCari.TabIndex = 62
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 211)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Search"
        '
        'LblApprove
        '
        Me.LblApprove.AutoSize = True
        Me.LblApprove.Location = New System.Drawing.Point(395, 111)
        Me.LblApprove.Name = "LblApprove"
        Me.LblApprove.Size = New System.Drawing.Size(82, 13)
        Me.LblApprove.TabIndex = 60
        Me.LblApprove.Text = "Jumlah Tagihan"
        '
        'LblKlien
        '
        Me.LblKlien.AutoSize = True
        Me.LblKlien.Location = New System.Drawing.Point(673, 246)
        Me.LblKlien.Name = "LblKlien"
        Me.LblKlien.Size = New System.Drawing.Size(46, 13)
        Me.LblKlien.TabIndex = 59
        Me.LblKlien.Text = "Tanggal"
        '
        'LblPek
        '
        Me.LblPek.AutoSize = True
        Me.LblPek.Location = New System.Drawing.Point(570, 243)
        Me.LblPek.Name = "LblPek"
        Me.LblPek.Size = New System.Drawing.Size(46, 13)
        Me.LblPek.TabIndex = 58
        Me.LblPek.Text = "Tanggal"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(83, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Tanggal"
        '
        'DTP
        '
        Me.Highlighter1.SetHighlightOnFocus(Me.DTP, True)
        Me.DTP.Location = New System.Drawing.Point(134, 49)
        Me.DTP.Name = "DTP"
        Me.DTP.Size = New System.Drawing.Size(159, 20)
        Me.DTP.TabIndex = 56
        '
        'LblLunas
        '
        Me.LblLunas.AutoSize = True
        Me.LblLunas.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLunas.ForeColor = System.Drawing.Color.Red
        Me.LblLunas.Location = New System.Drawing.Point(556, 79)
        Me.LblLunas.Name = "LblLunas"
        Me.LblLunas.Size = New System.Drawing.Size(20, 25)
        Me.LblLunas.TabIndex = 54
        Me.LblLunas.Text = "-"
        '
        'LblSisa
        '
        Me.LblSisa.BackColor = System.Drawing.Color.Black
        Me.LblSisa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblSisa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSisa.ForeColor = System.Drawing.Color.White
        Me.LblSisa.Location = New System.Drawing.Point(623, 126)
        Me.LblSisa.Name = "LblSisa"
        Me.LblSisa.Size = New System.Drawing.Size(159, 24)
        Me.LblSisa.TabIndex = 50
        Me.LblSisa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblSisa.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(546, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Sisa Tagihan"
        Me.Label4.Visible = False
        '
        'TxtJml
        '
        Me.Highlighter1.SetHighlightOnFocus(Me.TxtJml, True)
        Me.TxtJml.Location = New System.Drawing.Point(134, 104)
        Me.TxtJml.Name = "TxtJml"
        Me.TxtJml.Size = New System.Drawing.Size(159, 20)
        Me.TxtJml.TabIndex = 48
        Me.TxtJml.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Jumlah Pembayaran"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(256, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Jumlah Tagihan"
        '
        'LblJmlTagihan
        '
        Me.LblJmlTagihan.BackColor = System.Drawing.Color.White
        Me.LblJmlTagihan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Highlighter1.SetHighlightOnFocus(Me.LblJmlTagihan, True)
        Me.LblJmlTagihan.Location = New System.Drawing.Point(347, 76)
        Me.LblJmlTagihan.Name = "LblJmlTagihan"
        Me.LblJmlTagihan.Size = New System.Drawing.Size(117, 21)
        Me.LblJmlTagihan.TabIndex = 45
        Me.LblJmlTagihan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbTagihan
        '
        Me.CmbTagihan.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.CmbTagihan, True)
        Me.CmbTagihan.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CmbTagihan.Location = New System.Drawing.Point(134, 75)
        Me.CmbTagihan.Name = "CmbTagihan"
        Me.CmbTagihan.Size = New System.Drawing.Size(76, 21)
        Me.CmbTagihan.TabIndex = 63
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(68, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Tagihan ke"
        '
        'LblKode
        '
        Me.LblKode.BackColor = System.Drawing.Color.White
        Me.LblKode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblKode.Location = New System.Drawing.Point(134, 18)
        Me.LblKode.Name = "LblKode"
        Me.LblKode.Size = New System.Drawing.Size(108, 21)
        Me.LblKode.TabIndex = 41
        Me.LblKode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(74, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Pekerjaan"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.DGV)
        Me.GroupPanel1.Controls.Add(Me.Panel1)
        Me.GroupPanel1.Controls.Add(Me.Panel2)
        Me.GroupPanel1.Controls.Add(Me.Panel4)
        Me.GroupPanel1.Controls.Add(Me.Panel3)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(582, 563)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.Class = ""
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 63
        '
        'DGV
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DGV.Location = New System.Drawing.Point(17, 239)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(541, 302)
        Me.DGV.TabIndex = 43
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 541)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(576, 16)
        Me.Panel3.TabIndex = 40
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'FormPembayaran2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 563)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormPembayaran2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jadwal Pembayaran Tagihan"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblLunas As System.Windows.Forms.Label
    Friend WithEvents LblSisa As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtJml As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblJmlTagihan As System.Windows.Forms.Label
    Friend WithEvents CmbTagihan As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LblKode As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblPek As System.Windows.Forms.Label
    Friend WithEvents LblKlien As System.Windows.Forms.Label
    Friend WithEvents LblApprove As System.Windows.Forms.Label
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DGV As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BtnCari2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnSimpan2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnCetak2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnRefresh2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnKeluar2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
End Class
