<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form82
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OgrSinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrSoyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtBransi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtSoyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtKodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OgrSinifi
        '
        Me.OgrSinifi.HeaderText = "Sinifi"
        Me.OgrSinifi.Name = "OgrSinifi"
        Me.OgrSinifi.Width = 60
        Me.OgrSinifi.ReadOnly = True
        '
        'OgrAdi
        '
        Me.OgrAdi.HeaderText = "Adi"
        Me.OgrAdi.Name = "OgrAdi"
        Me.OgrAdi.Width = 95
        Me.OgrAdi.ReadOnly = True
        '
        'OgrSoyadi
        '
        Me.OgrSoyadi.HeaderText = "Soyadi"
        Me.OgrSoyadi.Name = "OgrSoyadi"
        Me.OgrSoyadi.Width = 95
        Me.OgrSoyadi.ReadOnly = True
        '
        'OgrNo
        '
        Me.OgrNo.HeaderText = "Numarasi"
        Me.OgrNo.Name = "OgrNo"
        Me.OgrNo.Width = 70
        Me.OgrNo.ReadOnly = True
        '
        'OgrtBransi
        '
        Me.OgrtBransi.HeaderText = "Bransi"
        Me.OgrtBransi.Name = "OgrtBransi"
        Me.OgrtBransi.Width = 80
        Me.OgrtBransi.ReadOnly = True
        '
        'OgrtAdi
        '
        Me.OgrtAdi.HeaderText = "Adi"
        Me.OgrtAdi.Name = "OgrtAdi"
        Me.OgrtAdi.Width = 90
        Me.OgrtAdi.ReadOnly = True
        '
        'OgrtSoyadi
        '
        Me.OgrtSoyadi.HeaderText = "Soyadi"
        Me.OgrtSoyadi.Name = "OgrtSoyadi"
        Me.OgrtSoyadi.Width = 90
        Me.OgrtSoyadi.ReadOnly = True
        '
        'OgrtKodu
        '
        Me.OgrtKodu.HeaderText = "Kodu"
        Me.OgrtKodu.Name = "OgrtKodu"
        Me.OgrtKodu.Width = 60
        Me.OgrtKodu.ReadOnly = True
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(46, 8)
        Me.Basligimiz.Text = "1-1 Ders Raporu Kaydetme"
        Me.Basligimiz.Name = "Basligimiz"
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(186, 3)
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.Name = "Kapat"
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.Location = New System.Drawing.Point(43, 4)
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(132, 4)
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSolmsvr
        Me.Baslik_Sol.Location = New System.Drawing.Point(3, 4)
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zaman.Name = "Zaman"
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(5, 576)
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.Name = "Alt_Sol"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrSinifi, Me.OgrAdi, Me.OgrSoyadi, Me.OgrNo})
        Me.DataGridView1.Location = New System.Drawing.Point(40, 60)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(330, 480)
        Me.DataGridView1.Name = "DataGridView1"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrtBransi, Me.OgrtAdi, Me.OgrtSoyadi, Me.OgrtKodu})
        Me.DataGridView2.Location = New System.Drawing.Point(390, 60)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(330, 250)
        Me.DataGridView2.Name = "DataGridView2"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(390, 333)
        Me.Label3.Size = New System.Drawing.Size(90, 15)
        Me.Label3.Text = "Tarihi :"
        Me.Label3.Name = "Label3"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(485, 330)
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(390, 363)
        Me.Label4.Size = New System.Drawing.Size(90, 15)
        Me.Label4.Text = "Baslangic Saati :"
        Me.Label4.Name = "Label4"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(485, 360)
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        Me.TextBox1.Name = "TextBox1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(580, 363)
        Me.Label5.Size = New System.Drawing.Size(70, 15)
        Me.Label5.Text = "Bitis Saati :"
        Me.Label5.Name = "Label5"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(655, 360)
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.Name = "TextBox2"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(390, 393)
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        Me.Label6.Text = "Konu / Dusunce :"
        Me.Label6.Name = "Label6"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(485, 390)
        Me.TextBox3.Size = New System.Drawing.Size(470, 60)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(390, 458)
        Me.Label7.Size = New System.Drawing.Size(90, 15)
        Me.Label7.Text = "Odev :"
        Me.Label7.Name = "Label7"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(485, 455)
        Me.TextBox4.Size = New System.Drawing.Size(470, 40)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(770, 510)
        Me.Label8.Size = New System.Drawing.Size(189, 42)
        Me.Label8.Text = "Raporu Kaydet"
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Name = "Label8"
        '
        'Form82
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Alt_Sol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form82"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "1-1 Ders Raporu Kaydetme"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OgrSinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrSoyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtBransi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtSoyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtKodu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
