<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OgrNumara = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.OgrAdiSoyadi = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OgrKalanDersHakki = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.OgrIleriTarihDersSiniri = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.OdemeTurumuz = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.BilgilerTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.DerslerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.MuhDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.OgretmenlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.SaatlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter()
        Me.GrupDersTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.GrupDersOgretmenTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter()
        Me.DersKapatmaTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter()
        Me.DersKapatmaOgrTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter()
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.IslemGecmisiOgretmenYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(1200, 6)
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabStop = False
        Me.Kapat.Name = "Kapat"
        Me.Kapat.TabIndex = 300
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSolmsvr
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabStop = False
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.TabIndex = 301
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Size = New System.Drawing.Size(1095, 31)
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.TabIndex = 302
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(1137, 2)
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabStop = False
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.TabIndex = 303
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(45, 5)
        Me.Basligimiz.Text = "Birebir Ders Programi"
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.TabIndex = 304
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 735)
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabStop = False
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.TabIndex = 305
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zaman.Name = "Zaman"
        Me.Zaman.TabIndex = 306
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 55)
        Me.Label10.Size = New System.Drawing.Size(60, 21)
        Me.Label10.Text = "Ogrenci :"
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 307
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(85, 55)
        Me.ComboBox1.Size = New System.Drawing.Size(260, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 308
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(620, 55)
        Me.Label11.Size = New System.Drawing.Size(70, 21)
        Me.Label11.Text = "Ogretmen :"
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 309
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(695, 55)
        Me.ComboBox2.Size = New System.Drawing.Size(260, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.TabIndex = 310
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(360, 55)
        Me.Label12.Size = New System.Drawing.Size(50, 21)
        Me.Label12.Text = "Hafta :"
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 311
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(410, 55)
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.TabIndex = 312
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(20, 85)
        Me.Label13.Size = New System.Drawing.Size(40, 18)
        Me.Label13.Text = "No :"
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 313
        '
        'OgrNumara
        '
        Me.OgrNumara.Location = New System.Drawing.Point(60, 85)
        Me.OgrNumara.Size = New System.Drawing.Size(70, 18)
        Me.OgrNumara.Text = ""
        Me.OgrNumara.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OgrNumara.Name = "OgrNumara"
        Me.OgrNumara.TabIndex = 314
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(130, 85)
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.Text = "Adi Soyadi :"
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 315
        '
        'OgrAdiSoyadi
        '
        Me.OgrAdiSoyadi.Location = New System.Drawing.Point(210, 85)
        Me.OgrAdiSoyadi.Size = New System.Drawing.Size(170, 18)
        Me.OgrAdiSoyadi.Text = ""
        Me.OgrAdiSoyadi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OgrAdiSoyadi.Name = "OgrAdiSoyadi"
        Me.OgrAdiSoyadi.TabIndex = 316
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(20, 105)
        Me.Label15.Size = New System.Drawing.Size(120, 18)
        Me.Label15.Text = "Kalan Ders Hakki :"
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 317
        '
        'OgrKalanDersHakki
        '
        Me.OgrKalanDersHakki.Location = New System.Drawing.Point(140, 105)
        Me.OgrKalanDersHakki.Size = New System.Drawing.Size(50, 18)
        Me.OgrKalanDersHakki.Text = "0"
        Me.OgrKalanDersHakki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OgrKalanDersHakki.Name = "OgrKalanDersHakki"
        Me.OgrKalanDersHakki.TabIndex = 318
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(190, 105)
        Me.Label16.Size = New System.Drawing.Size(120, 18)
        Me.Label16.Text = "Ileri Tarih Siniri :"
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 319
        '
        'OgrIleriTarihDersSiniri
        '
        Me.OgrIleriTarihDersSiniri.Location = New System.Drawing.Point(310, 105)
        Me.OgrIleriTarihDersSiniri.Size = New System.Drawing.Size(50, 18)
        Me.OgrIleriTarihDersSiniri.Text = "0"
        Me.OgrIleriTarihDersSiniri.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OgrIleriTarihDersSiniri.Name = "OgrIleriTarihDersSiniri"
        Me.OgrIleriTarihDersSiniri.TabIndex = 320
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(360, 105)
        Me.Label17.Size = New System.Drawing.Size(85, 18)
        Me.Label17.Text = "Odeme Turu :"
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 321
        '
        'OdemeTurumuz
        '
        Me.OdemeTurumuz.Location = New System.Drawing.Point(445, 105)
        Me.OdemeTurumuz.Size = New System.Drawing.Size(120, 18)
        Me.OdemeTurumuz.Text = ""
        Me.OdemeTurumuz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OdemeTurumuz.Name = "OdemeTurumuz"
        Me.OdemeTurumuz.TabIndex = 322
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(20, 130)
        Me.Label18.Size = New System.Drawing.Size(580, 20)
        Me.Label18.Text = "Ogrencinin Haftalik Programi"
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 323
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(620, 130)
        Me.Label19.Size = New System.Drawing.Size(600, 20)
        Me.Label19.Text = "Ogretmenin Haftalik Programi"
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 324
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(20, 705)
        Me.Label20.Size = New System.Drawing.Size(800, 18)
        Me.Label20.Text = "Bos saate cift tiklayarak ders yazin; yazilmis derse cift tiklayarak dersi duzenleyin."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 325
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(20, 150)
        Me.DataGridView1.Size = New System.Drawing.Size(580, 550)
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 326
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView.Location = New System.Drawing.Point(620, 150)
        Me.DataGridView.Size = New System.Drawing.Size(600, 550)
        Me.DataGridView.RowHeadersVisible = False
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.TabIndex = 327
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BilgilerBindingSource
        '
        Me.BilgilerBindingSource.DataMember = "Bilgiler"
        Me.BilgilerBindingSource.DataSource = Me.Database2DataSet
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AutoGenerateColumns = True
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.AllowUserToDeleteRows = False
        Me.BilgilerDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(1300, 150)
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(200, 200)
        Me.BilgilerDataGridView.RowHeadersVisible = False
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.TabIndex = 328
        '
        'BilgilerTableAdapter1
        '
        Me.BilgilerTableAdapter1.ClearBeforeFill = True
        '
        'DerslerTableAdapter1
        '
        Me.DerslerTableAdapter1.ClearBeforeFill = True
        '
        'MuhDersOgrenciTableAdapter
        '
        Me.MuhDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'OgrencilerTableAdapter1
        '
        Me.OgrencilerTableAdapter1.ClearBeforeFill = True
        '
        'SaatlerTableAdapter1
        '
        Me.SaatlerTableAdapter1.ClearBeforeFill = True
        '
        'GrupDersTableAdapter1
        '
        Me.GrupDersTableAdapter1.ClearBeforeFill = True
        '
        'GrupDersOgretmenTableAdapter1
        '
        Me.GrupDersOgretmenTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaTableAdapter1
        '
        Me.DersKapatmaTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaOgrTableAdapter1
        '
        Me.DersKapatmaOgrTableAdapter1.ClearBeforeFill = True
        '
        'IslemGecmisiOgrenciYeniTableAdapter
        '
        Me.IslemGecmisiOgrenciYeniTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgretmenYeniTableAdapter
        '
        Me.IslemGecmisiOgretmenYeniTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1240, 760)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.OgrNumara)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.OgrAdiSoyadi)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.OgrKalanDersHakki)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.OgrIleriTarihDersSiniri)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.OdemeTurumuz)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Birebir Ders Programi"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents OgrNumara As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OgrAdiSoyadi As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents OgrKalanDersHakki As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents OgrIleriTarihDersSiniri As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents OdemeTurumuz As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BilgilerTableAdapter1 As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents DerslerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents OgretmenlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents OgrencilerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents SaatlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter
    Friend WithEvents GrupDersTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
    Friend WithEvents GrupDersOgretmenTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    Friend WithEvents DersKapatmaTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter
    Friend WithEvents DersKapatmaOgrTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
End Class
