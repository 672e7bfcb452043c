Partial Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents NerdenGeldin As System.Windows.Forms.Label
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents DersliklerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.DersliklerTableAdapter
    Friend WithEvents BranslarTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BranslarTableAdapter
    Friend WithEvents OgrenciSiniflariTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter
    Friend WithEvents DersliklerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranslarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrenciSiniflariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KonularBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DigerGelirTurleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DigerGiderTurleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents DersliklerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents BranslarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents OgrenciSiniflariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox11 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox15 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox16 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox17 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox18 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox23 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox19 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox20 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer
    Dim NewPoint As New Point
    Dim X, Y As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.NerdenGeldin = New System.Windows.Forms.Label()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DersliklerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.DersliklerTableAdapter()
        Me.BranslarTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BranslarTableAdapter()
        Me.OgrenciSiniflariTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter()
        Me.KonularTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.KonularTableAdapter()
        Me.DigerGelirTurleriTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.DigerGelirTurleriTableAdapter()
        Me.DigerGiderTurleriTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.DigerGiderTurleriTableAdapter()
        Me.SaatlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter()
        Me.DersliklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranslarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrenciSiniflariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KonularBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DigerGelirTurleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DigerGiderTurleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaatlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaatlerDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.DersliklerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.BranslarDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.OgrenciSiniflariDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.MaskedTextBox41 = New System.Windows.Forms.MaskedTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.MaskedTextBox40 = New System.Windows.Forms.MaskedTextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.MaskedTextBox39 = New System.Windows.Forms.MaskedTextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.MaskedTextBox38 = New System.Windows.Forms.MaskedTextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.MaskedTextBox37 = New System.Windows.Forms.MaskedTextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.MaskedTextBox36 = New System.Windows.Forms.MaskedTextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.MaskedTextBox35 = New System.Windows.Forms.MaskedTextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.MaskedTextBox34 = New System.Windows.Forms.MaskedTextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.MaskedTextBox33 = New System.Windows.Forms.MaskedTextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.MaskedTextBox32 = New System.Windows.Forms.MaskedTextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.MaskedTextBox31 = New System.Windows.Forms.MaskedTextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.MaskedTextBox30 = New System.Windows.Forms.MaskedTextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.MaskedTextBox29 = New System.Windows.Forms.MaskedTextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.MaskedTextBox28 = New System.Windows.Forms.MaskedTextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.MaskedTextBox27 = New System.Windows.Forms.MaskedTextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.MaskedTextBox26 = New System.Windows.Forms.MaskedTextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.MaskedTextBox25 = New System.Windows.Forms.MaskedTextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.MaskedTextBox23 = New System.Windows.Forms.MaskedTextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.MaskedTextBox19 = New System.Windows.Forms.MaskedTextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.MaskedTextBox21 = New System.Windows.Forms.MaskedTextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.KonularDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.DigerGelirTurleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.DigerGiderTurleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label183 = New System.Windows.Forms.Label()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersliklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonularBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirTurleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGiderTurleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersliklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonularDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirTurleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGiderTurleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.SuspendLayout()
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSolmsvr
        Me.Baslik_Sol.TabStop = False
        Me.Baslik_Sol.Location = New System.Drawing.Point(0, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(495, 31)
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.TabStop = False
        Me.Baslik_Sag.Location = New System.Drawing.Point(537, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.Location = New System.Drawing.Point(45, 5)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 18)
        Me.Basligimiz.Text = "Sabit Bilgiler"
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabStop = False
        Me.Kapat.Location = New System.Drawing.Point(600, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.TabStop = False
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 575)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zaman.Location = New System.Drawing.Point(12, 577)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.Text = ""
        '
        'NerdenGeldin
        '
        Me.NerdenGeldin.Visible = False
        Me.NerdenGeldin.Location = New System.Drawing.Point(300, 8)
        Me.NerdenGeldin.Name = "NerdenGeldin"
        Me.NerdenGeldin.Size = New System.Drawing.Size(100, 16)
        Me.NerdenGeldin.Text = ""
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
        'DersliklerTableAdapter
        '
        Me.DersliklerTableAdapter.ClearBeforeFill = True
        '
        'BranslarTableAdapter
        '
        Me.BranslarTableAdapter.ClearBeforeFill = True
        '
        'OgrenciSiniflariTableAdapter
        '
        Me.OgrenciSiniflariTableAdapter.ClearBeforeFill = True
        '
        'KonularTableAdapter
        '
        Me.KonularTableAdapter.ClearBeforeFill = True
        '
        'DigerGelirTurleriTableAdapter
        '
        Me.DigerGelirTurleriTableAdapter.ClearBeforeFill = True
        '
        'DigerGiderTurleriTableAdapter
        '
        Me.DigerGiderTurleriTableAdapter.ClearBeforeFill = True
        '
        'SaatlerTableAdapter1
        '
        Me.SaatlerTableAdapter1.ClearBeforeFill = True
        '
        'DersliklerBindingSource
        '
        Me.DersliklerBindingSource.DataMember = "Derslikler"
        Me.DersliklerBindingSource.DataSource = Me.Database2DataSet
        '
        'BranslarBindingSource
        '
        Me.BranslarBindingSource.DataMember = "Branslar"
        Me.BranslarBindingSource.DataSource = Me.Database2DataSet
        '
        'OgrenciSiniflariBindingSource
        '
        Me.OgrenciSiniflariBindingSource.DataMember = "OgrenciSiniflari"
        Me.OgrenciSiniflariBindingSource.DataSource = Me.Database2DataSet
        '
        'KonularBindingSource
        '
        Me.KonularBindingSource.DataMember = "Konular"
        Me.KonularBindingSource.DataSource = Me.Database2DataSet
        '
        'DigerGelirTurleriBindingSource
        '
        Me.DigerGelirTurleriBindingSource.DataMember = "DigerGelirTurleri"
        Me.DigerGelirTurleriBindingSource.DataSource = Me.Database2DataSet
        '
        'DigerGiderTurleriBindingSource
        '
        Me.DigerGiderTurleriBindingSource.DataMember = "DigerGiderTurleri"
        Me.DigerGiderTurleriBindingSource.DataSource = Me.Database2DataSet
        '
        'SaatlerBindingSource
        '
        Me.SaatlerBindingSource.DataMember = "Saatler"
        Me.SaatlerBindingSource.DataSource = Me.Database3DataSet
        '
        'SaatlerDataGridView
        '
        Me.SaatlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.SaatlerDataGridView.DataSource = Me.SaatlerBindingSource
        Me.SaatlerDataGridView.Visible = True
        Me.SaatlerDataGridView.AllowUserToAddRows = False
        Me.SaatlerDataGridView.AutoGenerateColumns = False
        Me.SaatlerDataGridView.Location = New System.Drawing.Point(700, 10)
        Me.SaatlerDataGridView.Name = "SaatlerDataGridView"
        Me.SaatlerDataGridView.Size = New System.Drawing.Size(60, 40)
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DersSayisi"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ders1"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ders2"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Ders3"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ders4"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Ders5"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ders6"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Ders7"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Ders8"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Ders9"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Ders10"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Ders11"
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Ders12"
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Ders13"
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Ders14"
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ders15"
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Ders16"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Ders17"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Ders18"
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Ders19"
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Ders20"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(6, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(628, 528)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.Label162)
        Me.TabPage1.Controls.Add(Me.Label161)
        Me.TabPage1.Controls.Add(Me.DersliklerDataGridView)
        Me.TabPage1.Controls.Add(Me.Label178)
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.UseVisualStyleBackColor = False
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Derslikler"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label165)
        Me.TabPage2.Controls.Add(Me.Label164)
        Me.TabPage2.Controls.Add(Me.BranslarDataGridView)
        Me.TabPage2.Controls.Add(Me.Label179)
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.UseVisualStyleBackColor = False
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Branslar"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label168)
        Me.TabPage3.Controls.Add(Me.Label167)
        Me.TabPage3.Controls.Add(Me.OgrenciSiniflariDataGridView)
        Me.TabPage3.Controls.Add(Me.Label180)
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.UseVisualStyleBackColor = False
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Ogrenci Siniflari"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label163)
        Me.TabPage4.Controls.Add(Me.PictureBox33)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox41)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.NumericUpDown3)
        Me.TabPage4.Controls.Add(Me.Label65)
        Me.TabPage4.Controls.Add(Me.Label66)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.NumericUpDown1)
        Me.TabPage4.Controls.Add(Me.Label67)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.Label169)
        Me.TabPage4.Controls.Add(Me.Label170)
        Me.TabPage4.Controls.Add(Me.Label171)
        Me.TabPage4.Controls.Add(Me.Label181)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.PictureBox37)
        Me.TabPage4.Controls.Add(Me.Label155)
        Me.TabPage4.Controls.Add(Me.PictureBox41)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox40)
        Me.TabPage4.Controls.Add(Me.Label111)
        Me.TabPage4.Controls.Add(Me.Label112)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox2)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.Label74)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox39)
        Me.TabPage4.Controls.Add(Me.Label113)
        Me.TabPage4.Controls.Add(Me.Label114)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox3)
        Me.TabPage4.Controls.Add(Me.Label75)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox38)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Label116)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox4)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.Label78)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox37)
        Me.TabPage4.Controls.Add(Me.Label117)
        Me.TabPage4.Controls.Add(Me.Label118)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox5)
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox36)
        Me.TabPage4.Controls.Add(Me.Label119)
        Me.TabPage4.Controls.Add(Me.Label120)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox6)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox35)
        Me.TabPage4.Controls.Add(Me.Label121)
        Me.TabPage4.Controls.Add(Me.Label122)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox7)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox34)
        Me.TabPage4.Controls.Add(Me.Label123)
        Me.TabPage4.Controls.Add(Me.Label124)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox8)
        Me.TabPage4.Controls.Add(Me.Label85)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox33)
        Me.TabPage4.Controls.Add(Me.Label125)
        Me.TabPage4.Controls.Add(Me.Label126)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox9)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox32)
        Me.TabPage4.Controls.Add(Me.Label127)
        Me.TabPage4.Controls.Add(Me.Label128)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox10)
        Me.TabPage4.Controls.Add(Me.Label89)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox31)
        Me.TabPage4.Controls.Add(Me.Label129)
        Me.TabPage4.Controls.Add(Me.Label130)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox11)
        Me.TabPage4.Controls.Add(Me.Label91)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox30)
        Me.TabPage4.Controls.Add(Me.Label131)
        Me.TabPage4.Controls.Add(Me.Label132)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox12)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.Label94)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox29)
        Me.TabPage4.Controls.Add(Me.Label133)
        Me.TabPage4.Controls.Add(Me.Label134)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox13)
        Me.TabPage4.Controls.Add(Me.Label95)
        Me.TabPage4.Controls.Add(Me.Label96)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox28)
        Me.TabPage4.Controls.Add(Me.Label135)
        Me.TabPage4.Controls.Add(Me.Label136)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox14)
        Me.TabPage4.Controls.Add(Me.Label97)
        Me.TabPage4.Controls.Add(Me.Label98)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox27)
        Me.TabPage4.Controls.Add(Me.Label137)
        Me.TabPage4.Controls.Add(Me.Label138)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox15)
        Me.TabPage4.Controls.Add(Me.Label99)
        Me.TabPage4.Controls.Add(Me.Label100)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox26)
        Me.TabPage4.Controls.Add(Me.Label139)
        Me.TabPage4.Controls.Add(Me.Label140)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox16)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox25)
        Me.TabPage4.Controls.Add(Me.Label141)
        Me.TabPage4.Controls.Add(Me.Label142)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox17)
        Me.TabPage4.Controls.Add(Me.Label103)
        Me.TabPage4.Controls.Add(Me.Label104)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox24)
        Me.TabPage4.Controls.Add(Me.Label143)
        Me.TabPage4.Controls.Add(Me.Label144)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox18)
        Me.TabPage4.Controls.Add(Me.Label105)
        Me.TabPage4.Controls.Add(Me.Label106)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox23)
        Me.TabPage4.Controls.Add(Me.Label145)
        Me.TabPage4.Controls.Add(Me.Label146)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox19)
        Me.TabPage4.Controls.Add(Me.Label107)
        Me.TabPage4.Controls.Add(Me.Label108)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox22)
        Me.TabPage4.Controls.Add(Me.Label147)
        Me.TabPage4.Controls.Add(Me.Label148)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox20)
        Me.TabPage4.Controls.Add(Me.Label109)
        Me.TabPage4.Controls.Add(Me.Label110)
        Me.TabPage4.Controls.Add(Me.MaskedTextBox21)
        Me.TabPage4.Controls.Add(Me.Label149)
        Me.TabPage4.Controls.Add(Me.Label150)
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.UseVisualStyleBackColor = False
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Ders Saatleri"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.TextBox4)
        Me.TabPage5.Controls.Add(Me.Label151)
        Me.TabPage5.Controls.Add(Me.Label152)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.Button13)
        Me.TabPage5.Controls.Add(Me.Label153)
        Me.TabPage5.Controls.Add(Me.Label154)
        Me.TabPage5.Controls.Add(Me.Label173)
        Me.TabPage5.Controls.Add(Me.Label172)
        Me.TabPage5.Controls.Add(Me.KonularDataGridView)
        Me.TabPage5.Controls.Add(Me.Label182)
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.UseVisualStyleBackColor = False
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Konular"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel17)
        Me.TabPage6.Controls.Add(Me.Panel16)
        Me.TabPage6.Controls.Add(Me.Label183)
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.UseVisualStyleBackColor = False
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Gelir / Gider Turleri"
        '
        'Label1
        '
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Yeni Derslik Adi"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(138, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label57.Visible = False
        Me.Label57.Location = New System.Drawing.Point(121, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 16)
        Me.Label57.Text = ">"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Visible = False
        Me.Label58.Location = New System.Drawing.Point(320, 22)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.Text = "<"
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label162.Location = New System.Drawing.Point(150, 48)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(90, 24)
        Me.Label162.Text = "Ekle"
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label161.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label161.Location = New System.Drawing.Point(250, 48)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(90, 24)
        Me.Label161.Text = "Sil"
        '
        'DersliklerDataGridView
        '
        Me.DersliklerDataGridView.AllowUserToAddRows = False
        Me.DersliklerDataGridView.AllowUserToDeleteRows = False
        Me.DersliklerDataGridView.ReadOnly = True
        Me.DersliklerDataGridView.RowHeadersVisible = False
        Me.DersliklerDataGridView.ColumnHeadersVisible = False
        Me.DersliklerDataGridView.DataSource = Me.DersliklerBindingSource
        Me.DersliklerDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.DersliklerDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DersliklerDataGridView.RowTemplate.Height = 22
        Me.DersliklerDataGridView.MultiSelect = False
        Me.DersliklerDataGridView.Location = New System.Drawing.Point(148, 84)
        Me.DersliklerDataGridView.Name = "DersliklerDataGridView"
        Me.DersliklerDataGridView.Size = New System.Drawing.Size(124, 177)
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label178.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label178.Location = New System.Drawing.Point(10, 462)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(120, 24)
        Me.Label178.Text = "Yardim Videosu"
        '
        'Label2
        '
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.Text = "Yeni Brans Adi"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(138, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(180, 20)
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label59.Visible = False
        Me.Label59.Location = New System.Drawing.Point(121, 22)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(16, 16)
        Me.Label59.Text = ">"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.Visible = False
        Me.Label60.Location = New System.Drawing.Point(320, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 16)
        Me.Label60.Text = "<"
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label165.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label165.Location = New System.Drawing.Point(150, 48)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(90, 24)
        Me.Label165.Text = "Ekle"
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label164.Location = New System.Drawing.Point(250, 48)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(90, 24)
        Me.Label164.Text = "Sil"
        '
        'BranslarDataGridView
        '
        Me.BranslarDataGridView.AllowUserToAddRows = False
        Me.BranslarDataGridView.AllowUserToDeleteRows = False
        Me.BranslarDataGridView.ReadOnly = True
        Me.BranslarDataGridView.RowHeadersVisible = False
        Me.BranslarDataGridView.ColumnHeadersVisible = False
        Me.BranslarDataGridView.DataSource = Me.BranslarBindingSource
        Me.BranslarDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BranslarDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BranslarDataGridView.RowTemplate.Height = 22
        Me.BranslarDataGridView.MultiSelect = False
        Me.BranslarDataGridView.Location = New System.Drawing.Point(148, 84)
        Me.BranslarDataGridView.Name = "BranslarDataGridView"
        Me.BranslarDataGridView.Size = New System.Drawing.Size(118, 177)
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label179.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label179.Location = New System.Drawing.Point(10, 462)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(120, 24)
        Me.Label179.Text = "Yardim Videosu"
        '
        'Label3
        '
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(10, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "Yeni Sinif Adi"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(138, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(180, 20)
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label61.Visible = False
        Me.Label61.Location = New System.Drawing.Point(121, 22)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 16)
        Me.Label61.Text = ">"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.Visible = False
        Me.Label62.Location = New System.Drawing.Point(320, 22)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 16)
        Me.Label62.Text = "<"
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label168.Location = New System.Drawing.Point(150, 48)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(90, 24)
        Me.Label168.Text = "Ekle"
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label167.Location = New System.Drawing.Point(250, 48)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(90, 24)
        Me.Label167.Text = "Sil"
        '
        'OgrenciSiniflariDataGridView
        '
        Me.OgrenciSiniflariDataGridView.AllowUserToAddRows = False
        Me.OgrenciSiniflariDataGridView.AllowUserToDeleteRows = False
        Me.OgrenciSiniflariDataGridView.ReadOnly = True
        Me.OgrenciSiniflariDataGridView.RowHeadersVisible = False
        Me.OgrenciSiniflariDataGridView.ColumnHeadersVisible = False
        Me.OgrenciSiniflariDataGridView.DataSource = Me.OgrenciSiniflariBindingSource
        Me.OgrenciSiniflariDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.OgrenciSiniflariDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OgrenciSiniflariDataGridView.RowTemplate.Height = 22
        Me.OgrenciSiniflariDataGridView.MultiSelect = False
        Me.OgrenciSiniflariDataGridView.Location = New System.Drawing.Point(148, 84)
        Me.OgrenciSiniflariDataGridView.Name = "OgrenciSiniflariDataGridView"
        Me.OgrenciSiniflariDataGridView.Size = New System.Drawing.Size(118, 177)
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label180.Location = New System.Drawing.Point(10, 462)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(120, 24)
        Me.Label180.Text = "Yardim Videosu"
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label163.Location = New System.Drawing.Point(12, 7)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(242, 19)
        Me.Label163.Text = "Saatleri Olustur"
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(250, 21)
        '
        'Label47
        '
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(8, 34)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(110, 20)
        Me.Label47.Text = "1. Ders Baslama"
        '
        'MaskedTextBox41
        '
        Me.MaskedTextBox41.Mask = "00:00"
        Me.MaskedTextBox41.Location = New System.Drawing.Point(136, 34)
        Me.MaskedTextBox41.Name = "MaskedTextBox41"
        Me.MaskedTextBox41.Size = New System.Drawing.Size(60, 20)
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Visible = False
        Me.Label44.Location = New System.Drawing.Point(119, 36)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 16)
        Me.Label44.Text = ">"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Visible = False
        Me.Label45.Location = New System.Drawing.Point(198, 36)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 16)
        Me.Label45.Text = "<"
        '
        'Label48
        '
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(8, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(110, 20)
        Me.Label48.Text = "Ders Sayisi"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown2.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(136, 60)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(60, 20)
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label69.Visible = False
        Me.Label69.Location = New System.Drawing.Point(119, 62)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.Text = ">"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label70.Visible = False
        Me.Label70.Location = New System.Drawing.Point(198, 62)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(16, 16)
        Me.Label70.Text = "<"
        '
        'Label49
        '
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(8, 86)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(110, 20)
        Me.Label49.Text = "Ders Suresi (dk)"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.NumericUpDown3.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown3.Location = New System.Drawing.Point(136, 86)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(60, 20)
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Visible = False
        Me.Label65.Location = New System.Drawing.Point(119, 88)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 16)
        Me.Label65.Text = ">"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Visible = False
        Me.Label66.Location = New System.Drawing.Point(198, 88)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 16)
        Me.Label66.Text = "<"
        '
        'Label50
        '
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(8, 112)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(110, 20)
        Me.Label50.Text = "Teneffus (dk)"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(136, 112)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label67.Visible = False
        Me.Label67.Location = New System.Drawing.Point(119, 114)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 16)
        Me.Label67.Text = ">"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.Visible = False
        Me.Label68.Location = New System.Drawing.Point(198, 114)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.Text = "<"
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label169.Location = New System.Drawing.Point(14, 144)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(236, 24)
        Me.Label169.Text = "Hafta Ici Saatlerini Olustur"
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label170.Location = New System.Drawing.Point(14, 174)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(236, 24)
        Me.Label170.Text = "Hafta Sonu Saatlerini Olustur"
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label171.Location = New System.Drawing.Point(14, 214)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(236, 24)
        Me.Label171.Text = "Saatleri Kaydet"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label181.Location = New System.Drawing.Point(14, 462)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(120, 24)
        Me.Label181.Text = "Yardim Videosu"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.Location = New System.Drawing.Point(294, 7)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(132, 19)
        Me.Label63.Text = "Hafta Ici"
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabStop = False
        Me.PictureBox37.Location = New System.Drawing.Point(290, 6)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(140, 21)
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.Location = New System.Drawing.Point(450, 7)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(132, 19)
        Me.Label155.Text = "Hafta Sonu"
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabStop = False
        Me.PictureBox41.Location = New System.Drawing.Point(446, 6)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(140, 21)
        '
        'Label5
        '
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(270, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.Text = "1."
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Mask = "00:00"
        Me.MaskedTextBox1.Location = New System.Drawing.Point(330, 32)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(50, 20)
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.Visible = False
        Me.Label71.Location = New System.Drawing.Point(313, 34)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 16)
        Me.Label71.Text = ">"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Visible = False
        Me.Label72.Location = New System.Drawing.Point(381, 34)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 16)
        Me.Label72.Text = "<"
        '
        'MaskedTextBox40
        '
        Me.MaskedTextBox40.Mask = "00:00"
        Me.MaskedTextBox40.Location = New System.Drawing.Point(486, 32)
        Me.MaskedTextBox40.Name = "MaskedTextBox40"
        Me.MaskedTextBox40.Size = New System.Drawing.Size(50, 20)
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label111.Visible = False
        Me.Label111.Location = New System.Drawing.Point(469, 34)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 16)
        Me.Label111.Text = ">"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.Visible = False
        Me.Label112.Location = New System.Drawing.Point(537, 34)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 16)
        Me.Label112.Text = "<"
        '
        'Label6
        '
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(270, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 20)
        Me.Label6.Text = "2."
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Mask = "00:00"
        Me.MaskedTextBox2.Location = New System.Drawing.Point(330, 54)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(50, 20)
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.Visible = False
        Me.Label73.Location = New System.Drawing.Point(313, 56)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 16)
        Me.Label73.Text = ">"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label74.Visible = False
        Me.Label74.Location = New System.Drawing.Point(381, 56)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 16)
        Me.Label74.Text = "<"
        '
        'MaskedTextBox39
        '
        Me.MaskedTextBox39.Mask = "00:00"
        Me.MaskedTextBox39.Location = New System.Drawing.Point(486, 54)
        Me.MaskedTextBox39.Name = "MaskedTextBox39"
        Me.MaskedTextBox39.Size = New System.Drawing.Size(50, 20)
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label113.Visible = False
        Me.Label113.Location = New System.Drawing.Point(469, 56)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 16)
        Me.Label113.Text = ">"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label114.Visible = False
        Me.Label114.Location = New System.Drawing.Point(537, 56)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(16, 16)
        Me.Label114.Text = "<"
        '
        'Label7
        '
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(270, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 20)
        Me.Label7.Text = "3."
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Mask = "00:00"
        Me.MaskedTextBox3.Location = New System.Drawing.Point(330, 76)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(50, 20)
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label75.Visible = False
        Me.Label75.Location = New System.Drawing.Point(313, 78)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 16)
        Me.Label75.Text = ">"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.Visible = False
        Me.Label76.Location = New System.Drawing.Point(381, 78)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 16)
        Me.Label76.Text = "<"
        '
        'MaskedTextBox38
        '
        Me.MaskedTextBox38.Mask = "00:00"
        Me.MaskedTextBox38.Location = New System.Drawing.Point(486, 76)
        Me.MaskedTextBox38.Name = "MaskedTextBox38"
        Me.MaskedTextBox38.Size = New System.Drawing.Size(50, 20)
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label115.Visible = False
        Me.Label115.Location = New System.Drawing.Point(469, 78)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(16, 16)
        Me.Label115.Text = ">"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label116.Visible = False
        Me.Label116.Location = New System.Drawing.Point(537, 78)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 16)
        Me.Label116.Text = "<"
        '
        'Label8
        '
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(270, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.Text = "4."
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Mask = "00:00"
        Me.MaskedTextBox4.Location = New System.Drawing.Point(330, 98)
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(50, 20)
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label77.Visible = False
        Me.Label77.Location = New System.Drawing.Point(313, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.Text = ">"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.Visible = False
        Me.Label78.Location = New System.Drawing.Point(381, 100)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 16)
        Me.Label78.Text = "<"
        '
        'MaskedTextBox37
        '
        Me.MaskedTextBox37.Mask = "00:00"
        Me.MaskedTextBox37.Location = New System.Drawing.Point(486, 98)
        Me.MaskedTextBox37.Name = "MaskedTextBox37"
        Me.MaskedTextBox37.Size = New System.Drawing.Size(50, 20)
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label117.Visible = False
        Me.Label117.Location = New System.Drawing.Point(469, 100)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(16, 16)
        Me.Label117.Text = ">"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label118.Visible = False
        Me.Label118.Location = New System.Drawing.Point(537, 100)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(16, 16)
        Me.Label118.Text = "<"
        '
        'Label9
        '
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(270, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.Text = "5."
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.Mask = "00:00"
        Me.MaskedTextBox5.Location = New System.Drawing.Point(330, 120)
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.Size = New System.Drawing.Size(50, 20)
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.Visible = False
        Me.Label79.Location = New System.Drawing.Point(313, 122)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 16)
        Me.Label79.Text = ">"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.Visible = False
        Me.Label80.Location = New System.Drawing.Point(381, 122)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 16)
        Me.Label80.Text = "<"
        '
        'MaskedTextBox36
        '
        Me.MaskedTextBox36.Mask = "00:00"
        Me.MaskedTextBox36.Location = New System.Drawing.Point(486, 120)
        Me.MaskedTextBox36.Name = "MaskedTextBox36"
        Me.MaskedTextBox36.Size = New System.Drawing.Size(50, 20)
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label119.Visible = False
        Me.Label119.Location = New System.Drawing.Point(469, 122)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(16, 16)
        Me.Label119.Text = ">"
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label120.Visible = False
        Me.Label120.Location = New System.Drawing.Point(537, 122)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 16)
        Me.Label120.Text = "<"
        '
        'Label10
        '
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(270, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.Text = "6."
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.Mask = "00:00"
        Me.MaskedTextBox6.Location = New System.Drawing.Point(330, 142)
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.Size = New System.Drawing.Size(50, 20)
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label81.Visible = False
        Me.Label81.Location = New System.Drawing.Point(313, 144)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 16)
        Me.Label81.Text = ">"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label82.Visible = False
        Me.Label82.Location = New System.Drawing.Point(381, 144)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(16, 16)
        Me.Label82.Text = "<"
        '
        'MaskedTextBox35
        '
        Me.MaskedTextBox35.Mask = "00:00"
        Me.MaskedTextBox35.Location = New System.Drawing.Point(486, 142)
        Me.MaskedTextBox35.Name = "MaskedTextBox35"
        Me.MaskedTextBox35.Size = New System.Drawing.Size(50, 20)
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label121.Visible = False
        Me.Label121.Location = New System.Drawing.Point(469, 144)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 16)
        Me.Label121.Text = ">"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label122.Visible = False
        Me.Label122.Location = New System.Drawing.Point(537, 144)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(16, 16)
        Me.Label122.Text = "<"
        '
        'Label11
        '
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(270, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.Text = "7."
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.Mask = "00:00"
        Me.MaskedTextBox7.Location = New System.Drawing.Point(330, 164)
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Size = New System.Drawing.Size(50, 20)
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label83.Visible = False
        Me.Label83.Location = New System.Drawing.Point(313, 166)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 16)
        Me.Label83.Text = ">"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.Visible = False
        Me.Label84.Location = New System.Drawing.Point(381, 166)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.Text = "<"
        '
        'MaskedTextBox34
        '
        Me.MaskedTextBox34.Mask = "00:00"
        Me.MaskedTextBox34.Location = New System.Drawing.Point(486, 164)
        Me.MaskedTextBox34.Name = "MaskedTextBox34"
        Me.MaskedTextBox34.Size = New System.Drawing.Size(50, 20)
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.Visible = False
        Me.Label123.Location = New System.Drawing.Point(469, 166)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(16, 16)
        Me.Label123.Text = ">"
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label124.Visible = False
        Me.Label124.Location = New System.Drawing.Point(537, 166)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(16, 16)
        Me.Label124.Text = "<"
        '
        'Label12
        '
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(270, 186)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.Text = "8."
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.Mask = "00:00"
        Me.MaskedTextBox8.Location = New System.Drawing.Point(330, 186)
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Size = New System.Drawing.Size(50, 20)
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label85.Visible = False
        Me.Label85.Location = New System.Drawing.Point(313, 188)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.Text = ">"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Visible = False
        Me.Label86.Location = New System.Drawing.Point(381, 188)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 16)
        Me.Label86.Text = "<"
        '
        'MaskedTextBox33
        '
        Me.MaskedTextBox33.Mask = "00:00"
        Me.MaskedTextBox33.Location = New System.Drawing.Point(486, 186)
        Me.MaskedTextBox33.Name = "MaskedTextBox33"
        Me.MaskedTextBox33.Size = New System.Drawing.Size(50, 20)
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label125.Visible = False
        Me.Label125.Location = New System.Drawing.Point(469, 188)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 16)
        Me.Label125.Text = ">"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label126.Visible = False
        Me.Label126.Location = New System.Drawing.Point(537, 188)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(16, 16)
        Me.Label126.Text = "<"
        '
        'Label13
        '
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(270, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.Text = "9."
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.Mask = "00:00"
        Me.MaskedTextBox9.Location = New System.Drawing.Point(330, 208)
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.Size = New System.Drawing.Size(50, 20)
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label87.Visible = False
        Me.Label87.Location = New System.Drawing.Point(313, 210)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(16, 16)
        Me.Label87.Text = ">"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.Visible = False
        Me.Label88.Location = New System.Drawing.Point(381, 210)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(16, 16)
        Me.Label88.Text = "<"
        '
        'MaskedTextBox32
        '
        Me.MaskedTextBox32.Mask = "00:00"
        Me.MaskedTextBox32.Location = New System.Drawing.Point(486, 208)
        Me.MaskedTextBox32.Name = "MaskedTextBox32"
        Me.MaskedTextBox32.Size = New System.Drawing.Size(50, 20)
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label127.Visible = False
        Me.Label127.Location = New System.Drawing.Point(469, 210)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(16, 16)
        Me.Label127.Text = ">"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label128.Visible = False
        Me.Label128.Location = New System.Drawing.Point(537, 210)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 16)
        Me.Label128.Text = "<"
        '
        'Label14
        '
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(270, 230)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 20)
        Me.Label14.Text = "10."
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.Mask = "00:00"
        Me.MaskedTextBox10.Location = New System.Drawing.Point(330, 230)
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.Size = New System.Drawing.Size(50, 20)
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label89.Visible = False
        Me.Label89.Location = New System.Drawing.Point(313, 232)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 16)
        Me.Label89.Text = ">"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label90.Visible = False
        Me.Label90.Location = New System.Drawing.Point(381, 232)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 16)
        Me.Label90.Text = "<"
        '
        'MaskedTextBox31
        '
        Me.MaskedTextBox31.Mask = "00:00"
        Me.MaskedTextBox31.Location = New System.Drawing.Point(486, 230)
        Me.MaskedTextBox31.Name = "MaskedTextBox31"
        Me.MaskedTextBox31.Size = New System.Drawing.Size(50, 20)
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label129.Visible = False
        Me.Label129.Location = New System.Drawing.Point(469, 232)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(16, 16)
        Me.Label129.Text = ">"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label130.Visible = False
        Me.Label130.Location = New System.Drawing.Point(537, 232)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(16, 16)
        Me.Label130.Text = "<"
        '
        'Label15
        '
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(270, 252)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 20)
        Me.Label15.Text = "11."
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.Mask = "00:00"
        Me.MaskedTextBox11.Location = New System.Drawing.Point(330, 252)
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.Size = New System.Drawing.Size(50, 20)
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label91.Visible = False
        Me.Label91.Location = New System.Drawing.Point(313, 254)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(16, 16)
        Me.Label91.Text = ">"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label92.Visible = False
        Me.Label92.Location = New System.Drawing.Point(381, 254)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 16)
        Me.Label92.Text = "<"
        '
        'MaskedTextBox30
        '
        Me.MaskedTextBox30.Mask = "00:00"
        Me.MaskedTextBox30.Location = New System.Drawing.Point(486, 252)
        Me.MaskedTextBox30.Name = "MaskedTextBox30"
        Me.MaskedTextBox30.Size = New System.Drawing.Size(50, 20)
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label131.Visible = False
        Me.Label131.Location = New System.Drawing.Point(469, 254)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(16, 16)
        Me.Label131.Text = ">"
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label132.Visible = False
        Me.Label132.Location = New System.Drawing.Point(537, 254)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 16)
        Me.Label132.Text = "<"
        '
        'Label16
        '
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(270, 274)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 20)
        Me.Label16.Text = "12."
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.Mask = "00:00"
        Me.MaskedTextBox12.Location = New System.Drawing.Point(330, 274)
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.Size = New System.Drawing.Size(50, 20)
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label93.Visible = False
        Me.Label93.Location = New System.Drawing.Point(313, 276)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 16)
        Me.Label93.Text = ">"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label94.Visible = False
        Me.Label94.Location = New System.Drawing.Point(381, 276)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(16, 16)
        Me.Label94.Text = "<"
        '
        'MaskedTextBox29
        '
        Me.MaskedTextBox29.Mask = "00:00"
        Me.MaskedTextBox29.Location = New System.Drawing.Point(486, 274)
        Me.MaskedTextBox29.Name = "MaskedTextBox29"
        Me.MaskedTextBox29.Size = New System.Drawing.Size(50, 20)
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label133.Visible = False
        Me.Label133.Location = New System.Drawing.Point(469, 276)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(16, 16)
        Me.Label133.Text = ">"
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label134.Visible = False
        Me.Label134.Location = New System.Drawing.Point(537, 276)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(16, 16)
        Me.Label134.Text = "<"
        '
        'Label17
        '
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(270, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.Text = "13."
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.Mask = "00:00"
        Me.MaskedTextBox13.Location = New System.Drawing.Point(330, 296)
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.Size = New System.Drawing.Size(50, 20)
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label95.Visible = False
        Me.Label95.Location = New System.Drawing.Point(313, 298)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(16, 16)
        Me.Label95.Text = ">"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Visible = False
        Me.Label96.Location = New System.Drawing.Point(381, 298)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 16)
        Me.Label96.Text = "<"
        '
        'MaskedTextBox28
        '
        Me.MaskedTextBox28.Mask = "00:00"
        Me.MaskedTextBox28.Location = New System.Drawing.Point(486, 296)
        Me.MaskedTextBox28.Name = "MaskedTextBox28"
        Me.MaskedTextBox28.Size = New System.Drawing.Size(50, 20)
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label135.Visible = False
        Me.Label135.Location = New System.Drawing.Point(469, 298)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(16, 16)
        Me.Label135.Text = ">"
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label136.Visible = False
        Me.Label136.Location = New System.Drawing.Point(537, 298)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(16, 16)
        Me.Label136.Text = "<"
        '
        'Label18
        '
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Location = New System.Drawing.Point(270, 318)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 20)
        Me.Label18.Text = "14."
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.Mask = "00:00"
        Me.MaskedTextBox14.Location = New System.Drawing.Point(330, 318)
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.Size = New System.Drawing.Size(50, 20)
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label97.Visible = False
        Me.Label97.Location = New System.Drawing.Point(313, 320)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 16)
        Me.Label97.Text = ">"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label98.Visible = False
        Me.Label98.Location = New System.Drawing.Point(381, 320)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(16, 16)
        Me.Label98.Text = "<"
        '
        'MaskedTextBox27
        '
        Me.MaskedTextBox27.Mask = "00:00"
        Me.MaskedTextBox27.Location = New System.Drawing.Point(486, 318)
        Me.MaskedTextBox27.Name = "MaskedTextBox27"
        Me.MaskedTextBox27.Size = New System.Drawing.Size(50, 20)
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label137.Visible = False
        Me.Label137.Location = New System.Drawing.Point(469, 320)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(16, 16)
        Me.Label137.Text = ">"
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label138.Visible = False
        Me.Label138.Location = New System.Drawing.Point(537, 320)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(16, 16)
        Me.Label138.Text = "<"
        '
        'Label19
        '
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(270, 340)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.Text = "15."
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.Mask = "00:00"
        Me.MaskedTextBox15.Location = New System.Drawing.Point(330, 340)
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.Size = New System.Drawing.Size(50, 20)
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Visible = False
        Me.Label99.Location = New System.Drawing.Point(313, 342)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 16)
        Me.Label99.Text = ">"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label100.Visible = False
        Me.Label100.Location = New System.Drawing.Point(381, 342)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 16)
        Me.Label100.Text = "<"
        '
        'MaskedTextBox26
        '
        Me.MaskedTextBox26.Mask = "00:00"
        Me.MaskedTextBox26.Location = New System.Drawing.Point(486, 340)
        Me.MaskedTextBox26.Name = "MaskedTextBox26"
        Me.MaskedTextBox26.Size = New System.Drawing.Size(50, 20)
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label139.Visible = False
        Me.Label139.Location = New System.Drawing.Point(469, 342)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(16, 16)
        Me.Label139.Text = ">"
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label140.Visible = False
        Me.Label140.Location = New System.Drawing.Point(537, 342)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(16, 16)
        Me.Label140.Text = "<"
        '
        'Label20
        '
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(270, 362)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 20)
        Me.Label20.Text = "16."
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.Mask = "00:00"
        Me.MaskedTextBox16.Location = New System.Drawing.Point(330, 362)
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.Size = New System.Drawing.Size(50, 20)
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.Visible = False
        Me.Label101.Location = New System.Drawing.Point(313, 364)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 16)
        Me.Label101.Text = ">"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label102.Visible = False
        Me.Label102.Location = New System.Drawing.Point(381, 364)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 16)
        Me.Label102.Text = "<"
        '
        'MaskedTextBox25
        '
        Me.MaskedTextBox25.Mask = "00:00"
        Me.MaskedTextBox25.Location = New System.Drawing.Point(486, 362)
        Me.MaskedTextBox25.Name = "MaskedTextBox25"
        Me.MaskedTextBox25.Size = New System.Drawing.Size(50, 20)
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label141.Visible = False
        Me.Label141.Location = New System.Drawing.Point(469, 364)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(16, 16)
        Me.Label141.Text = ">"
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label142.Visible = False
        Me.Label142.Location = New System.Drawing.Point(537, 364)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(16, 16)
        Me.Label142.Text = "<"
        '
        'Label21
        '
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(270, 384)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 20)
        Me.Label21.Text = "17."
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.Mask = "00:00"
        Me.MaskedTextBox17.Location = New System.Drawing.Point(330, 384)
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.Size = New System.Drawing.Size(50, 20)
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label103.Visible = False
        Me.Label103.Location = New System.Drawing.Point(313, 386)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 16)
        Me.Label103.Text = ">"
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label104.Visible = False
        Me.Label104.Location = New System.Drawing.Point(381, 386)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 16)
        Me.Label104.Text = "<"
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.Mask = "00:00"
        Me.MaskedTextBox24.Location = New System.Drawing.Point(486, 384)
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.Size = New System.Drawing.Size(50, 20)
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label143.Visible = False
        Me.Label143.Location = New System.Drawing.Point(469, 386)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(16, 16)
        Me.Label143.Text = ">"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label144.Visible = False
        Me.Label144.Location = New System.Drawing.Point(537, 386)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(16, 16)
        Me.Label144.Text = "<"
        '
        'Label22
        '
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(270, 406)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 20)
        Me.Label22.Text = "18."
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.Mask = "00:00"
        Me.MaskedTextBox18.Location = New System.Drawing.Point(330, 406)
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.Size = New System.Drawing.Size(50, 20)
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label105.Visible = False
        Me.Label105.Location = New System.Drawing.Point(313, 408)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 16)
        Me.Label105.Text = ">"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Visible = False
        Me.Label106.Location = New System.Drawing.Point(381, 408)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 16)
        Me.Label106.Text = "<"
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.Mask = "00:00"
        Me.MaskedTextBox23.Location = New System.Drawing.Point(486, 406)
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.Size = New System.Drawing.Size(50, 20)
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label145.Visible = False
        Me.Label145.Location = New System.Drawing.Point(469, 408)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(16, 16)
        Me.Label145.Text = ">"
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label146.Visible = False
        Me.Label146.Location = New System.Drawing.Point(537, 408)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 16)
        Me.Label146.Text = "<"
        '
        'Label23
        '
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(270, 428)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 20)
        Me.Label23.Text = "19."
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.Mask = "00:00"
        Me.MaskedTextBox19.Location = New System.Drawing.Point(330, 428)
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.Size = New System.Drawing.Size(50, 20)
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label107.Visible = False
        Me.Label107.Location = New System.Drawing.Point(313, 430)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 16)
        Me.Label107.Text = ">"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label108.Visible = False
        Me.Label108.Location = New System.Drawing.Point(381, 430)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 16)
        Me.Label108.Text = "<"
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.Mask = "00:00"
        Me.MaskedTextBox22.Location = New System.Drawing.Point(486, 428)
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.Size = New System.Drawing.Size(50, 20)
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label147.Visible = False
        Me.Label147.Location = New System.Drawing.Point(469, 430)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 16)
        Me.Label147.Text = ">"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label148.Visible = False
        Me.Label148.Location = New System.Drawing.Point(537, 430)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(16, 16)
        Me.Label148.Text = "<"
        '
        'Label24
        '
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Location = New System.Drawing.Point(270, 450)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 20)
        Me.Label24.Text = "20."
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.Mask = "00:00"
        Me.MaskedTextBox20.Location = New System.Drawing.Point(330, 450)
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.Size = New System.Drawing.Size(50, 20)
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label109.Visible = False
        Me.Label109.Location = New System.Drawing.Point(313, 452)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 16)
        Me.Label109.Text = ">"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Visible = False
        Me.Label110.Location = New System.Drawing.Point(381, 452)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 16)
        Me.Label110.Text = "<"
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.Mask = "00:00"
        Me.MaskedTextBox21.Location = New System.Drawing.Point(486, 450)
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.Size = New System.Drawing.Size(50, 20)
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label149.Visible = False
        Me.Label149.Location = New System.Drawing.Point(469, 452)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(16, 16)
        Me.Label149.Text = ">"
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label150.Visible = False
        Me.Label150.Location = New System.Drawing.Point(537, 452)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 16)
        Me.Label150.Text = "<"
        '
        'Label4
        '
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Yeni Konu Adi"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(138, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(400, 20)
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label151.Visible = False
        Me.Label151.Location = New System.Drawing.Point(121, 22)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(16, 16)
        Me.Label151.Text = ">"
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label152.Visible = False
        Me.Label152.Location = New System.Drawing.Point(540, 22)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(16, 16)
        Me.Label152.Text = "<"
        '
        'Label51
        '
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(10, 48)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(110, 20)
        Me.Label51.Text = "Kisa Adi"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button13.Location = New System.Drawing.Point(138, 46)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(400, 24)
        Me.Button13.Text = ""
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label153.Visible = False
        Me.Label153.Location = New System.Drawing.Point(121, 50)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.Text = ">"
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label154.Visible = False
        Me.Label154.Location = New System.Drawing.Point(540, 50)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(16, 16)
        Me.Label154.Text = "<"
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label173.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label173.Location = New System.Drawing.Point(138, 78)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(90, 24)
        Me.Label173.Text = "Ekle"
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label172.Location = New System.Drawing.Point(238, 78)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(90, 24)
        Me.Label172.Text = "Sil"
        '
        'KonularDataGridView
        '
        Me.KonularDataGridView.AllowUserToAddRows = False
        Me.KonularDataGridView.AllowUserToDeleteRows = False
        Me.KonularDataGridView.ReadOnly = True
        Me.KonularDataGridView.RowHeadersVisible = False
        Me.KonularDataGridView.ColumnHeadersVisible = False
        Me.KonularDataGridView.DataSource = Me.KonularBindingSource
        Me.KonularDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.KonularDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.KonularDataGridView.RowTemplate.Height = 22
        Me.KonularDataGridView.MultiSelect = False
        Me.KonularDataGridView.Location = New System.Drawing.Point(20, 112)
        Me.KonularDataGridView.Name = "KonularDataGridView"
        Me.KonularDataGridView.Size = New System.Drawing.Size(503, 177)
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label182.Location = New System.Drawing.Point(10, 462)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(120, 24)
        Me.Label182.Text = "Yardim Videosu"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label46)
        Me.Panel17.Controls.Add(Me.PictureBox49)
        Me.Panel17.Controls.Add(Me.Panel14)
        Me.Panel17.Controls.Add(Me.DigerGelirTurleriDataGridView)
        Me.Panel17.Location = New System.Drawing.Point(106, 10)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(240, 330)
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(4, 1)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(232, 19)
        Me.Label46.Text = "Gelir Turleri"
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabStop = False
        Me.PictureBox49.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(240, 21)
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label52)
        Me.Panel14.Controls.Add(Me.TextBox5)
        Me.Panel14.Controls.Add(Me.Label64)
        Me.Panel14.Controls.Add(Me.Label156)
        Me.Panel14.Controls.Add(Me.Label175)
        Me.Panel14.Controls.Add(Me.Label174)
        Me.Panel14.Location = New System.Drawing.Point(0, 24)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(240, 90)
        '
        'Label52
        '
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(8, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(150, 20)
        Me.Label52.Text = "Yeni Gelir Kalemi"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(24, 28)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 20)
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label64.Visible = False
        Me.Label64.Location = New System.Drawing.Point(6, 30)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(16, 16)
        Me.Label64.Text = ">"
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label156.Visible = False
        Me.Label156.Location = New System.Drawing.Point(226, 30)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(16, 16)
        Me.Label156.Text = "<"
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label175.Location = New System.Drawing.Point(24, 56)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(95, 24)
        Me.Label175.Text = "Ekle"
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label174.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label174.Location = New System.Drawing.Point(129, 56)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(95, 24)
        Me.Label174.Text = "Sil"
        '
        'DigerGelirTurleriDataGridView
        '
        Me.DigerGelirTurleriDataGridView.AllowUserToAddRows = False
        Me.DigerGelirTurleriDataGridView.AllowUserToDeleteRows = False
        Me.DigerGelirTurleriDataGridView.ReadOnly = True
        Me.DigerGelirTurleriDataGridView.RowHeadersVisible = False
        Me.DigerGelirTurleriDataGridView.ColumnHeadersVisible = False
        Me.DigerGelirTurleriDataGridView.DataSource = Me.DigerGelirTurleriBindingSource
        Me.DigerGelirTurleriDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.DigerGelirTurleriDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DigerGelirTurleriDataGridView.RowTemplate.Height = 22
        Me.DigerGelirTurleriDataGridView.MultiSelect = False
        Me.DigerGelirTurleriDataGridView.Location = New System.Drawing.Point(58, 122)
        Me.DigerGelirTurleriDataGridView.Name = "DigerGelirTurleriDataGridView"
        Me.DigerGelirTurleriDataGridView.Size = New System.Drawing.Size(123, 177)
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label166)
        Me.Panel16.Controls.Add(Me.PictureBox54)
        Me.Panel16.Controls.Add(Me.Panel15)
        Me.Panel16.Controls.Add(Me.DigerGiderTurleriDataGridView)
        Me.Panel16.Location = New System.Drawing.Point(368, 10)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(240, 330)
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label166.Location = New System.Drawing.Point(4, 1)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(232, 19)
        Me.Label166.Text = "Gider Turleri"
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabStop = False
        Me.PictureBox54.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(240, 21)
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label53)
        Me.Panel15.Controls.Add(Me.TextBox6)
        Me.Panel15.Controls.Add(Me.Label158)
        Me.Panel15.Controls.Add(Me.Label159)
        Me.Panel15.Controls.Add(Me.Label177)
        Me.Panel15.Controls.Add(Me.Label176)
        Me.Panel15.Location = New System.Drawing.Point(0, 24)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(240, 90)
        '
        'Label53
        '
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(8, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(150, 20)
        Me.Label53.Text = "Yeni Gider Kalemi"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(24, 28)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 20)
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label158.Visible = False
        Me.Label158.Location = New System.Drawing.Point(6, 30)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(16, 16)
        Me.Label158.Text = ">"
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label159.Visible = False
        Me.Label159.Location = New System.Drawing.Point(226, 30)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(16, 16)
        Me.Label159.Text = "<"
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label177.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label177.Location = New System.Drawing.Point(24, 56)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(95, 24)
        Me.Label177.Text = "Ekle"
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label176.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label176.Location = New System.Drawing.Point(129, 56)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(95, 24)
        Me.Label176.Text = "Sil"
        '
        'DigerGiderTurleriDataGridView
        '
        Me.DigerGiderTurleriDataGridView.AllowUserToAddRows = False
        Me.DigerGiderTurleriDataGridView.AllowUserToDeleteRows = False
        Me.DigerGiderTurleriDataGridView.ReadOnly = True
        Me.DigerGiderTurleriDataGridView.RowHeadersVisible = False
        Me.DigerGiderTurleriDataGridView.ColumnHeadersVisible = False
        Me.DigerGiderTurleriDataGridView.DataSource = Me.DigerGiderTurleriBindingSource
        Me.DigerGiderTurleriDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.DigerGiderTurleriDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DigerGiderTurleriDataGridView.RowTemplate.Height = 22
        Me.DigerGiderTurleriDataGridView.MultiSelect = False
        Me.DigerGiderTurleriDataGridView.Location = New System.Drawing.Point(58, 122)
        Me.DigerGiderTurleriDataGridView.Name = "DigerGiderTurleriDataGridView"
        Me.DigerGiderTurleriDataGridView.Size = New System.Drawing.Size(123, 177)
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(10, 462)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(120, 24)
        Me.Label183.Text = "Yardim Videosu"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 600)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sabit Bilgiler"
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SaatlerDataGridView)
        Me.Controls.Add(Me.NerdenGeldin)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sol)
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersliklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirTurleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderTurleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersliklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirTurleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderTurleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
