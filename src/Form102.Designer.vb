<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form102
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DersliklerTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.DersliklerTableAdapter()
        Me.GruplarTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GruplarTableAdapter()
        Me.GrupAtamaTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupAtamaTableAdapter()
        Me.GrupDersTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.GrupDersOgrenciTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter()
        Me.GrupDersOgretmenTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter()
        Me.OgretmenlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.SaatlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter()
        Me.DerslerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.MuhDersOgrenciTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.MuhDersOgretmenTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.IslemGecmisiOgretmenYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter()
        Me.UcretHatirlaGrupOgretmenTableAdapter1 = New WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupOgretmenTableAdapter()
        Me.UcretHatirlaGrupTableAdapter1 = New WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupTableAdapter()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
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
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 31)
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.TabIndex = 302
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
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
        Me.Basligimiz.Text = "Grup Ders Programi"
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
        Me.Label10.Size = New System.Drawing.Size(50, 21)
        Me.Label10.Text = "Grup :"
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 307
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(70, 55)
        Me.ComboBox1.Size = New System.Drawing.Size(220, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 308
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(310, 55)
        Me.Label12.Size = New System.Drawing.Size(50, 21)
        Me.Label12.Text = "Hafta :"
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 309
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(360, 55)
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.TabIndex = 310
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(480, 55)
        Me.Label217.Size = New System.Drawing.Size(80, 21)
        Me.Label217.Text = "Grup Kodu :"
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label217.Name = "Label217"
        Me.Label217.TabIndex = 311
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(560, 55)
        Me.Label218.Size = New System.Drawing.Size(150, 21)
        Me.Label218.Text = ""
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label218.Name = "Label218"
        Me.Label218.TabIndex = 312
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 85)
        Me.Label11.Size = New System.Drawing.Size(70, 21)
        Me.Label11.Text = "Ogretmen :"
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 313
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(90, 85)
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.TabIndex = 314
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(310, 85)
        Me.Label13.Size = New System.Drawing.Size(50, 21)
        Me.Label13.Text = "Derslik :"
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 315
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(360, 85)
        Me.ComboBox3.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.TabIndex = 316
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(490, 85)
        Me.Label14.Size = New System.Drawing.Size(110, 21)
        Me.Label14.Text = "Ogretmen Ucreti :"
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 317
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(600, 85)
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.MaxLength = 12
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 318
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(670, 85)
        Me.Label15.Size = New System.Drawing.Size(100, 21)
        Me.Label15.Text = "Ogrenci Ucreti :"
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 319
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(770, 85)
        Me.TextBox2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox2.MaxLength = 12
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 320
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(760, 48)
        Me.Label5.Size = New System.Drawing.Size(220, 30)
        Me.Label5.Text = "Haftayi Sonraki Haftaya Kopyala"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 321
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(20, 120)
        Me.DataGridView1.Size = New System.Drawing.Size(960, 590)
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 322
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(20, 712)
        Me.Label20.Size = New System.Drawing.Size(900, 18)
        Me.Label20.Text = "Bos saate cift tiklayarak secili ogretmenle grup dersi yazin; yazilmis derse cift tiklayarak dersi acin."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 323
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
        'DersliklerTableAdapter1
        '
        Me.DersliklerTableAdapter1.ClearBeforeFill = True
        '
        'GruplarTableAdapter1
        '
        Me.GruplarTableAdapter1.ClearBeforeFill = True
        '
        'GrupAtamaTableAdapter1
        '
        Me.GrupAtamaTableAdapter1.ClearBeforeFill = True
        '
        'GrupDersTableAdapter1
        '
        Me.GrupDersTableAdapter1.ClearBeforeFill = True
        '
        'GrupDersOgrenciTableAdapter1
        '
        Me.GrupDersOgrenciTableAdapter1.ClearBeforeFill = True
        '
        'GrupDersOgretmenTableAdapter1
        '
        Me.GrupDersOgretmenTableAdapter1.ClearBeforeFill = True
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
        'DerslerTableAdapter1
        '
        Me.DerslerTableAdapter1.ClearBeforeFill = True
        '
        'MuhDersOgrenciTableAdapter1
        '
        Me.MuhDersOgrenciTableAdapter1.ClearBeforeFill = True
        '
        'MuhDersOgretmenTableAdapter1
        '
        Me.MuhDersOgretmenTableAdapter1.ClearBeforeFill = True
        '
        'IslemGecmisiOgrenciYeniTableAdapter
        '
        Me.IslemGecmisiOgrenciYeniTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgretmenYeniTableAdapter
        '
        Me.IslemGecmisiOgretmenYeniTableAdapter.ClearBeforeFill = True
        '
        'UcretHatirlaGrupOgretmenTableAdapter1
        '
        Me.UcretHatirlaGrupOgretmenTableAdapter1.ClearBeforeFill = True
        '
        'UcretHatirlaGrupTableAdapter1
        '
        Me.UcretHatirlaGrupTableAdapter1.ClearBeforeFill = True
        '
        'Form102
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 760)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form102"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grup Ders Programi"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents DersliklerTableAdapter1 As WindowsApplication1.Database2DataSetTableAdapters.DersliklerTableAdapter
    Friend WithEvents GruplarTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GruplarTableAdapter
    Friend WithEvents GrupAtamaTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupAtamaTableAdapter
    Friend WithEvents GrupDersTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
    Friend WithEvents GrupDersOgrenciTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    Friend WithEvents GrupDersOgretmenTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    Friend WithEvents OgretmenlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents OgrencilerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents SaatlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter
    Friend WithEvents DerslerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents MuhDersOgrenciTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents MuhDersOgretmenTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents UcretHatirlaGrupOgretmenTableAdapter1 As WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupOgretmenTableAdapter
    Friend WithEvents UcretHatirlaGrupTableAdapter1 As WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupTableAdapter
End Class
