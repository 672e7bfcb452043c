<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form97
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
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Soyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTuru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTarihi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemSaati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kullanici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'No
        '
        Me.No.HeaderText = "Kodu"
        Me.No.Name = "No"
        Me.No.Width = 70
        Me.No.ReadOnly = True
        '
        'Adi
        '
        Me.Adi.HeaderText = "Adi"
        Me.Adi.Name = "Adi"
        Me.Adi.Width = 100
        Me.Adi.ReadOnly = True
        '
        'Soyadi
        '
        Me.Soyadi.HeaderText = "Soyadi"
        Me.Soyadi.Name = "Soyadi"
        Me.Soyadi.Width = 100
        Me.Soyadi.ReadOnly = True
        '
        'IslemTuru
        '
        Me.IslemTuru.HeaderText = "Islem Turu"
        Me.IslemTuru.Name = "IslemTuru"
        Me.IslemTuru.Width = 120
        Me.IslemTuru.ReadOnly = True
        '
        'IslemTarihi
        '
        Me.IslemTarihi.HeaderText = "Islem Tarihi"
        Me.IslemTarihi.Name = "IslemTarihi"
        Me.IslemTarihi.Width = 90
        Me.IslemTarihi.ReadOnly = True
        '
        'IslemSaati
        '
        Me.IslemSaati.HeaderText = "Islem Saati"
        Me.IslemSaati.Name = "IslemSaati"
        Me.IslemSaati.Width = 80
        Me.IslemSaati.ReadOnly = True
        '
        'Aciklama
        '
        Me.Aciklama.HeaderText = "Aciklama"
        Me.Aciklama.Name = "Aciklama"
        Me.Aciklama.Width = 250
        Me.Aciklama.ReadOnly = True
        '
        'Kullanici
        '
        Me.Kullanici.HeaderText = "Kullanici"
        Me.Kullanici.Name = "Kullanici"
        Me.Kullanici.Width = 90
        Me.Kullanici.ReadOnly = True
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(46, 8)
        Me.Basligimiz.Text = "Ogretmen Islem Gecmisi"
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
        Me.Alt_Sol.Location = New System.Drawing.Point(5, 536)
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.Name = "Alt_Sol"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 63)
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.Text = "Ogretmen Kodu :"
        Me.Label1.Name = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(155, 60)
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.Name = "TextBox1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(320, 63)
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.Text = "Islem Turu :"
        Me.Label2.Name = "Label2"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(395, 60)
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Name = "ComboBox1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.Adi, Me.Soyadi, Me.IslemTuru, Me.IslemTarihi, Me.IslemSaati, Me.Aciklama, Me.Kullanici})
        Me.DataGridView1.Location = New System.Drawing.Point(40, 95)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(920, 420)
        Me.DataGridView1.Name = "DataGridView1"
        '
        'Form97
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 560)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Alt_Sol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form97"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogretmen Islem Gecmisi"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Adi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Soyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IslemTuru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IslemTarihi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IslemSaati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aciklama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kullanici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
