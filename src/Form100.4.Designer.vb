Partial Class Form100
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.GrupDersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.derslik = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgrenciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonularBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KonularDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UcretHatirlaGrupOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UcretHatirlaGrupOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemGecmisiOgrenciYeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IslemGecmisiOgretmenYeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.GrupDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter()
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.DerslerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.GrupDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter()
        Me.KonularTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.KonularTableAdapter()
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.IslemGecmisiOgretmenYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter()
        Me.UcretHatirlaGrupOgretmenTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupOgretmenTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonularBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonularDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcretHatirlaGrupOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcretHatirlaGrupOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgretmenYeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(680, 6)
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
        Me.Baslik_Orta.Size = New System.Drawing.Size(575, 31)
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.TabIndex = 302
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(617, 2)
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
        Me.Basligimiz.Text = "Grup Ders Bilgileri"
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.TabIndex = 304
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 565)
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
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(30, 60)
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Dersin Adi :"
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 307
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Location = New System.Drawing.Point(130, 60)
        Me.Label14.Size = New System.Drawing.Size(200, 20)
        Me.Label14.Text = ""
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 308
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(30, 82)
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "Ogretmen :"
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 309
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(130, 82)
        Me.Label15.Size = New System.Drawing.Size(200, 20)
        Me.Label15.Text = ""
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 310
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(30, 104)
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Tarih :"
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 311
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(130, 104)
        Me.Label16.Size = New System.Drawing.Size(200, 20)
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 312
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(30, 126)
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.Text = "Saat :"
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 313
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(130, 126)
        Me.Label17.Size = New System.Drawing.Size(200, 20)
        Me.Label17.Text = ""
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 314
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(360, 60)
        Me.Label213.Size = New System.Drawing.Size(90, 20)
        Me.Label213.Text = "Grup :"
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label213.Name = "Label213"
        Me.Label213.TabIndex = 315
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(450, 60)
        Me.Label214.Size = New System.Drawing.Size(220, 20)
        Me.Label214.Text = ""
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label214.Name = "Label214"
        Me.Label214.TabIndex = 316
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(360, 82)
        Me.Label30.Size = New System.Drawing.Size(90, 20)
        Me.Label30.Text = "Derslik :"
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 317
        '
        'Label31
        '
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label31.Location = New System.Drawing.Point(450, 82)
        Me.Label31.Size = New System.Drawing.Size(200, 20)
        Me.Label31.Text = ""
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 318
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(360, 104)
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.Text = "Konu :"
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 319
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Location = New System.Drawing.Point(450, 104)
        Me.TextBox25.Size = New System.Drawing.Size(220, 20)
        Me.TextBox25.MaxLength = 200
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.TabIndex = 320
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(360, 128)
        Me.Label34.Size = New System.Drawing.Size(88, 20)
        Me.Label34.Text = "Ucret :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 321
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(450, 128)
        Me.TextBox1.Size = New System.Drawing.Size(70, 20)
        Me.TextBox1.MaxLength = 12
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 322
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(522, 128)
        Me.Label12.Size = New System.Drawing.Size(12, 20)
        Me.Label12.Text = ","
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 323
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(536, 128)
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 324
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(584, 128)
        Me.Label11.Size = New System.Drawing.Size(25, 20)
        Me.Label11.Text = "TL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 325
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(450, 150)
        Me.Label25.Size = New System.Drawing.Size(110, 16)
        Me.Label25.Text = "Tam kismi kutuya,"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 326
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(560, 150)
        Me.Label26.Size = New System.Drawing.Size(130, 16)
        Me.Label26.Text = "kurusu listeden secin"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 327
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(30, 160)
        Me.Label13.Size = New System.Drawing.Size(640, 4)
        Me.Label13.Text = "Ders Bilgileri"
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 328
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(30, 175)
        Me.Label27.Size = New System.Drawing.Size(120, 32)
        Me.Label27.Text = "Konuyu Guncelle"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 329
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(160, 175)
        Me.Label28.Size = New System.Drawing.Size(120, 32)
        Me.Label28.Text = "Tutari Guncelle"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 330
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(290, 175)
        Me.Label29.Size = New System.Drawing.Size(120, 32)
        Me.Label29.Text = "Dersi Sil"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 331
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(420, 175)
        Me.Label5.Size = New System.Drawing.Size(120, 32)
        Me.Label5.Text = "Derse Ogrenci Ekle"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 332
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(550, 175)
        Me.Label24.Size = New System.Drawing.Size(130, 32)
        Me.Label24.Text = "Secili Ogrenciyi Cikar"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 333
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(30, 220)
        Me.DataGridView3.Size = New System.Drawing.Size(650, 290)
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.TabIndex = 334
        '
        'Column1
        '
        Me.Column1.HeaderText = "No"
        Me.Column1.Width = 70
        Me.Column1.ReadOnly = True
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Adi"
        Me.Column2.Width = 180
        Me.Column2.ReadOnly = True
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Soyadi"
        Me.Column3.Width = 180
        Me.Column3.ReadOnly = True
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = ""
        Me.Column4.Width = 10
        Me.Column4.ReadOnly = True
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ucreti"
        Me.Column5.Width = 120
        Me.Column5.ReadOnly = True
        Me.Column5.Name = "Column5"
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(30, 515)
        Me.Label221.Size = New System.Drawing.Size(300, 20)
        Me.Label221.Text = ""
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label221.Name = "Label221"
        Me.Label221.TabIndex = 335
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(330, 515)
        Me.Label22.Size = New System.Drawing.Size(350, 20)
        Me.Label22.Text = ""
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 336
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(30, 538)
        Me.Label3.Size = New System.Drawing.Size(400, 18)
        Me.Label3.Text = "Ogrencinin ucretini degistirmek icin satira cift tiklayin."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 337
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox14.Location = New System.Drawing.Point(30, 36)
        Me.PictureBox14.Size = New System.Drawing.Size(200, 21)
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabIndex = 338
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox16.Location = New System.Drawing.Point(360, 36)
        Me.PictureBox16.Size = New System.Drawing.Size(200, 21)
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabIndex = 339
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Size = New System.Drawing.Size(200, 21)
        Me.Label23.Text = "Ders"
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 340
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Size = New System.Drawing.Size(200, 21)
        Me.Label21.Text = "Grup ve Ucret"
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 341
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox4.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox4.Visible = False
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabIndex = 342
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox5.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox5.Visible = False
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabIndex = 343
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox6.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox6.Visible = False
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabIndex = 344
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox7.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox7.Visible = False
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabIndex = 345
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox8.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox8.Visible = False
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabIndex = 346
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox9.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox9.Visible = False
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabIndex = 347
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox10.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox10.Visible = False
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabIndex = 348
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox11.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox11.Visible = False
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabIndex = 349
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox12.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox12.Visible = False
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabIndex = 350
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox13.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox13.Visible = False
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabIndex = 351
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox15.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox15.Visible = False
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabIndex = 352
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(900, 0)
        Me.PictureBox17.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox17.Visible = False
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabIndex = 353
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(900, 0)
        Me.Panel1.Size = New System.Drawing.Size(1, 1)
        Me.Panel1.Visible = False
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 354
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(900, 0)
        Me.Panel4.Size = New System.Drawing.Size(1, 1)
        Me.Panel4.Visible = False
        Me.Panel4.Name = "Panel4"
        Me.Panel4.TabIndex = 355
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(900, 10)
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.Text = "Label1"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 356
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(900, 10)
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.Text = "Label2"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 357
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(900, 10)
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.Text = "Label4"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 358
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(900, 10)
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.Text = "Label18"
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 359
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(900, 10)
        Me.Label19.Size = New System.Drawing.Size(80, 13)
        Me.Label19.Text = "Label19"
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 360
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(900, 10)
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.Text = "Label20"
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 361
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
        'GrupDersBindingSource
        '
        Me.GrupDersBindingSource.DataMember = "GrupDers"
        Me.GrupDersBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersDataGridView
        '
        Me.GrupDersDataGridView.AutoGenerateColumns = False
        Me.GrupDersDataGridView.DataSource = Me.GrupDersBindingSource
        Me.GrupDersDataGridView.AllowUserToAddRows = False
        Me.GrupDersDataGridView.AllowUserToDeleteRows = False
        Me.GrupDersDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.GrupDersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.GrupDersDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.GrupDersDataGridView.RowHeadersVisible = False
        Me.GrupDersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.derslik})
        Me.GrupDersDataGridView.Name = "GrupDersDataGridView"
        Me.GrupDersDataGridView.TabIndex = 362
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn1.Width = 80
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn2.Width = 80
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn3.Width = 80
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn4.Width = 80
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn5.Width = 80
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn6.Width = 80
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn7.Width = 80
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn8.Width = 80
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn9.Width = 80
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn10.Width = 80
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn11.Width = 80
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn12.Width = 80
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn13.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn13.Width = 80
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn14.Width = 80
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'derslik
        '
        Me.derslik.DataPropertyName = "derslik"
        Me.derslik.HeaderText = "derslik"
        Me.derslik.Width = 80
        Me.derslik.ReadOnly = True
        Me.derslik.Name = "derslik"
        '
        'GrupDersOgretmenBindingSource
        '
        Me.GrupDersOgretmenBindingSource.DataMember = "GrupDersOgretmen"
        Me.GrupDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersOgretmenDataGridView
        '
        Me.GrupDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.GrupDersOgretmenDataGridView.DataSource = Me.GrupDersOgretmenBindingSource
        Me.GrupDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgretmenDataGridView.AllowUserToDeleteRows = False
        Me.GrupDersOgretmenDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.GrupDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgretmenDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.GrupDersOgretmenDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.GrupDersOgretmenDataGridView.RowHeadersVisible = False
        Me.GrupDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.GrupDersOgretmenDataGridView.Name = "GrupDersOgretmenDataGridView"
        Me.GrupDersOgretmenDataGridView.TabIndex = 363
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn15.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn15.Width = 80
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn16.Width = 80
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn17.Width = 80
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn18.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn18.Width = 80
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn19.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn19.Width = 80
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn20.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn20.Width = 80
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn21.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn21.Width = 80
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn22.Width = 80
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn23.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn23.Width = 80
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn24.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn24.Width = 80
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn25.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn25.Width = 80
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn26.Width = 80
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'MuhDersOgretmenBindingSource
        '
        Me.MuhDersOgretmenBindingSource.DataMember = "MuhDersOgretmen"
        Me.MuhDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgretmenDataGridView
        '
        Me.MuhDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgretmenDataGridView.DataSource = Me.MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.MuhDersOgretmenDataGridView.AllowUserToDeleteRows = False
        Me.MuhDersOgretmenDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MuhDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgretmenDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.MuhDersOgretmenDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.MuhDersOgretmenDataGridView.RowHeadersVisible = False
        Me.MuhDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.MuhDersOgretmenDataGridView.Name = "MuhDersOgretmenDataGridView"
        Me.MuhDersOgretmenDataGridView.TabIndex = 364
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn27.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn27.Width = 80
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn28.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn28.Width = 80
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "OgrenciAd"
        Me.DataGridViewTextBoxColumn29.HeaderText = "OgrenciAd"
        Me.DataGridViewTextBoxColumn29.Width = 80
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn30.HeaderText = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn30.Width = 80
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn31.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn31.Width = 80
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn32.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn32.Width = 80
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn33.Width = 80
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn34.Width = 80
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn35.Width = 80
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn36.HeaderText = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn36.Width = 80
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AllowUserToDeleteRows = False
        Me.OgrencilerDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.OgrencilerDataGridView.RowHeadersVisible = False
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.TabIndex = 365
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn37.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn37.Width = 80
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn38.Width = 80
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn39.Width = 80
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn40.Width = 80
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "DersHakki"
        Me.DataGridViewTextBoxColumn41.HeaderText = "DersHakki"
        Me.DataGridViewTextBoxColumn41.Width = 80
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "CezaBaslangic"
        Me.DataGridViewTextBoxColumn42.HeaderText = "CezaBaslangic"
        Me.DataGridViewTextBoxColumn42.Width = 80
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "CezaBitis"
        Me.DataGridViewTextBoxColumn43.HeaderText = "CezaBitis"
        Me.DataGridViewTextBoxColumn43.Width = 80
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "AldigiDers"
        Me.DataGridViewTextBoxColumn44.HeaderText = "AldigiDers"
        Me.DataGridViewTextBoxColumn44.Width = 80
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "IleriTarihDersSiniri"
        Me.DataGridViewTextBoxColumn45.HeaderText = "IleriTarihDersSiniri"
        Me.DataGridViewTextBoxColumn45.Width = 80
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "OdemeTuru"
        Me.DataGridViewTextBoxColumn46.HeaderText = "OdemeTuru"
        Me.DataGridViewTextBoxColumn46.Width = 80
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "TaksitPlaniVarmi"
        Me.DataGridViewTextBoxColumn47.HeaderText = "TaksitPlaniVarmi"
        Me.DataGridViewTextBoxColumn47.Width = 80
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "KayitTarihi"
        Me.DataGridViewTextBoxColumn48.HeaderText = "KayitTarihi"
        Me.DataGridViewTextBoxColumn48.Width = 80
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "GrupHakki"
        Me.DataGridViewTextBoxColumn49.HeaderText = "GrupHakki"
        Me.DataGridViewTextBoxColumn49.Width = 80
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.Database3DataSet
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.AutoGenerateColumns = False
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.AllowUserToAddRows = False
        Me.DerslerDataGridView.AllowUserToDeleteRows = False
        Me.DerslerDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.DerslerDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.DerslerDataGridView.RowHeadersVisible = False
        Me.DerslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.TabIndex = 366
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn50.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn50.Width = 80
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn51.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn51.Width = 80
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn52.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn52.Width = 80
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn53.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn53.Width = 80
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn54.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn54.Width = 80
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn55.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn55.Width = 80
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn56.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn56.Width = 80
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn57.Width = 80
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn58.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn58.Width = 80
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "DersSaati"
        Me.DataGridViewTextBoxColumn59.HeaderText = "DersSaati"
        Me.DataGridViewTextBoxColumn59.Width = 80
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn60.HeaderText = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn60.Width = 80
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "DersinSinifi"
        Me.DataGridViewTextBoxColumn61.HeaderText = "DersinSinifi"
        Me.DataGridViewTextBoxColumn61.Width = 80
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn62.Width = 80
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn63.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn63.Width = 80
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'GrupDersOgrenciBindingSource
        '
        Me.GrupDersOgrenciBindingSource.DataMember = "GrupDersOgrenci"
        Me.GrupDersOgrenciBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersOgrenciDataGridView
        '
        Me.GrupDersOgrenciDataGridView.AutoGenerateColumns = False
        Me.GrupDersOgrenciDataGridView.DataSource = Me.GrupDersOgrenciBindingSource
        Me.GrupDersOgrenciDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgrenciDataGridView.AllowUserToDeleteRows = False
        Me.GrupDersOgrenciDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.GrupDersOgrenciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgrenciDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.GrupDersOgrenciDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.GrupDersOgrenciDataGridView.RowHeadersVisible = False
        Me.GrupDersOgrenciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79})
        Me.GrupDersOgrenciDataGridView.Name = "GrupDersOgrenciDataGridView"
        Me.GrupDersOgrenciDataGridView.TabIndex = 367
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn64.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn64.Width = 80
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn65.Width = 80
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn66.Width = 80
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn67.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn67.Width = 80
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn68.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn68.Width = 80
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn69.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn69.Width = 80
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn70.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn70.Width = 80
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Borcu"
        Me.DataGridViewTextBoxColumn71.Width = 80
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn72.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn72.Width = 80
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn73.Width = 80
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn74.Width = 80
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn75.Width = 80
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn76.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn76.Width = 80
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn77.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn77.Width = 80
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn78.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn78.Width = 80
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn79.Width = 80
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'KonularBindingSource
        '
        Me.KonularBindingSource.DataMember = "Konular"
        Me.KonularBindingSource.DataSource = Me.Database2DataSet
        '
        'KonularDataGridView
        '
        Me.KonularDataGridView.AutoGenerateColumns = False
        Me.KonularDataGridView.DataSource = Me.KonularBindingSource
        Me.KonularDataGridView.AllowUserToAddRows = False
        Me.KonularDataGridView.AllowUserToDeleteRows = False
        Me.KonularDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.KonularDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KonularDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.KonularDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.KonularDataGridView.RowHeadersVisible = False
        Me.KonularDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81})
        Me.KonularDataGridView.Name = "KonularDataGridView"
        Me.KonularDataGridView.TabIndex = 368
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn80.Width = 80
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "KisaForm"
        Me.DataGridViewTextBoxColumn81.HeaderText = "KisaForm"
        Me.DataGridViewTextBoxColumn81.Width = 80
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'UcretHatirlaGrupOgretmenBindingSource
        '
        Me.UcretHatirlaGrupOgretmenBindingSource.DataMember = "UcretHatirlaGrupOgretmen"
        Me.UcretHatirlaGrupOgretmenBindingSource.DataSource = Me.Database1DataSet
        '
        'UcretHatirlaGrupOgretmenDataGridView
        '
        Me.UcretHatirlaGrupOgretmenDataGridView.AutoGenerateColumns = False
        Me.UcretHatirlaGrupOgretmenDataGridView.DataSource = Me.UcretHatirlaGrupOgretmenBindingSource
        Me.UcretHatirlaGrupOgretmenDataGridView.AllowUserToAddRows = False
        Me.UcretHatirlaGrupOgretmenDataGridView.AllowUserToDeleteRows = False
        Me.UcretHatirlaGrupOgretmenDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.UcretHatirlaGrupOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UcretHatirlaGrupOgretmenDataGridView.Location = New System.Drawing.Point(900, 100)
        Me.UcretHatirlaGrupOgretmenDataGridView.Size = New System.Drawing.Size(300, 150)
        Me.UcretHatirlaGrupOgretmenDataGridView.RowHeadersVisible = False
        Me.UcretHatirlaGrupOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84})
        Me.UcretHatirlaGrupOgretmenDataGridView.Name = "UcretHatirlaGrupOgretmenDataGridView"
        Me.UcretHatirlaGrupOgretmenDataGridView.TabIndex = 369
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn82.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn82.Width = 80
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn83.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn83.Width = 80
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "Ucret"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Ucret"
        Me.DataGridViewTextBoxColumn84.Width = 80
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'IslemGecmisiOgrenciYeniBindingSource
        '
        Me.IslemGecmisiOgrenciYeniBindingSource.DataMember = "IslemGecmisiOgrenciYeni"
        Me.IslemGecmisiOgrenciYeniBindingSource.DataSource = Me.Database1DataSet
        '
        'IslemGecmisiOgretmenYeniBindingSource
        '
        Me.IslemGecmisiOgretmenYeniBindingSource.DataMember = "IslemGecmisiOgretmenYeni"
        Me.IslemGecmisiOgretmenYeniBindingSource.DataSource = Me.Database1DataSet
        '
        'GrupDersTableAdapter
        '
        Me.GrupDersTableAdapter.ClearBeforeFill = True
        '
        'GrupDersOgretmenTableAdapter
        '
        Me.GrupDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'GrupDersOgrenciTableAdapter
        '
        Me.GrupDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'KonularTableAdapter
        '
        Me.KonularTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgrenciYeniTableAdapter
        '
        Me.IslemGecmisiOgrenciYeniTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgretmenYeniTableAdapter
        '
        Me.IslemGecmisiOgretmenYeniTableAdapter.ClearBeforeFill = True
        '
        'UcretHatirlaGrupOgretmenTableAdapter
        '
        Me.UcretHatirlaGrupOgretmenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.UpdateOrder = WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form100
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(720, 590)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.GrupDersDataGridView)
        Me.Controls.Add(Me.GrupDersOgretmenDataGridView)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.GrupDersOgrenciDataGridView)
        Me.Controls.Add(Me.KonularDataGridView)
        Me.Controls.Add(Me.UcretHatirlaGrupOgretmenDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form100"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grup Ders Bilgileri"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaGrupOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaGrupOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgretmenYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
