<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form110
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.KullanicilarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KullanicilarTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.KullanicilarTableAdapter()
        Me.YetkilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.YetkilerTableAdapter()
        Me.KullanicilarDataGridView = New System.Windows.Forms.DataGridView()
        Me.KullaniciAdiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KullanicilarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KullanicilarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KullanicilarBindingSource
        '
        Me.KullanicilarBindingSource.DataMember = "Kullanicilar"
        Me.KullanicilarBindingSource.DataSource = Me.Database2DataSet
        '
        'KullanicilarTableAdapter
        '
        Me.KullanicilarTableAdapter.ClearBeforeFill = True
        '
        'YetkilerTableAdapter
        '
        Me.YetkilerTableAdapter.ClearBeforeFill = True
        '
        'KullanicilarDataGridView
        '
        Me.KullanicilarDataGridView.AllowUserToAddRows = False
        Me.KullanicilarDataGridView.AllowUserToDeleteRows = False
        Me.KullanicilarDataGridView.AutoGenerateColumns = False
        Me.KullanicilarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KullaniciAdiColumn})
        Me.KullanicilarDataGridView.DataSource = Me.KullanicilarBindingSource
        Me.KullanicilarDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.KullanicilarDataGridView.Name = "KullanicilarDataGridView"
        Me.KullanicilarDataGridView.ReadOnly = True
        Me.KullanicilarDataGridView.RowHeadersVisible = False
        Me.KullanicilarDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KullanicilarDataGridView.Size = New System.Drawing.Size(200, 376)
        Me.KullanicilarDataGridView.TabIndex = 0
        '
        'KullaniciAdiColumn
        '
        Me.KullaniciAdiColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.KullaniciAdiColumn.DataPropertyName = "KullaniciAdi"
        Me.KullaniciAdiColumn.HeaderText = "Kullanici Adi"
        Me.KullaniciAdiColumn.Name = "KullaniciAdiColumn"
        Me.KullaniciAdiColumn.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(225, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Kullanici Adi :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(225, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Sifre :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(310, 12)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(310, 42)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(225, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Yeni Kullanici"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(320, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Sifre Degistir"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(425, 72)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 25)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Sil"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"1 Derse ogrenci ekleme (ders olusturma)", "2 Dersten ogrenci silme", "3 Ders ucretlerini guncelleme", "4 Yeni ogrenci / ogretmen kaydi", "7 Sabit bilgiler", "8 Yoklama girisi", "9 Veli raporu", "10 1-1 ders dagilim raporu", "11 Kayit durumu ve sinif mevcudu", "12 Detayli ogrenci listesi", "13 Ogrenci bazli raporlar", "14 Ogretmen bazli raporlar", "31 Muhasebe", "32 Kasiften veri alma ekrani", "33 Kasif veritabani secme", "34 Kasif veritabanini isleme", "37 Kullanici yonetimi", "38 Ogrenci gruplari", "39 Sms paneli"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(225, 105)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(285, 244)
        Me.CheckedListBox1.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(225, 360)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(285, 28)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Yetkileri Kaydet"
        '
        'Form110
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 400)
        Me.Controls.Add(Me.KullanicilarDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form110"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kullanici Yonetimi"
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KullanicilarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KullanicilarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents KullanicilarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KullanicilarTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.KullanicilarTableAdapter
    Friend WithEvents YetkilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.YetkilerTableAdapter
    Friend WithEvents KullanicilarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents KullaniciAdiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
End Class
