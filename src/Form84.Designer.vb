<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form84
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.OgrenciSiniflariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrenciSiniflariTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.OgrenciSiniflariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrenciNoTextBox = New System.Windows.Forms.TextBox()
        Me.AdiTextBox = New System.Windows.Forms.TextBox()
        Me.SoyadiTextBox = New System.Windows.Forms.TextBox()
        Me.SinifiTextBox = New System.Windows.Forms.TextBox()
        Me.DersHakkiTextBox = New System.Windows.Forms.TextBox()
        Me.CezaBaslangicDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CezaBitisDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.IleriTarihDersSiniriTextBox = New System.Windows.Forms.TextBox()
        Me.MuhOgrenciDetayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.DogumTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AnneAdiTextBox = New System.Windows.Forms.TextBox()
        Me.BabaAdiTextBox = New System.Windows.Forms.TextBox()
        Me.EvTelefonuTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciCepTextBox = New System.Windows.Forms.TextBox()
        Me.VeliCepTextBox = New System.Windows.Forms.TextBox()
        Me.AdresTextBox = New System.Windows.Forms.TextBox()
        Me.NotumuzTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciTCTextBox = New System.Windows.Forms.TextBox()
        Me.AnneTCTextBox = New System.Windows.Forms.TextBox()
        Me.BabaTCTextBox = New System.Windows.Forms.TextBox()
        Me.EpostaTextBox = New System.Windows.Forms.TextBox()
        Me.VeliCepikiTextBox = New System.Windows.Forms.TextBox()
        Me.Eposta2TextBox = New System.Windows.Forms.TextBox()
        Me.AnneMeslekTextBox = New System.Windows.Forms.TextBox()
        Me.BabaMeslekTextBox = New System.Windows.Forms.TextBox()
        Me.OdemeTuruTextBox = New System.Windows.Forms.TextBox()
        Me.KayitTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GrupHakkiTextBox = New System.Windows.Forms.TextBox()
        Me.AldigiDersTextBox = New System.Windows.Forms.TextBox()
        Me.TaksitPlaniVarmiTextBox = New System.Windows.Forms.TextBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DanismanRaporTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaOgrTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaTableAdapter = Nothing
        Me.TableAdapterManager.DerslerTableAdapter = Nothing
        Me.TableAdapterManager.DigerGelirlerTableAdapter = Nothing
        Me.TableAdapterManager.DigerGiderlerTableAdapter = Nothing
        Me.TableAdapterManager.GrupAtamaTableAdapter = Nothing
        Me.TableAdapterManager.GrupBirebirGeciciDersTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersOgrenciTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersOgretmenTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersTableAdapter = Nothing
        Me.TableAdapterManager.GrupGeciciTableAdapter = Nothing
        Me.TableAdapterManager.GruplarTableAdapter = Nothing
        Me.TableAdapterManager.IslemGecmisiOgrenciTableAdapter = Nothing
        Me.TableAdapterManager.IslemGecmisiOgretmenTableAdapter = Nothing
        Me.TableAdapterManager.MuhDersOgrenciTableAdapter = Nothing
        Me.TableAdapterManager.MuhDersOgretmenTableAdapter = Nothing
        Me.TableAdapterManager.MuhMakbuzTakipTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgrenciDetayTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgrenciOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenUcretleriTableAdapter = Nothing
        Me.TableAdapterManager.NotlarTableAdapter = Nothing
        Me.TableAdapterManager.OgrencilerTableAdapter = Me.OgrencilerTableAdapter
        Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(38, 337)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 39)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "          Bilgilerini Guncellemek Istediginiz Ogrenciyi Listeden Bulup, Ogrenc" & _
            "inin Uzerine CIFT TIKLAYIN."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(57, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Ogrencinin Soyadi        "
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label8.Location = New System.Drawing.Point(205, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = ">"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(227, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(191, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label58.Location = New System.Drawing.Point(424, 45)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 67
        Me.Label58.Text = "<"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Visible = False
        '
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AllowUserToResizeColumns = False
        Me.OgrencilerDataGridView.AllowUserToResizeRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OgrencilerDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.OgrencilerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OgrencilerDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.OgrencilerDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(38, 81)
        Me.OgrencilerDataGridView.MultiSelect = False
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.ReadOnly = True
        Me.OgrencilerDataGridView.RowHeadersVisible = False
        Me.OgrencilerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(420, 243)
        Me.OgrencilerDataGridView.TabIndex = 21
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgrenciSiniflariBindingSource
        '
        Me.OgrenciSiniflariBindingSource.DataMember = "OgrenciSiniflari"
        Me.OgrenciSiniflariBindingSource.DataSource = Me.Database2DataSet
        '
        'OgrenciSiniflariTableAdapter
        '
        Me.OgrenciSiniflariTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ArsivTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BilgilerTableAdapter = Nothing
        Me.TableAdapterManager1.BilgiSonTableAdapter = Nothing
        Me.TableAdapterManager1.BranslarTableAdapter = Nothing
        Me.TableAdapterManager1.DersKapatmaSinifTableAdapter = Nothing
        Me.TableAdapterManager1.DersliklerTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGelirTurleriTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGiderTurleriTableAdapter = Nothing
        Me.TableAdapterManager1.KonularTableAdapter = Nothing
        Me.TableAdapterManager1.KullanicilarTableAdapter = Nothing
        Me.TableAdapterManager1.OgrenciSiniflariTableAdapter = Me.OgrenciSiniflariTableAdapter
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YetkilerTableAdapter = Nothing
        '
        'OgrenciSiniflariDataGridView
        '
        Me.OgrenciSiniflariDataGridView.AllowUserToAddRows = False
        Me.OgrenciSiniflariDataGridView.AutoGenerateColumns = False
        Me.OgrenciSiniflariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrenciSiniflariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.OgrenciSiniflariDataGridView.DataSource = Me.OgrenciSiniflariBindingSource
        Me.OgrenciSiniflariDataGridView.Location = New System.Drawing.Point(1028, 188)
        Me.OgrenciSiniflariDataGridView.Name = "OgrenciSiniflariDataGridView"
        Me.OgrenciSiniflariDataGridView.Size = New System.Drawing.Size(74, 29)
        Me.OgrenciSiniflariDataGridView.TabIndex = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OgrenciSinif"
        Me.DataGridViewTextBoxColumn5.HeaderText = "OgrenciSinif"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'OgrenciNoTextBox
        '
        Me.OgrenciNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "OgrenciNo", True))
        Me.OgrenciNoTextBox.Location = New System.Drawing.Point(922, 6)
        Me.OgrenciNoTextBox.Name = "OgrenciNoTextBox"
        Me.OgrenciNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciNoTextBox.TabIndex = 51
        '
        'AdiTextBox
        '
        Me.AdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "Adi", True))
        Me.AdiTextBox.Location = New System.Drawing.Point(922, 32)
        Me.AdiTextBox.Name = "AdiTextBox"
        Me.AdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AdiTextBox.TabIndex = 52
        '
        'SoyadiTextBox
        '
        Me.SoyadiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "Soyadi", True))
        Me.SoyadiTextBox.Location = New System.Drawing.Point(922, 58)
        Me.SoyadiTextBox.Name = "SoyadiTextBox"
        Me.SoyadiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SoyadiTextBox.TabIndex = 53
        '
        'SinifiTextBox
        '
        Me.SinifiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "Sinifi", True))
        Me.SinifiTextBox.Location = New System.Drawing.Point(922, 84)
        Me.SinifiTextBox.Name = "SinifiTextBox"
        Me.SinifiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SinifiTextBox.TabIndex = 54
        '
        'DersHakkiTextBox
        '
        Me.DersHakkiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "DersHakki", True))
        Me.DersHakkiTextBox.Location = New System.Drawing.Point(922, 110)
        Me.DersHakkiTextBox.Name = "DersHakkiTextBox"
        Me.DersHakkiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DersHakkiTextBox.TabIndex = 55
        '
        'CezaBaslangicDateTimePicker
        '
        Me.CezaBaslangicDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OgrencilerBindingSource, "CezaBaslangic", True))
        Me.CezaBaslangicDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.CezaBaslangicDateTimePicker.Location = New System.Drawing.Point(922, 136)
        Me.CezaBaslangicDateTimePicker.Name = "CezaBaslangicDateTimePicker"
        Me.CezaBaslangicDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.CezaBaslangicDateTimePicker.TabIndex = 56
        '
        'CezaBitisDateTimePicker
        '
        Me.CezaBitisDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OgrencilerBindingSource, "CezaBitis", True))
        Me.CezaBitisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.CezaBitisDateTimePicker.Location = New System.Drawing.Point(922, 162)
        Me.CezaBitisDateTimePicker.Name = "CezaBitisDateTimePicker"
        Me.CezaBitisDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.CezaBitisDateTimePicker.TabIndex = 57
        '
        'IleriTarihDersSiniriTextBox
        '
        Me.IleriTarihDersSiniriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "IleriTarihDersSiniri", True))
        Me.IleriTarihDersSiniriTextBox.Location = New System.Drawing.Point(922, 188)
        Me.IleriTarihDersSiniriTextBox.Name = "IleriTarihDersSiniriTextBox"
        Me.IleriTarihDersSiniriTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IleriTarihDersSiniriTextBox.TabIndex = 58
        '
        'MuhOgrenciDetayBindingSource
        '
        Me.MuhOgrenciDetayBindingSource.DataMember = "MuhOgrenciDetay"
        Me.MuhOgrenciDetayBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhOgrenciDetayTableAdapter
        '
        Me.MuhOgrenciDetayTableAdapter.ClearBeforeFill = True
        '
        'DogumTarihiDateTimePicker
        '
        Me.DogumTarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MuhOgrenciDetayBindingSource, "DogumTarihi", True))
        Me.DogumTarihiDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DogumTarihiDateTimePicker.Location = New System.Drawing.Point(922, 214)
        Me.DogumTarihiDateTimePicker.Name = "DogumTarihiDateTimePicker"
        Me.DogumTarihiDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DogumTarihiDateTimePicker.TabIndex = 59
        '
        'AnneAdiTextBox
        '
        Me.AnneAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "AnneAdi", True))
        Me.AnneAdiTextBox.Location = New System.Drawing.Point(922, 240)
        Me.AnneAdiTextBox.Name = "AnneAdiTextBox"
        Me.AnneAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnneAdiTextBox.TabIndex = 60
        '
        'BabaAdiTextBox
        '
        Me.BabaAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "BabaAdi", True))
        Me.BabaAdiTextBox.Location = New System.Drawing.Point(922, 266)
        Me.BabaAdiTextBox.Name = "BabaAdiTextBox"
        Me.BabaAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BabaAdiTextBox.TabIndex = 61
        '
        'EvTelefonuTextBox
        '
        Me.EvTelefonuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "EvTelefonu", True))
        Me.EvTelefonuTextBox.Location = New System.Drawing.Point(922, 292)
        Me.EvTelefonuTextBox.Name = "EvTelefonuTextBox"
        Me.EvTelefonuTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EvTelefonuTextBox.TabIndex = 62
        '
        'OgrenciCepTextBox
        '
        Me.OgrenciCepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "OgrenciCep", True))
        Me.OgrenciCepTextBox.Location = New System.Drawing.Point(922, 318)
        Me.OgrenciCepTextBox.Name = "OgrenciCepTextBox"
        Me.OgrenciCepTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciCepTextBox.TabIndex = 63
        '
        'VeliCepTextBox
        '
        Me.VeliCepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliCep", True))
        Me.VeliCepTextBox.Location = New System.Drawing.Point(922, 344)
        Me.VeliCepTextBox.Name = "VeliCepTextBox"
        Me.VeliCepTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeliCepTextBox.TabIndex = 64
        '
        'AdresTextBox
        '
        Me.AdresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Adres", True))
        Me.AdresTextBox.Location = New System.Drawing.Point(922, 370)
        Me.AdresTextBox.Name = "AdresTextBox"
        Me.AdresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AdresTextBox.TabIndex = 65
        '
        'NotumuzTextBox
        '
        Me.NotumuzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Notumuz", True))
        Me.NotumuzTextBox.Location = New System.Drawing.Point(922, 396)
        Me.NotumuzTextBox.Name = "NotumuzTextBox"
        Me.NotumuzTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NotumuzTextBox.TabIndex = 66
        '
        'OgrenciTCTextBox
        '
        Me.OgrenciTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "OgrenciTC", True))
        Me.OgrenciTCTextBox.Location = New System.Drawing.Point(922, 422)
        Me.OgrenciTCTextBox.Name = "OgrenciTCTextBox"
        Me.OgrenciTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciTCTextBox.TabIndex = 67
        '
        'AnneTCTextBox
        '
        Me.AnneTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "AnneTC", True))
        Me.AnneTCTextBox.Location = New System.Drawing.Point(922, 448)
        Me.AnneTCTextBox.Name = "AnneTCTextBox"
        Me.AnneTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnneTCTextBox.TabIndex = 68
        '
        'BabaTCTextBox
        '
        Me.BabaTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "BabaTC", True))
        Me.BabaTCTextBox.Location = New System.Drawing.Point(1028, 240)
        Me.BabaTCTextBox.Name = "BabaTCTextBox"
        Me.BabaTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BabaTCTextBox.TabIndex = 69
        '
        'EpostaTextBox
        '
        Me.EpostaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Eposta", True))
        Me.EpostaTextBox.Location = New System.Drawing.Point(1028, 266)
        Me.EpostaTextBox.Name = "EpostaTextBox"
        Me.EpostaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EpostaTextBox.TabIndex = 70
        '
        'VeliCepikiTextBox
        '
        Me.VeliCepikiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliCepiki", True))
        Me.VeliCepikiTextBox.Location = New System.Drawing.Point(1028, 292)
        Me.VeliCepikiTextBox.Name = "VeliCepikiTextBox"
        Me.VeliCepikiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeliCepikiTextBox.TabIndex = 71
        '
        'Eposta2TextBox
        '
        Me.Eposta2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Eposta2", True))
        Me.Eposta2TextBox.Location = New System.Drawing.Point(1028, 318)
        Me.Eposta2TextBox.Name = "Eposta2TextBox"
        Me.Eposta2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Eposta2TextBox.TabIndex = 72
        '
        'AnneMeslekTextBox
        '
        Me.AnneMeslekTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "AnneMeslek", True))
        Me.AnneMeslekTextBox.Location = New System.Drawing.Point(1028, 344)
        Me.AnneMeslekTextBox.Name = "AnneMeslekTextBox"
        Me.AnneMeslekTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnneMeslekTextBox.TabIndex = 73
        '
        'BabaMeslekTextBox
        '
        Me.BabaMeslekTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "BabaMeslek", True))
        Me.BabaMeslekTextBox.Location = New System.Drawing.Point(1028, 370)
        Me.BabaMeslekTextBox.Name = "BabaMeslekTextBox"
        Me.BabaMeslekTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BabaMeslekTextBox.TabIndex = 74
        '
        'OdemeTuruTextBox
        '
        Me.OdemeTuruTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "OdemeTuru", True))
        Me.OdemeTuruTextBox.Location = New System.Drawing.Point(1028, 396)
        Me.OdemeTuruTextBox.Name = "OdemeTuruTextBox"
        Me.OdemeTuruTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OdemeTuruTextBox.TabIndex = 75
        '
        'KayitTarihiDateTimePicker
        '
        Me.KayitTarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OgrencilerBindingSource, "KayitTarihi", True))
        Me.KayitTarihiDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.KayitTarihiDateTimePicker.Location = New System.Drawing.Point(1028, 448)
        Me.KayitTarihiDateTimePicker.Name = "KayitTarihiDateTimePicker"
        Me.KayitTarihiDateTimePicker.Size = New System.Drawing.Size(74, 20)
        Me.KayitTarihiDateTimePicker.TabIndex = 76
        '
        'GrupHakkiTextBox
        '
        Me.GrupHakkiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "GrupHakki", True))
        Me.GrupHakkiTextBox.Location = New System.Drawing.Point(1028, 422)
        Me.GrupHakkiTextBox.Name = "GrupHakkiTextBox"
        Me.GrupHakkiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GrupHakkiTextBox.TabIndex = 77
        '
        'AldigiDersTextBox
        '
        Me.AldigiDersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "AldigiDers", True))
        Me.AldigiDersTextBox.Location = New System.Drawing.Point(1028, 474)
        Me.AldigiDersTextBox.Name = "AldigiDersTextBox"
        Me.AldigiDersTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AldigiDersTextBox.TabIndex = 78
        '
        'TaksitPlaniVarmiTextBox
        '
        Me.TaksitPlaniVarmiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "TaksitPlaniVarmi", True))
        Me.TaksitPlaniVarmiTextBox.Location = New System.Drawing.Point(922, 474)
        Me.TaksitPlaniVarmiTextBox.Name = "TaksitPlaniVarmiTextBox"
        Me.TaksitPlaniVarmiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaksitPlaniVarmiTextBox.TabIndex = 79
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(64, 8)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(99, 16)
        Me.Basligimiz.TabIndex = 227
        Me.Basligimiz.Text = "Ogrenci Secimi"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(183, 5)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 225
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.Location = New System.Drawing.Point(40, 6)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 226
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(129, 6)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 224
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSolmsvr
        Me.Baslik_Sol.Location = New System.Drawing.Point(0, 6)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 223
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(12, 521)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 228
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(9, 519)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 229
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(53, 477)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 292
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(53, 86)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 391)
        Me.PictureBox5.TabIndex = 291
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(548, 477)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 290
        Me.PictureBox6.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox10.Location = New System.Drawing.Point(63, 477)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(485, 10)
        Me.PictureBox10.TabIndex = 289
        Me.PictureBox10.TabStop = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(99, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(171, 18)
        Me.Label18.TabIndex = 285
        Me.Label18.Text = "Ogrencinizi Seciniz"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox11.Location = New System.Drawing.Point(538, 58)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox11.TabIndex = 288
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.Location = New System.Drawing.Point(94, 58)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(444, 21)
        Me.PictureBox12.TabIndex = 287
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.altmnksfsol
        Me.PictureBox13.Location = New System.Drawing.Point(53, 53)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox13.TabIndex = 286
        Me.PictureBox13.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.OgrencilerDataGridView)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(60, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(498, 401)
        Me.Panel1.TabIndex = 284
        '
        'Form84
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(610, 540)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.TaksitPlaniVarmiTextBox)
        Me.Controls.Add(Me.AldigiDersTextBox)
        Me.Controls.Add(Me.GrupHakkiTextBox)
        Me.Controls.Add(Me.KayitTarihiDateTimePicker)
        Me.Controls.Add(Me.OdemeTuruTextBox)
        Me.Controls.Add(Me.BabaMeslekTextBox)
        Me.Controls.Add(Me.AnneMeslekTextBox)
        Me.Controls.Add(Me.Eposta2TextBox)
        Me.Controls.Add(Me.VeliCepikiTextBox)
        Me.Controls.Add(Me.EpostaTextBox)
        Me.Controls.Add(Me.BabaTCTextBox)
        Me.Controls.Add(Me.AnneTCTextBox)
        Me.Controls.Add(Me.OgrenciTCTextBox)
        Me.Controls.Add(Me.NotumuzTextBox)
        Me.Controls.Add(Me.AdresTextBox)
        Me.Controls.Add(Me.VeliCepTextBox)
        Me.Controls.Add(Me.OgrenciCepTextBox)
        Me.Controls.Add(Me.EvTelefonuTextBox)
        Me.Controls.Add(Me.BabaAdiTextBox)
        Me.Controls.Add(Me.AnneAdiTextBox)
        Me.Controls.Add(Me.DogumTarihiDateTimePicker)
        Me.Controls.Add(Me.IleriTarihDersSiniriTextBox)
        Me.Controls.Add(Me.CezaBitisDateTimePicker)
        Me.Controls.Add(Me.CezaBaslangicDateTimePicker)
        Me.Controls.Add(Me.DersHakkiTextBox)
        Me.Controls.Add(Me.SinifiTextBox)
        Me.Controls.Add(Me.SoyadiTextBox)
        Me.Controls.Add(Me.AdiTextBox)
        Me.Controls.Add(Me.OgrenciNoTextBox)
        Me.Controls.Add(Me.OgrenciSiniflariDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form84"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogrenci Secimi"
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents OgrenciSiniflariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrenciSiniflariTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgrenciSiniflariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrenciNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoyadiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SinifiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DersHakkiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CezaBaslangicDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CezaBitisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents IleriTarihDersSiniriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MuhOgrenciDetayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhOgrenciDetayTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter
    Friend WithEvents DogumTarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AnneAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BabaAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EvTelefonuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciCepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VeliCepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotumuzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciTCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnneTCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BabaTCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EpostaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VeliCepikiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Eposta2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnneMeslekTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BabaMeslekTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdemeTuruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KayitTarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents GrupHakkiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AldigiDersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaksitPlaniVarmiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
