<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TxtCari = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.BtnKeluar2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnRefresh2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnHapus2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnUpdate2 = New DevComponents.DotNetBar.ButtonX
        Me.BtnTambah2 = New DevComponents.DotNetBar.ButtonX
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.DGV = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.TxtCari)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(17, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(744, 47)
        Me.Panel1.TabIndex = 0
        '
        'TxtCari
        '
        Me.Highlighter1.SetHighlightOnFocus(Me.TxtCari, True)
        Me.TxtCari.Location = New System.Drawing.Point(77, 13)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(170, 20)
        Me.TxtCari.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Search"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(17, 422)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.BtnKeluar2)
        Me.Panel3.Controls.Add(Me.BtnRefresh2)
        Me.Panel3.Controls.Add(Me.BtnHapus2)
        Me.Panel3.Controls.Add(Me.BtnUpdate2)
        Me.Panel3.Controls.Add(Me.BtnTambah2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 422)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(778, 96)
        Me.Panel3.TabIndex = 2
        '
        'BtnKeluar2
        '
        Me.BtnKeluar2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnKeluar2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnKeluar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnKeluar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnKeluar2, True)
        Me.BtnKeluar2.Location = New System.Drawing.Point(427, 25)
        Me.BtnKeluar2.Name = "BtnKeluar2"
        Me.BtnKeluar2.Size = New System.Drawing.Size(97, 43)
        Me.BtnKeluar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnKeluar2.TabIndex = 9
        Me.BtnKeluar2.Text = "Keluar"
        '
        'BtnRefresh2
        '
        Me.BtnRefresh2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRefresh2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnRefresh2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRefresh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnRefresh2, True)
        Me.BtnRefresh2.Location = New System.Drawing.Point(326, 25)
        Me.BtnRefresh2.Name = "BtnRefresh2"
        Me.BtnRefresh2.Size = New System.Drawing.Size(97, 43)
        Me.BtnRefresh2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnRefresh2.TabIndex = 8
        Me.BtnRefresh2.Text = "Refresh"
        '
        'BtnHapus2
        '
        Me.BtnHapus2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnHapus2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnHapus2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHapus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnHapus2, True)
        Me.BtnHapus2.Location = New System.Drawing.Point(223, 25)
        Me.BtnHapus2.Name = "BtnHapus2"
        Me.BtnHapus2.Size = New System.Drawing.Size(97, 43)
        Me.BtnHapus2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnHapus2.TabIndex = 7
        Me.BtnHapus2.Text = "Hapus Data"
        '
        'BtnUpdate2
        '
        Me.BtnUpdate2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnUpdate2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnUpdate2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnUpdate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnUpdate2, True)
        Me.BtnUpdate2.Location = New System.Drawing.Point(120, 25)
        Me.BtnUpdate2.Name = "BtnUpdate2"
        Me.BtnUpdate2.Size = New System.Drawing.Size(97, 43)
        Me.BtnUpdate2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnUpdate2.TabIndex = 6
        Me.BtnUpdate2.Text = "Update Data"
        '
        'BtnTambah2
        '
        Me.BtnTambah2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnTambah2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.BtnTambah2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnTambah2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.BtnTambah2, True)
        Me.BtnTambah2.Location = New System.Drawing.Point(17, 25)
        Me.BtnTambah2.Name = "BtnTambah2"
        Me.BtnTambah2.Size = New System.Drawing.Size(97, 43)
        Me.BtnTambah2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnTambah2.TabIndex = 5
        Me.BtnTambah2.Text = "Tambah Data"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(761, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(17, 422)
        Me.Panel4.TabIndex = 3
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
        Me.GroupPanel1.Size = New System.Drawing.Size(784, 524)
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
        Me.GroupPanel1.TabIndex = 5
        '
        'DGV
        '
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.PaleTurquoise
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle45
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle47
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DGV.Location = New System.Drawing.Point(17, 47)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(744, 375)
        Me.DGV.TabIndex = 5
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 524)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PT. GARVEREX"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DGV As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BtnUpdate2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnTambah2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnHapus2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnKeluar2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnRefresh2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter

End Class
