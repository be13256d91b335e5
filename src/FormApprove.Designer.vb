<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormApprove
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormApprove))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnKeluar2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnRefresh2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnSimpan2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnCari2 = New DevComponents.DotNetBar.ButtonX()
        Me.LblAR2 = New System.Windows.Forms.Label()
        Me.LblTagihan = New System.Windows.Forms.Label()
        Me.LblAR = New System.Windows.Forms.Label()
        Me.LblKlien = New System.Windows.Forms.Label()
        Me.LblPek = New System.Windows.Forms.Label()
        Me.BtnCetak = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP = New System.Windows.Forms.DateTimePicker()
        Me.LblLunas = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LblJmlTagihan = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LblKode = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DGV = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.TxtCari)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BtnKeluar2)
        Me.Panel1.Controls.Add(Me.BtnRefresh2)
        Me.Panel1.Controls.Add(Me.BtnSimpan2)
        Me.Panel1.Controls.Add(Me.BtnCari2)
        Me.Panel1.Controls.Add(Me.LblAR2)
        Me.Panel1.Controls.Add(Me.LblTagihan)
        Me.Panel1.Controls.Add(Me.LblAR)
        Me.Panel1.Controls.Add(Me.LblKlien)
        Me.Panel1.Controls.Add(Me.LblPek)
        Me.Panel1.Controls.Add(Me.BtnCetak)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DTP)
        Me.Panel1.Controls.Add(Me.LblLunas)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.LblJmlTagihan)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.LblKode)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 220)
        Me.Panel1.TabIndex = 43
        '
        'BtnKeluar2
        '
        Me.BtnKeluar2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnKeluar2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnKeluar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnKeluar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnKeluar2, True)
        Me.BtnKeluar2.Location = New System.Drawing.Point(340, 119)
        Me.BtnKeluar2.Name = "BtnKeluar2"
        Me.BtnKeluar2.Size = New System.Drawing.Size(97, 43)
        Me.BtnKeluar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnKeluar2.TabIndex = 69
        Me.BtnKeluar2.Text = "Keluar"
        '
        'BtnRefresh2
        '
        Me.BtnRefresh2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRefresh2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnRefresh2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRefresh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnRefresh2, True)
        Me.BtnRefresh2.Location = New System.Drawing.Point(237, 119)
        Me.BtnRefresh2.Name = "BtnRefresh2"
        Me.BtnRefresh2.Size = New System.Drawing.Size(97, 43)
        Me.BtnRefresh2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnRefresh2.TabIndex = 68
        Me.BtnRefresh2.Text = "Refresh"
        '
        'BtnSimpan2
        '
        Me.BtnSimpan2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSimpan2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnSimpan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSimpan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnSimpan2, True)
        Me.BtnSimpan2.Location = New System.Drawing.Point(134, 119)
        Me.BtnSimpan2.Name = "BtnSimpan2"
        Me.BtnSimpan2.Size = New System.Drawing.Size(97, 43)
        Me.BtnSimpan2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnSimpan2.TabIndex = 65
        Me.BtnSimpan2.Text = "Approve"
        '
        'BtnCari2
        '
        Me.BtnCari2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnCari2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnCari2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnCari2, True)
        Me.BtnCari2.Location = New System.Drawing.Point(249, 18)
        Me.BtnCari2.Name = "BtnCari2"
        Me.BtnCari2.Size = New System.Drawing.Size(75, 23)
        Me.BtnCari2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnCari2.TabIndex = 56
        Me.BtnCari2.Text = "Cari"
        '
        'LblAR2
        '
        Me.LblAR2.BackColor = System.Drawing.Color.Black
        Me.LblAR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAR2.ForeColor = System.Drawing.Color.White
        Me.LblAR2.Location = New System.Drawing.Point(506, 49)
        Me.LblAR2.Name = "LblAR2"
        Me.LblAR2.Size = New System.Drawing.Size(159, 24)
        Me.LblAR2.TabIndex = 62
        Me.LblAR2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblAR2.Visible = False
        '
        'LblTagihan
        '
        Me.LblTagihan.BackColor = System.Drawing.Color.White
        Me.LblTagihan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTagihan.Location = New System.Drawing.Point(134, 76)
        Me.LblTagihan.Name = "LblTagihan"
        Me.LblTagihan.Size = New System.Drawing.Size(85, 21)
        Me.LblTagihan.TabIndex = 61
        Me.LblTagihan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAR
        '
        Me.LblAR.BackColor = System.Drawing.Color.Black
        Me.LblAR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAR.ForeColor = System.Drawing.Color.White
        Me.LblAR.Location = New System.Drawing.Point(506, 22)
        Me.LblAR.Name = "LblAR"
        Me.LblAR.Size = New System.Drawing.Size(159, 24)
        Me.LblAR.TabIndex = 60
        Me.LblAR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblAR.Visible = False
        '
        'LblKlien
        '
        Me.LblKlien.AutoSize = True
        Me.LblKlien.Location = New System.Drawing.Point(673, 227)
        Me.LblKlien.Name = "LblKlien"
        Me.LblKlien.Size = New System.Drawing.Size(46, 13)
        Me.LblKlien.TabIndex = 59
        Me.LblKlien.Text = "Tanggal"
        '
        'LblPek
        '
        Me.LblPek.AutoSize = True
        Me.LblPek.Location = New System.Drawing.Point(570, 224)
        Me.LblPek.Name = "LblPek"
        Me.LblPek.Size = New System.Drawing.Size(46, 13)
        Me.LblPek.TabIndex = 58
        Me.LblPek.Text = "Tanggal"
        '
        'BtnCetak
        '
        Me.BtnCetak.Location = New System.Drawing.Point(710, 13)
        Me.BtnCetak.Name = "BtnCetak"
        Me.BtnCetak.Size = New System.Drawing.Size(75, 43)
        Me.BtnCetak.TabIndex = 57
        Me.BtnCetak.Text = "Cetak Invoice"
        Me.BtnCetak.UseVisualStyleBackColor = True
        Me.BtnCetak.Visible = False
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
        Me.DTP.TabIndex = 63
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
        Me.LblJmlTagihan.Location = New System.Drawing.Point(347, 76)
        Me.LblJmlTagihan.Name = "LblJmlTagihan"
        Me.LblJmlTagihan.Size = New System.Drawing.Size(117, 21)
        Me.LblJmlTagihan.TabIndex = 45
        Me.LblJmlTagihan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(68, 80)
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
        Me.GroupPanel1.Controls.Add(Me.Panel4)
        Me.GroupPanel1.Controls.Add(Me.Panel3)
        Me.GroupPanel1.Controls.Add(Me.Panel2)
        Me.GroupPanel1.Controls.Add(Me.Panel1)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(802, 542)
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
        Me.DGV.Location = New System.Drawing.Point(16, 220)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(761, 293)
        Me.DGV.TabIndex = 48
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(777, 220)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(19, 293)
        Me.Panel4.TabIndex = 47
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(16, 513)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(780, 23)
        Me.Panel3.TabIndex = 46
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 220)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(16, 316)
        Me.Panel2.TabIndex = 45
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.Highlighter1.SetHighlightOnFocus(Me.TxtCari, True)
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(134, 185)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(170, 20)
        Me.TxtCari.TabIndex = 71
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(76, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Search"
        '
        'FormApprove
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 542)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormApprove"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Approve Pembayaran Tagihan"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblKlien As System.Windows.Forms.Label
    Friend WithEvents LblPek As System.Windows.Forms.Label
    Friend WithEvents BtnCetak As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblLunas As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblJmlTagihan As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LblKode As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblAR As System.Windows.Forms.Label
    Friend WithEvents LblTagihan As System.Windows.Forms.Label
    Friend WithEvents LblAR2 As System.Windows.Forms.Label
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DGV As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnCari2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnSimpan2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnKeluar2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnRefresh2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
