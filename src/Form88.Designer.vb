<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Form88'in olaylari Handles ile baglanmamis; burada baglaniyor.
        AddHandler Me.Load, AddressOf Form88_Load
        AddHandler Me.Paint, AddressOf Form88_Paint
        AddHandler Label33.MouseEnter, AddressOf Label33_MouseEnter
        AddHandler Label33.MouseLeave, AddressOf Label33_MouseLeave
        AddHandler Label35.MouseEnter, AddressOf Label35_MouseEnter
        AddHandler Label35.MouseLeave, AddressOf Label35_MouseLeave
        AddHandler Label36.MouseEnter, AddressOf Label36_MouseEnter
        AddHandler Label36.MouseLeave, AddressOf Label36_MouseLeave
        AddHandler Label33.Click, AddressOf Label33_Click
        AddHandler Label35.Click, AddressOf Label35_Click
        AddHandler Label36.Click, AddressOf Label36_Click
        AddHandler CheckBox7.CheckedChanged, AddressOf CheckBox7_CheckedChanged
        AddHandler CheckBox1.CheckedChanged, AddressOf CheckBox1_CheckedChanged
    End Sub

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
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MuhOgrenciDetayDataGridView = New System.Windows.Forms.DataGridView()
        Me.OgrSecim = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OgrenciNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoyadiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SinifiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DogumTarihiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrenciCepColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeliCepColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OgrtSecim = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OgrtKodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtSoyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtBransi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtTelno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.AdiSoyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Telefon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesaj = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.MuhOgrenciDetayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenTelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenTelTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter()
        Me.OgretmenTelDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gonderim_GecmisiTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.Gonderim_GecmisiTableAdapter()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(67, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Text = "Serbest Sms Gonderme"
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.PencereButonKapatPasif
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.PencereUstOrta
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.PencereUstSag
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.PencereUstSolmsvr
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.PencereAltSol
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox21, PictureBox16, PictureBox9 (bolum basliklari; Load etiketleri bunlarin ustune tasir)
        '
        Me.PictureBox21.Image = My.Resources.MenuUstOrta
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.Location = New System.Drawing.Point(20, 52)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(530, 21)
        Me.PictureBox21.TabStop = False
        Me.PictureBox16.Image = My.Resources.MenuUstOrta
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.Location = New System.Drawing.Point(570, 52)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(510, 21)
        Me.PictureBox16.TabStop = False
        Me.PictureBox9.Image = My.Resources.MenuUstOrta
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.Location = New System.Drawing.Point(20, 400)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1060, 21)
        Me.PictureBox9.TabStop = False
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(530, 21)
        Me.Label113.Text = "ADIM 1: Sms Gonderilecek Ogrencileri Secin"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(510, 21)
        Me.Label2.Text = "ADIM 2: Sms Gonderilecek Ogretmenleri Secin"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(1060, 21)
        Me.Label21.Text = "ADIM 3: Mesajinizi Yazin, Mesaj Listesini Olusturun ve Gonderin"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MuhOgrenciDetayDataGridView
        '
        Me.MuhOgrenciDetayDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciDetayDataGridView.AllowUserToDeleteRows = False
        Me.MuhOgrenciDetayDataGridView.AllowUserToResizeRows = False
        Me.MuhOgrenciDetayDataGridView.AutoGenerateColumns = False
        Me.MuhOgrenciDetayDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MuhOgrenciDetayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciDetayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrSecim, Me.OgrenciNoColumn, Me.AdiColumn, Me.SoyadiColumn, Me.SinifiColumn, Me.DogumTarihiColumn, Me.OgrenciCepColumn, Me.VeliCepColumn})
        Me.MuhOgrenciDetayDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuhOgrenciDetayDataGridView.DataSource = Me.MuhOgrenciDetayBindingSource
        Me.MuhOgrenciDetayDataGridView.Location = New System.Drawing.Point(20, 76)
        Me.MuhOgrenciDetayDataGridView.MultiSelect = False
        Me.MuhOgrenciDetayDataGridView.Name = "MuhOgrenciDetayDataGridView"
        Me.MuhOgrenciDetayDataGridView.ReadOnly = True
        Me.MuhOgrenciDetayDataGridView.RowHeadersVisible = False
        Me.MuhOgrenciDetayDataGridView.Size = New System.Drawing.Size(530, 260)
        Me.MuhOgrenciDetayDataGridView.TabIndex = 1
        '
        'OgrSecim, OgrenciNoColumn .. VeliCepColumn
        '
        Me.OgrSecim.HeaderText = "Sec"
        Me.OgrSecim.Name = "OgrSecim"
        Me.OgrSecim.ReadOnly = True
        Me.OgrSecim.Width = 35
        Me.OgrenciNoColumn.DataPropertyName = "OgrenciNo"
        Me.OgrenciNoColumn.HeaderText = "No"
        Me.OgrenciNoColumn.Name = "OgrenciNoColumn"
        Me.OgrenciNoColumn.ReadOnly = True
        Me.OgrenciNoColumn.Width = 50
        Me.AdiColumn.DataPropertyName = "Adi"
        Me.AdiColumn.HeaderText = "Adi"
        Me.AdiColumn.Name = "AdiColumn"
        Me.AdiColumn.ReadOnly = True
        Me.AdiColumn.Width = 80
        Me.SoyadiColumn.DataPropertyName = "Soyadi"
        Me.SoyadiColumn.HeaderText = "Soyadi"
        Me.SoyadiColumn.Name = "SoyadiColumn"
        Me.SoyadiColumn.ReadOnly = True
        Me.SoyadiColumn.Width = 80
        Me.SinifiColumn.DataPropertyName = "Sinifi"
        Me.SinifiColumn.HeaderText = "Sinifi"
        Me.SinifiColumn.Name = "SinifiColumn"
        Me.SinifiColumn.ReadOnly = True
        Me.SinifiColumn.Width = 55
        Me.DogumTarihiColumn.DataPropertyName = "DogumTarihi"
        Me.DogumTarihiColumn.HeaderText = "Dogum Tarihi"
        Me.DogumTarihiColumn.Name = "DogumTarihiColumn"
        Me.DogumTarihiColumn.ReadOnly = True
        Me.DogumTarihiColumn.Width = 75
        Me.OgrenciCepColumn.DataPropertyName = "OgrenciCep"
        Me.OgrenciCepColumn.HeaderText = "Ogrenci Cep"
        Me.OgrenciCepColumn.Name = "OgrenciCepColumn"
        Me.OgrenciCepColumn.ReadOnly = True
        Me.OgrenciCepColumn.Width = 70
        Me.VeliCepColumn.DataPropertyName = "VeliCep"
        Me.VeliCepColumn.HeaderText = "Veli Cep"
        Me.VeliCepColumn.Name = "VeliCepColumn"
        Me.VeliCepColumn.ReadOnly = True
        Me.VeliCepColumn.Width = 70
        '
        'DataGridView1 (ogretmenler)
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrtSecim, Me.OgrtKodu, Me.OgrtAdi, Me.OgrtSoyadi, Me.OgrtBransi, Me.OgrtTelno})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(570, 76)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(510, 260)
        Me.DataGridView1.TabIndex = 2
        Me.OgrtSecim.HeaderText = "Sec"
        Me.OgrtSecim.Name = "OgrtSecim"
        Me.OgrtSecim.ReadOnly = True
        Me.OgrtSecim.Width = 35
        Me.OgrtKodu.HeaderText = "Kodu"
        Me.OgrtKodu.Name = "OgrtKodu"
        Me.OgrtKodu.ReadOnly = True
        Me.OgrtKodu.Width = 50
        Me.OgrtAdi.HeaderText = "Adi"
        Me.OgrtAdi.Name = "OgrtAdi"
        Me.OgrtAdi.ReadOnly = True
        Me.OgrtAdi.Width = 90
        Me.OgrtSoyadi.HeaderText = "Soyadi"
        Me.OgrtSoyadi.Name = "OgrtSoyadi"
        Me.OgrtSoyadi.ReadOnly = True
        Me.OgrtSoyadi.Width = 90
        Me.OgrtBransi.HeaderText = "Bransi"
        Me.OgrtBransi.Name = "OgrtBransi"
        Me.OgrtBransi.ReadOnly = True
        Me.OgrtBransi.Width = 120
        Me.OgrtTelno.HeaderText = "Cep Telefonu"
        Me.OgrtTelno.Name = "OgrtTelno"
        Me.OgrtTelno.ReadOnly = True
        Me.OgrtTelno.Width = 100
        '
        'CheckBox7, CheckBox1 (tumunu sec)
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(20, 342)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Text = "Tum Ogrencileri Sec"
        Me.CheckBox7.TabIndex = 3
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(570, 342)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Tum Ogretmenleri Sec"
        Me.CheckBox1.TabIndex = 7
        '
        'RadioButton1, RadioButton2 (ogrencinin hangi telefonu)
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(20, 366)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "Ogrencinin Cebine"
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(160, 366)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Velinin Cebine"
        Me.RadioButton2.TabIndex = 5
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.Location = New System.Drawing.Point(380, 342)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(170, 24)
        Me.Label33.Text = "Bugun Doganlari Sec"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3, Label13, Label4, Label14 (secilen sayilari)
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 370)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Secilen Ogrenci :"
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(410, 370)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "0"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(850, 346)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Secilen Ogretmen :"
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(975, 346)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "0"
        '
        'TextBox1 (mesaj metni)
        '
        Me.TextBox1.Location = New System.Drawing.Point(20, 426)
        Me.TextBox1.MaxLength = 918
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(530, 150)
        Me.TextBox1.TabIndex = 6
        '
        'Label5, Label9, Label6, Label10 (karakter ve kontor sayisi)
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 584)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Karakter Sayisi :"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(125, 584)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "0"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(175, 584)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Kisi Basi Kontor :"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(285, 584)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "0"
        '
        'Label35 (Mesaj Listesini Olustur), Label36 (Gonder)
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label35.Location = New System.Drawing.Point(376, 580)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(174, 29)
        Me.Label35.Text = "Mesaj Listesini Olustur"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.Location = New System.Drawing.Point(906, 580)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(174, 29)
        Me.Label36.Text = "Sms'leri GONDER!"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView2 (gonderilecek liste)
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdiSoyadi, Me.Telefon, Me.Mesaj})
        Me.DataGridView2.Location = New System.Drawing.Point(570, 426)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(510, 150)
        Me.DataGridView2.TabIndex = 8
        Me.AdiSoyadi.HeaderText = "Adi Soyadi"
        Me.AdiSoyadi.Name = "AdiSoyadi"
        Me.AdiSoyadi.ReadOnly = True
        Me.AdiSoyadi.Width = 140
        Me.Telefon.HeaderText = "Telefon"
        Me.Telefon.Name = "Telefon"
        Me.Telefon.ReadOnly = True
        Me.Telefon.Width = 100
        Me.Mesaj.HeaderText = "Mesaj"
        Me.Mesaj.Name = "Mesaj"
        Me.Mesaj.ReadOnly = True
        Me.Mesaj.Width = 250
        '
        'Panel5 (bekleme ekrani)
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel5.Controls.Add(Me.BeklePanel)
        Me.Panel5.Location = New System.Drawing.Point(1000, 9)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(29, 24)
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(460, 224)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        '
        'BekleResmi
        '
        Me.BekleResmi.Image = My.Resources.Bekle
        Me.BekleResmi.Location = New System.Drawing.Point(0, 0)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(162, 162)
        Me.BekleResmi.TabStop = False
        '
        'Database2DataSet, Bilgiler (gizli tablolarin sutunlari gorunmez: Mono'da yeni satir AddNew baslatmasin)
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.BilgilerBindingSource.DataMember = "Bilgiler"
        Me.BilgilerBindingSource.DataSource = Me.Database2DataSet
        Me.BilgilerTableAdapter.ClearBeforeFill = True
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(1150, 20)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(26, 29)
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BilgiKodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "BilgiKodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Bilgi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bilgi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'Database3DataSet, MuhOgrenciDetay, Ogretmenler, OgretmenTel, Gonderim_Gecmisi
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.MuhOgrenciDetayBindingSource.DataMember = "MuhOgrenciDetay"
        Me.MuhOgrenciDetayBindingSource.DataSource = Me.Database3DataSet
        Me.MuhOgrenciDetayTableAdapter.ClearBeforeFill = True
        Me.OgretmenlerBindingSource.DataMember = "Ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Database3DataSet
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(1150, 60)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(26, 29)
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Bransi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bransi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VerdigiDers"
        Me.DataGridViewTextBoxColumn7.HeaderText = "VerdigiDers"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.OgretmenTelBindingSource.DataMember = "OgretmenTel"
        Me.OgretmenTelBindingSource.DataSource = Me.Database3DataSet
        Me.OgretmenTelTableAdapter.ClearBeforeFill = True
        Me.OgretmenTelDataGridView.AutoGenerateColumns = False
        Me.OgretmenTelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.OgretmenTelDataGridView.DataSource = Me.OgretmenTelBindingSource
        Me.OgretmenTelDataGridView.Location = New System.Drawing.Point(1150, 100)
        Me.OgretmenTelDataGridView.Name = "OgretmenTelDataGridView"
        Me.OgretmenTelDataGridView.Size = New System.Drawing.Size(26, 29)
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Kod"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Kod"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Telno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Telno"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.Gonderim_GecmisiTableAdapter.ClearBeforeFill = True
        '
        'Form88
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1104, 670)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.MuhOgrenciDetayDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.OgretmenTelDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form88"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serbest Sms Gonderme"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenTelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents OgrSecim As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OgrenciNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoyadiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SinifiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DogumTarihiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrenciCepColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeliCepColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtSecim As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OgrtKodu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtSoyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtBransi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtTelno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdiSoyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telefon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesaj As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents MuhOgrenciDetayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhOgrenciDetayTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenTelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenTelTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter
    Friend WithEvents OgretmenTelDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gonderim_GecmisiTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.Gonderim_GecmisiTableAdapter
End Class
