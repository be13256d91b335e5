<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLaporanInvoice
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblKode = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CmbTagihan = New System.Windows.Forms.ComboBox
        Me.LblJenis = New System.Windows.Forms.Label
        Me.BtnCari = New DevComponents.DotNetBar.ButtonX
        Me.BtnTampilkan = New DevComponents.DotNetBar.ButtonX
        Me.BtnKeluar2 = New DevComponents.DotNetBar.ButtonX
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LblKode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.CmbTagihan)
        Me.Panel1.Controls.Add(Me.LblJenis)
        Me.Panel1.Controls.Add(Me.BtnCari)
        Me.Panel1.Controls.Add(Me.BtnTampilkan)
        Me.Panel1.Controls.Add(Me.BtnKeluar2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1001, 73)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kode"
        '
        'LblKode
        '
        Me.LblKode.BackColor = System.Drawing.Color.White
        Me.LblKode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblKode.Location = New System.Drawing.Point(60, 24)
        Me.LblKode.Name = "LblKode"
        Me.LblKode.Size = New System.Drawing.Size(108, 21)
        Me.LblKode.TabIndex = 1
        Me.LblKode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(270, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tagihan"
        '
        'CmbTagihan
        '
        Me.CmbTagihan.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CmbTagihan.Location = New System.Drawing.Point(325, 24)
        Me.CmbTagihan.Name = "CmbTagihan"
        Me.CmbTagihan.Size = New System.Drawing.Size(60, 21)
        Me.CmbTagihan.TabIndex = 3
        '
        'LblJenis
        '
        Me.LblJenis.AutoSize = True
        Me.LblJenis.Location = New System.Drawing.Point(400, 28)
        Me.LblJenis.Name = "LblJenis"
        Me.LblJenis.Size = New System.Drawing.Size(0, 13)
        Me.LblJenis.TabIndex = 4
        Me.LblJenis.Visible = False
        '
        'BtnCari
        '
        Me.BtnCari.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnCari.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnCari.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCari.Location = New System.Drawing.Point(178, 20)
        Me.BtnCari.Name = "BtnCari"
        Me.BtnCari.Size = New System.Drawing.Size(75, 29)
        Me.BtnCari.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnCari.TabIndex = 5
        Me.BtnCari.Text = "Cari"
        '
        'BtnTampilkan
        '
        Me.BtnTampilkan.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnTampilkan.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnTampilkan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnTampilkan.Location = New System.Drawing.Point(450, 15)
        Me.BtnTampilkan.Name = "BtnTampilkan"
        Me.BtnTampilkan.Size = New System.Drawing.Size(97, 43)
        Me.BtnTampilkan.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnTampilkan.TabIndex = 6
        Me.BtnTampilkan.Text = "Tampilkan"
        '
        'BtnKeluar2
        '
        Me.BtnKeluar2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnKeluar2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnKeluar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnKeluar2.Location = New System.Drawing.Point(571, 15)
        Me.BtnKeluar2.Name = "BtnKeluar2"
        Me.BtnKeluar2.Size = New System.Drawing.Size(97, 43)
        Me.BtnKeluar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnKeluar2.TabIndex = 7
        Me.BtnKeluar2.Text = "Keluar"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 73)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1001, 498)
        Me.CrystalReportViewer1.TabIndex = 8
        '
        'FormLaporanInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 571)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FormLaporanInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblKode As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmbTagihan As System.Windows.Forms.ComboBox
    Friend WithEvents LblJenis As System.Windows.Forms.Label
    Friend WithEvents BtnCari As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnTampilkan As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnKeluar2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
