<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form99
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Nerden = New System.Windows.Forms.Label()
        Me.SatirNo = New System.Windows.Forms.Label()
        Me.OgrenciNo = New System.Windows.Forms.Label()
        Me.DersKodu = New System.Windows.Forms.Label()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.GrupDersOgrenciTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(360, 6)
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
        Me.Baslik_Orta.Size = New System.Drawing.Size(255, 31)
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.TabIndex = 302
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(297, 2)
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
        Me.Basligimiz.Text = "Ogrenci Ders Ucreti Guncelleme"
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.TabIndex = 304
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 235)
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
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(30, 60)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Ogrenci Adi"
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 307
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(130, 60)
        Me.Label3.Size = New System.Drawing.Size(240, 20)
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 308
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(30, 85)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Ogrenci Soyadi"
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 309
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(130, 85)
        Me.Label4.Size = New System.Drawing.Size(240, 20)
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 310
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(30, 115)
        Me.Label5.Size = New System.Drawing.Size(100, 21)
        Me.Label5.Text = "Ders Ucreti :"
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 311
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(130, 115)
        Me.TextBox1.Size = New System.Drawing.Size(70, 20)
        Me.TextBox1.MaxLength = 15
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 312
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(202, 115)
        Me.Label6.Size = New System.Drawing.Size(10, 21)
        Me.Label6.Text = ","
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 313
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(212, 115)
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 314
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(260, 115)
        Me.Label7.Size = New System.Drawing.Size(30, 21)
        Me.Label7.Text = "TL"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 315
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(30, 145)
        Me.CheckBox1.Size = New System.Drawing.Size(340, 24)
        Me.CheckBox1.Text = "Bu ucreti derse kayitli tum ogrencilere uygula"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 316
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(60, 185)
        Me.Label8.Size = New System.Drawing.Size(118, 37)
        Me.Label8.Text = "Guncelle"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 317
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(200, 185)
        Me.Label9.Size = New System.Drawing.Size(118, 37)
        Me.Label9.Text = "Iptal"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 318
        '
        'Nerden
        '
        Me.Nerden.Location = New System.Drawing.Point(500, 60)
        Me.Nerden.Size = New System.Drawing.Size(80, 13)
        Me.Nerden.Visible = False
        Me.Nerden.Text = "Nerden"
        Me.Nerden.Name = "Nerden"
        Me.Nerden.TabIndex = 319
        '
        'SatirNo
        '
        Me.SatirNo.Location = New System.Drawing.Point(500, 60)
        Me.SatirNo.Size = New System.Drawing.Size(80, 13)
        Me.SatirNo.Visible = False
        Me.SatirNo.Text = "SatirNo"
        Me.SatirNo.Name = "SatirNo"
        Me.SatirNo.TabIndex = 320
        '
        'OgrenciNo
        '
        Me.OgrenciNo.Location = New System.Drawing.Point(500, 60)
        Me.OgrenciNo.Size = New System.Drawing.Size(80, 13)
        Me.OgrenciNo.Visible = False
        Me.OgrenciNo.Text = "OgrenciNo"
        Me.OgrenciNo.Name = "OgrenciNo"
        Me.OgrenciNo.TabIndex = 321
        '
        'DersKodu
        '
        Me.DersKodu.Location = New System.Drawing.Point(500, 60)
        Me.DersKodu.Size = New System.Drawing.Size(80, 13)
        Me.DersKodu.Visible = False
        Me.DersKodu.Text = "DersKodu"
        Me.DersKodu.Name = "DersKodu"
        Me.DersKodu.TabIndex = 322
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GrupDersOgrenciTableAdapter1
        '
        Me.GrupDersOgrenciTableAdapter1.ClearBeforeFill = True
        '
        'Form99
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Nerden)
        Me.Controls.Add(Me.SatirNo)
        Me.Controls.Add(Me.OgrenciNo)
        Me.Controls.Add(Me.DersKodu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form99"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogrenci Ders Ucreti Guncelleme"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Nerden As System.Windows.Forms.Label
    Friend WithEvents SatirNo As System.Windows.Forms.Label
    Friend WithEvents OgrenciNo As System.Windows.Forms.Label
    Friend WithEvents DersKodu As System.Windows.Forms.Label
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents GrupDersOgrenciTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
End Class
