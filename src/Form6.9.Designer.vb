Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents DersKapatmaOgrTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter
    Friend WithEvents BilgiSonTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgiSonTableAdapter
    Friend WithEvents YanBranslarTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.YanBranslarTableAdapter
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
    Friend WithEvents BilgiSonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgiSonDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SilinenOgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox98 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label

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
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.SaatlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter()
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.DersKapatmaOgrTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter()
        Me.OgretmenlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.DerslerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.DersKapatmaTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter()
        Me.MuhOgretmenUcretleriTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenUcretleriTableAdapter()
        Me.OgretmenTelTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter()
        Me.OgrenciSiniflariTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter()
        Me.BranslarTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.BranslarTableAdapter()
        Me.DersKapatmaSinifTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.DersKapatmaSinifTableAdapter()
        Me.BilgiSonTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgiSonTableAdapter()
        Me.SilinenOgretmenlerTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.SilinenOgretmenlerTableAdapter()
        Me.SilinenOgrencilerTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.SilinenOgrencilerTableAdapter()
        Me.YanBranslarTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.YanBranslarTableAdapter()
        Me.IslemGecmisiOgretmenYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter()
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.SaatlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrenciSiniflariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranslarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DersKapatmaSinifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgiSonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SilinenOgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SilinenOgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaatlerDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrenciSiniflariDataGridView = New System.Windows.Forms.DataGridView()
        Me.BranslarDataGridView = New System.Windows.Forms.DataGridView()
        Me.BilgiSonDataGridView = New System.Windows.Forms.DataGridView()
        Me.SilinenOgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.SilinenOgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New Form6Sekme()
        Me.TabPage2 = New Form6Sekme()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn7 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Pazartesi = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Sali = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Carsamba = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Persembe = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Cuma = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Cumartesi = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Pazar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn704 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn705 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn706 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn707 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn708 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn709 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn710 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn711 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn712 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn713 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn714 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn715 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn716 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn717 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn718 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn719 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn720 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn721 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn722 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn723 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn724 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn725 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn726 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn727 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn728 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn729 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn730 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn731 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn732 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn733 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn734 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn735 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn736 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn737 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn738 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn739 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn740 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn741 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn742 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn743 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn744 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn745 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn746 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn747 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn748 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn749 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn750 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn751 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn752 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn753 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn754 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn755 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn756 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn757 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn758 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn759 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn760 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn761 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn762 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn763 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn764 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn765 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn766 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn767 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn768 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn769 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn770 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn771 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn772 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn773 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn774 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn775 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn776 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn777 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn778 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn779 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn780 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn781 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn782 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn783 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn784 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn785 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn786 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn787 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn788 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn789 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn790 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn791 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn792 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn793 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn794 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn795 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn796 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn797 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn798 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn799 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn800 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn801 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn802 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn803 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn804 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn805 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn806 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn807 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn808 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn809 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn810 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn811 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn812 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn813 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn814 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn815 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn816 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn817 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn818 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn819 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn820 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn821 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn822 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn823 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn824 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn825 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn826 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn827 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn828 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn829 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn830 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn831 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn832 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn833 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn834 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn835 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn836 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn837 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn838 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn839 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn840 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn841 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn842 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn843 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn844 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn845 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn846 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn847 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn848 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn849 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn850 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn851 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn852 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn853 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn854 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn855 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn856 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn857 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn858 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn859 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn860 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn861 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn862 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn863 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn864 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn865 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn866 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn867 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn868 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn869 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn870 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn871 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn872 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn873 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn874 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn875 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn876 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn877 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn878 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn879 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn880 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn881 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn882 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn883 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn884 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn885 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn886 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn887 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn888 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn889 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn890 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn891 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn892 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn893 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn894 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn895 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn896 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn897 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn898 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn899 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn900 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn901 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn902 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn903 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn904 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn905 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn906 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn907 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn908 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn909 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn910 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn911 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn912 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn913 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn914 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn915 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn916 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn917 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn918 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn919 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn920 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn921 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn922 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn923 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn924 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn925 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn926 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn927 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn928 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn929 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn930 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn931 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn932 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn933 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn934 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn935 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn936 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn937 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn938 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn939 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn940 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn941 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn942 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn943 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn944 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn945 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn946 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn947 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn948 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn949 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn950 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn951 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn952 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn953 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn954 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn955 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn956 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn957 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn958 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn959 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn960 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn961 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn962 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn963 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn964 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn965 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn966 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn967 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn968 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn969 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn970 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn971 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn972 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn973 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn974 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn975 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn976 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn977 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn978 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn979 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn980 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn981 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn982 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn983 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn984 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn985 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaSinifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgiSonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgiSonDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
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
        Me.Baslik_Orta.Size = New System.Drawing.Size(899, 31)
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.TabStop = False
        Me.Baslik_Sag.Location = New System.Drawing.Point(941, 2)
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
        Me.Basligimiz.Text = "Yeni Kayit"
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabStop = False
        Me.Kapat.Location = New System.Drawing.Point(1004, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.TabStop = False
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 665)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zaman.Location = New System.Drawing.Point(12, 667)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.Text = ""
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
        'SaatlerTableAdapter1
        '
        Me.SaatlerTableAdapter1.ClearBeforeFill = True
        '
        'OgrencilerTableAdapter1
        '
        Me.OgrencilerTableAdapter1.ClearBeforeFill = True
        '
        'MuhOgrenciDetayTableAdapter
        '
        Me.MuhOgrenciDetayTableAdapter.ClearBeforeFill = True
        '
        'DersKapatmaOgrTableAdapter
        '
        Me.DersKapatmaOgrTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'DerslerTableAdapter1
        '
        Me.DerslerTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaTableAdapter1
        '
        Me.DersKapatmaTableAdapter1.ClearBeforeFill = True
        '
        'MuhOgretmenUcretleriTableAdapter
        '
        Me.MuhOgretmenUcretleriTableAdapter.ClearBeforeFill = True
        '
        'OgretmenTelTableAdapter
        '
        Me.OgretmenTelTableAdapter.ClearBeforeFill = True
        '
        'OgrenciSiniflariTableAdapter1
        '
        Me.OgrenciSiniflariTableAdapter1.ClearBeforeFill = True
        '
        'BranslarTableAdapter1
        '
        Me.BranslarTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaSinifTableAdapter
        '
        Me.DersKapatmaSinifTableAdapter.ClearBeforeFill = True
        '
        'BilgiSonTableAdapter
        '
        Me.BilgiSonTableAdapter.ClearBeforeFill = True
        '
        'SilinenOgretmenlerTableAdapter
        '
        Me.SilinenOgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'SilinenOgrencilerTableAdapter
        '
        Me.SilinenOgrencilerTableAdapter.ClearBeforeFill = True
        '
        'YanBranslarTableAdapter
        '
        Me.YanBranslarTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgretmenYeniTableAdapter
        '
        Me.IslemGecmisiOgretmenYeniTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgrenciYeniTableAdapter
        '
        Me.IslemGecmisiOgrenciYeniTableAdapter.ClearBeforeFill = True
        '
        'SaatlerBindingSource
        '
        Me.SaatlerBindingSource.DataMember = "Saatler"
        Me.SaatlerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrenciSiniflariBindingSource
        '
        Me.OgrenciSiniflariBindingSource.DataMember = "OgrenciSiniflari"
        Me.OgrenciSiniflariBindingSource.DataSource = Me.Database2DataSet
        '
        'BranslarBindingSource
        '
        Me.BranslarBindingSource.DataMember = "Branslar"
        Me.BranslarBindingSource.DataSource = Me.Database2DataSet
        '
        'DersKapatmaSinifBindingSource
        '
        Me.DersKapatmaSinifBindingSource.DataMember = "DersKapatmaSinif"
        Me.DersKapatmaSinifBindingSource.DataSource = Me.Database2DataSet
        '
        'BilgiSonBindingSource
        '
        Me.BilgiSonBindingSource.DataMember = "BilgiSon"
        Me.BilgiSonBindingSource.DataSource = Me.Database2DataSet
        '
        'SilinenOgretmenlerBindingSource
        '
        Me.SilinenOgretmenlerBindingSource.DataMember = "SilinenOgretmenler"
        Me.SilinenOgretmenlerBindingSource.DataSource = Me.Database1DataSet
        '
        'SilinenOgrencilerBindingSource
        '
        Me.SilinenOgrencilerBindingSource.DataMember = "SilinenOgrenciler"
        Me.SilinenOgrencilerBindingSource.DataSource = Me.Database1DataSet
        '
        'SaatlerDataGridView
        '
        Me.SaatlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.DataGridViewTextBoxColumn193})
        Me.SaatlerDataGridView.DataSource = Me.SaatlerBindingSource
        Me.SaatlerDataGridView.Visible = True
        Me.SaatlerDataGridView.AllowUserToAddRows = False
        Me.SaatlerDataGridView.AutoGenerateColumns = False
        Me.SaatlerDataGridView.Location = New System.Drawing.Point(1100, 10)
        Me.SaatlerDataGridView.Name = "SaatlerDataGridView"
        Me.SaatlerDataGridView.Size = New System.Drawing.Size(60, 40)
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DersSayisi"
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Ders1"
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ders2"
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Ders3"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Ders4"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Ders5"
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Ders6"
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Ders7"
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Ders8"
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Ders9"
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Ders10"
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Ders11"
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Ders12"
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Ders13"
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "Ders14"
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "Ders15"
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "Ders16"
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "Ders17"
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "Ders18"
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "Ders19"
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "Ders20"
        '
        'OgrenciSiniflariDataGridView
        '
        Me.OgrenciSiniflariDataGridView.DataSource = Me.OgrenciSiniflariBindingSource
        Me.OgrenciSiniflariDataGridView.Visible = True
        Me.OgrenciSiniflariDataGridView.AllowUserToAddRows = False
        Me.OgrenciSiniflariDataGridView.Location = New System.Drawing.Point(1100, 60)
        Me.OgrenciSiniflariDataGridView.Name = "OgrenciSiniflariDataGridView"
        Me.OgrenciSiniflariDataGridView.Size = New System.Drawing.Size(60, 40)
        '
        'BranslarDataGridView
        '
        Me.BranslarDataGridView.DataSource = Me.BranslarBindingSource
        Me.BranslarDataGridView.Visible = True
        Me.BranslarDataGridView.AllowUserToAddRows = False
        Me.BranslarDataGridView.Location = New System.Drawing.Point(1100, 110)
        Me.BranslarDataGridView.Name = "BranslarDataGridView"
        Me.BranslarDataGridView.Size = New System.Drawing.Size(60, 40)
        '
        'BilgiSonDataGridView
        '
        Me.BilgiSonDataGridView.DataSource = Me.BilgiSonBindingSource
        Me.BilgiSonDataGridView.Visible = True
        Me.BilgiSonDataGridView.AllowUserToAddRows = False
        Me.BilgiSonDataGridView.Location = New System.Drawing.Point(1100, 160)
        Me.BilgiSonDataGridView.Name = "BilgiSonDataGridView"
        Me.BilgiSonDataGridView.Size = New System.Drawing.Size(60, 40)
        '
        'SilinenOgretmenlerDataGridView
        '
        Me.SilinenOgretmenlerDataGridView.DataSource = Me.SilinenOgretmenlerBindingSource
        Me.SilinenOgretmenlerDataGridView.Visible = True
        Me.SilinenOgretmenlerDataGridView.AllowUserToAddRows = False
        Me.SilinenOgretmenlerDataGridView.Location = New System.Drawing.Point(1100, 210)
        Me.SilinenOgretmenlerDataGridView.Name = "SilinenOgretmenlerDataGridView"
        Me.SilinenOgretmenlerDataGridView.Size = New System.Drawing.Size(60, 40)
        '
        'SilinenOgrencilerDataGridView
        '
        Me.SilinenOgrencilerDataGridView.DataSource = Me.SilinenOgrencilerBindingSource
        Me.SilinenOgrencilerDataGridView.Visible = True
        Me.SilinenOgrencilerDataGridView.AllowUserToAddRows = False
        Me.SilinenOgrencilerDataGridView.Location = New System.Drawing.Point(1100, 260)
        Me.SilinenOgrencilerDataGridView.Name = "SilinenOgrencilerDataGridView"
        Me.SilinenOgrencilerDataGridView.Size = New System.Drawing.Size(60, 40)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1032, 618)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label207)
        Me.TabPage1.Controls.Add(Me.PictureBox67)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label72)
        Me.TabPage1.Controls.Add(Me.Label73)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.Label240)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Controls.Add(Me.Label144)
        Me.TabPage1.Controls.Add(Me.Label145)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label84)
        Me.TabPage1.Controls.Add(Me.Label85)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.Label101)
        Me.TabPage1.Controls.Add(Me.Label108)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.NumericUpDown2)
        Me.TabPage1.Controls.Add(Me.Label88)
        Me.TabPage1.Controls.Add(Me.Label89)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.NumericUpDown3)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.PictureBox22)
        Me.TabPage1.Controls.Add(Me.Label219)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label204)
        Me.TabPage1.Controls.Add(Me.PictureBox48)
        Me.TabPage1.Controls.Add(Me.Label241)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.Label103)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.Label242)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Label100)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Label243)
        Me.TabPage1.Controls.Add(Me.TextBox19)
        Me.TabPage1.Controls.Add(Me.Label135)
        Me.TabPage1.Controls.Add(Me.Label117)
        Me.TabPage1.Controls.Add(Me.Label244)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.Label104)
        Me.TabPage1.Controls.Add(Me.Label111)
        Me.TabPage1.Controls.Add(Me.Label245)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.Label105)
        Me.TabPage1.Controls.Add(Me.Label115)
        Me.TabPage1.Controls.Add(Me.Label246)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.Label122)
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.Label205)
        Me.TabPage1.Controls.Add(Me.PictureBox52)
        Me.TabPage1.Controls.Add(Me.Label247)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.Label120)
        Me.TabPage1.Controls.Add(Me.Label118)
        Me.TabPage1.Controls.Add(Me.Label248)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.Label121)
        Me.TabPage1.Controls.Add(Me.Label114)
        Me.TabPage1.Controls.Add(Me.Label249)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.Label102)
        Me.TabPage1.Controls.Add(Me.Label110)
        Me.TabPage1.Controls.Add(Me.Label250)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.Label99)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Controls.Add(Me.Label251)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.Label123)
        Me.TabPage1.Controls.Add(Me.Label112)
        Me.TabPage1.Controls.Add(Me.Label252)
        Me.TabPage1.Controls.Add(Me.TextBox22)
        Me.TabPage1.Controls.Add(Me.Label146)
        Me.TabPage1.Controls.Add(Me.Label147)
        Me.TabPage1.Controls.Add(Me.Label253)
        Me.TabPage1.Controls.Add(Me.TextBox23)
        Me.TabPage1.Controls.Add(Me.Label149)
        Me.TabPage1.Controls.Add(Me.Label150)
        Me.TabPage1.Controls.Add(Me.Label254)
        Me.TabPage1.Controls.Add(Me.TextBox24)
        Me.TabPage1.Controls.Add(Me.Label152)
        Me.TabPage1.Controls.Add(Me.Label153)
        Me.TabPage1.Controls.Add(Me.Label206)
        Me.TabPage1.Controls.Add(Me.PictureBox59)
        Me.TabPage1.Controls.Add(Me.Label215)
        Me.TabPage1.Controls.Add(Me.Label216)
        Me.TabPage1.Controls.Add(Me.Label239)
        Me.TabPage1.Controls.Add(Me.Label279)
        Me.TabPage1.Controls.Add(Me.Label208)
        Me.TabPage1.Controls.Add(Me.PictureBox71)
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Controls.Add(Me.Label161)
        Me.TabPage1.Controls.Add(Me.Label160)
        Me.TabPage1.Controls.Add(Me.Label159)
        Me.TabPage1.Controls.Add(Me.Label158)
        Me.TabPage1.Controls.Add(Me.Label157)
        Me.TabPage1.Controls.Add(Me.Label156)
        Me.TabPage1.Controls.Add(Me.Label155)
        Me.TabPage1.Controls.Add(Me.Label203)
        Me.TabPage1.Controls.Add(Me.Label202)
        Me.TabPage1.Controls.Add(Me.Label201)
        Me.TabPage1.Controls.Add(Me.Label200)
        Me.TabPage1.Controls.Add(Me.Label199)
        Me.TabPage1.Controls.Add(Me.Label198)
        Me.TabPage1.Controls.Add(Me.Label197)
        Me.TabPage1.Controls.Add(Me.Label196)
        Me.TabPage1.Controls.Add(Me.Label195)
        Me.TabPage1.Controls.Add(Me.Label194)
        Me.TabPage1.Controls.Add(Me.Label193)
        Me.TabPage1.Controls.Add(Me.Label192)
        Me.TabPage1.Controls.Add(Me.Label191)
        Me.TabPage1.Controls.Add(Me.Label190)
        Me.TabPage1.Controls.Add(Me.Label189)
        Me.TabPage1.Controls.Add(Me.Label188)
        Me.TabPage1.Controls.Add(Me.Label187)
        Me.TabPage1.Controls.Add(Me.Label186)
        Me.TabPage1.Controls.Add(Me.Label185)
        Me.TabPage1.Controls.Add(Me.Label184)
        Me.TabPage1.Controls.Add(Me.Label182)
        Me.TabPage1.Controls.Add(Me.Label181)
        Me.TabPage1.Controls.Add(Me.Label180)
        Me.TabPage1.Controls.Add(Me.Label179)
        Me.TabPage1.Controls.Add(Me.Label178)
        Me.TabPage1.Controls.Add(Me.Label177)
        Me.TabPage1.Controls.Add(Me.Label176)
        Me.TabPage1.Controls.Add(Me.Label175)
        Me.TabPage1.Controls.Add(Me.Label174)
        Me.TabPage1.Controls.Add(Me.Label173)
        Me.TabPage1.Controls.Add(Me.Label172)
        Me.TabPage1.Controls.Add(Me.Label171)
        Me.TabPage1.Controls.Add(Me.Label170)
        Me.TabPage1.Controls.Add(Me.Label169)
        Me.TabPage1.Controls.Add(Me.Label168)
        Me.TabPage1.Controls.Add(Me.Label167)
        Me.TabPage1.Controls.Add(Me.Label166)
        Me.TabPage1.Controls.Add(Me.Label165)
        Me.TabPage1.Controls.Add(Me.Label164)
        Me.TabPage1.Controls.Add(Me.Label163)
        Me.TabPage1.Controls.Add(Me.Label220)
        Me.TabPage1.Controls.Add(Me.Label221)
        Me.TabPage1.Controls.Add(Me.Label217)
        Me.TabPage1.Controls.Add(Me.Label218)
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.UseVisualStyleBackColor = False
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Ogrenci Kaydi"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.PictureBox31)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.Label97)
        Me.TabPage2.Controls.Add(Me.Label91)
        Me.TabPage2.Controls.Add(Me.PictureBox35)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.Label80)
        Me.TabPage2.Controls.Add(Me.ComboBox4)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.ComboBox3)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.TextBox28)
        Me.TabPage2.Controls.Add(Me.Label92)
        Me.TabPage2.Controls.Add(Me.ComboBox6)
        Me.TabPage2.Controls.Add(Me.Label93)
        Me.TabPage2.Controls.Add(Me.TextBox27)
        Me.TabPage2.Controls.Add(Me.Label94)
        Me.TabPage2.Controls.Add(Me.ComboBox5)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.PictureBox40)
        Me.TabPage2.Controls.Add(Me.Label227)
        Me.TabPage2.Controls.Add(Me.Label228)
        Me.TabPage2.Controls.Add(Me.Label238)
        Me.TabPage2.Controls.Add(Me.Label113)
        Me.TabPage2.Controls.Add(Me.PictureBox21)
        Me.TabPage2.Controls.Add(Me.Label95)
        Me.TabPage2.Controls.Add(Me.Label96)
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Controls.Add(Me.DataGridView4)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.PictureBox98)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label230)
        Me.TabPage2.Controls.Add(Me.Label229)
        Me.TabPage2.Controls.Add(Me.Label231)
        Me.TabPage2.Controls.Add(Me.Label232)
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.UseVisualStyleBackColor = False
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Ogretmen Kaydi"
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label207.Location = New System.Drawing.Point(12, 7)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(312, 19)
        Me.Label207.Text = "Ogrenci Bilgileri"
        '
        'PictureBox67
        '
        Me.PictureBox67.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox67.TabStop = False
        Me.PictureBox67.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(320, 21)
        '
        'Label2
        '
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Ogrenci No"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(146, 34)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label68.Visible = False
        Me.Label68.Location = New System.Drawing.Point(129, 36)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.Text = ">"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.Visible = False
        Me.Label69.Location = New System.Drawing.Point(298, 36)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.Text = "<"
        '
        'Label3
        '
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Adi"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(146, 60)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Visible = False
        Me.Label72.Location = New System.Drawing.Point(129, 62)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 16)
        Me.Label72.Text = ">"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label73.Visible = False
        Me.Label73.Location = New System.Drawing.Point(298, 62)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 16)
        Me.Label73.Text = "<"
        '
        'Label4
        '
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Soyadi"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(146, 86)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label70.Visible = False
        Me.Label70.Location = New System.Drawing.Point(129, 88)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(16, 16)
        Me.Label70.Text = ">"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label71.Visible = False
        Me.Label71.Location = New System.Drawing.Point(298, 88)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 16)
        Me.Label71.Text = "<"
        '
        'Label240
        '
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label240.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label240.Location = New System.Drawing.Point(8, 112)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(120, 20)
        Me.Label240.Text = "Okulu"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(146, 112)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(150, 20)
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label144.Visible = False
        Me.Label144.Location = New System.Drawing.Point(129, 114)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(16, 16)
        Me.Label144.Text = ">"
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label145.Visible = False
        Me.Label145.Location = New System.Drawing.Point(298, 114)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(16, 16)
        Me.Label145.Text = "<"
        '
        'Label7
        '
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Text = "Sinifi"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(146, 138)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 20)
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label84.Visible = False
        Me.Label84.Location = New System.Drawing.Point(129, 140)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.Text = ">"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Visible = False
        Me.Label85.Location = New System.Drawing.Point(298, 140)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.Text = "<"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(300, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 24)
        Me.Label1.Text = "+"
        '
        'Label8
        '
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Text = "Dogum Tarihi"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(146, 164)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.Visible = False
        Me.Label101.Location = New System.Drawing.Point(129, 166)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 16)
        Me.Label101.Text = ">"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label108.Visible = False
        Me.Label108.Location = New System.Drawing.Point(298, 166)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 16)
        Me.Label108.Text = "<"
        '
        'Label56
        '
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(8, 190)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(120, 20)
        Me.Label56.Text = "Ders Hakki"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(146, 190)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(150, 20)
        '
        'Label57
        '
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(8, 216)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 20)
        Me.Label57.Text = "Ileri Tarih Ders Siniri"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(146, 216)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(150, 20)
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label88.Visible = False
        Me.Label88.Location = New System.Drawing.Point(129, 218)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(16, 16)
        Me.Label88.Text = ">"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label89.Visible = False
        Me.Label89.Location = New System.Drawing.Point(298, 218)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 16)
        Me.Label89.Text = "<"
        '
        'Label58
        '
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(8, 242)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 20)
        Me.Label58.Text = "Grup Ders Hakki"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown3.Location = New System.Drawing.Point(146, 242)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(150, 20)
        '
        'Label59
        '
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(8, 268)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(120, 20)
        Me.Label59.Text = "Cinsiyeti"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(146, 268)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(60, 20)
        Me.RadioButton1.Text = "Kiz"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(210, 268)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(70, 20)
        Me.RadioButton2.Text = "Erkek"
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Location = New System.Drawing.Point(8, 298)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(100, 120)
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label219.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label219.Location = New System.Drawing.Point(116, 298)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(120, 24)
        Me.Label219.Text = "Fotograf Sec"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(116, 394)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(212, 24)
        Me.Label5.Text = "Son Kaydedilen Ogrenci"
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label204.Location = New System.Drawing.Point(344, 7)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(312, 19)
        Me.Label204.Text = "Veli Bilgileri"
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabStop = False
        Me.PictureBox48.Location = New System.Drawing.Point(340, 6)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(320, 21)
        '
        'Label241
        '
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label241.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label241.Location = New System.Drawing.Point(340, 34)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(120, 20)
        Me.Label241.Text = "Anne Adi"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(478, 34)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(150, 20)
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label103.Visible = False
        Me.Label103.Location = New System.Drawing.Point(461, 36)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 16)
        Me.Label103.Text = ">"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label107.Visible = False
        Me.Label107.Location = New System.Drawing.Point(630, 36)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 16)
        Me.Label107.Text = "<"
        '
        'Label242
        '
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label242.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label242.Location = New System.Drawing.Point(340, 60)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(120, 20)
        Me.Label242.Text = "Anne Meslegi"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(478, 60)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(150, 20)
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label100.Visible = False
        Me.Label100.Location = New System.Drawing.Point(461, 62)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 16)
        Me.Label100.Text = ">"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Visible = False
        Me.Label106.Location = New System.Drawing.Point(630, 62)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 16)
        Me.Label106.Text = "<"
        '
        'Label243
        '
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label243.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label243.Location = New System.Drawing.Point(340, 86)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(120, 20)
        Me.Label243.Text = "Anne TC No"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(478, 86)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 20)
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label135.Visible = False
        Me.Label135.Location = New System.Drawing.Point(461, 88)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(16, 16)
        Me.Label135.Text = ">"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label117.Visible = False
        Me.Label117.Location = New System.Drawing.Point(630, 88)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(16, 16)
        Me.Label117.Text = "<"
        '
        'Label244
        '
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label244.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label244.Location = New System.Drawing.Point(340, 112)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(120, 20)
        Me.Label244.Text = "Baba Adi"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(478, 112)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(150, 20)
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label104.Visible = False
        Me.Label104.Location = New System.Drawing.Point(461, 114)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 16)
        Me.Label104.Text = ">"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Visible = False
        Me.Label111.Location = New System.Drawing.Point(630, 114)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 16)
        Me.Label111.Text = "<"
        '
        'Label245
        '
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label245.Location = New System.Drawing.Point(340, 138)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(120, 20)
        Me.Label245.Text = "Baba Meslegi"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(478, 138)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(150, 20)
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label105.Visible = False
        Me.Label105.Location = New System.Drawing.Point(461, 140)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 16)
        Me.Label105.Text = ">"
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label115.Visible = False
        Me.Label115.Location = New System.Drawing.Point(630, 140)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(16, 16)
        Me.Label115.Text = "<"
        '
        'Label246
        '
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label246.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label246.Location = New System.Drawing.Point(340, 164)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(120, 20)
        Me.Label246.Text = "Baba TC No"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(478, 164)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(150, 20)
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label122.Visible = False
        Me.Label122.Location = New System.Drawing.Point(461, 166)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(16, 16)
        Me.Label122.Text = ">"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label116.Visible = False
        Me.Label116.Location = New System.Drawing.Point(630, 166)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 16)
        Me.Label116.Text = "<"
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.Location = New System.Drawing.Point(344, 195)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(312, 19)
        Me.Label205.Text = "Iletisim Bilgileri"
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabStop = False
        Me.PictureBox52.Location = New System.Drawing.Point(340, 194)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(320, 21)
        '
        'Label247
        '
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label247.Location = New System.Drawing.Point(340, 222)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(120, 20)
        Me.Label247.Text = "Ogrenci TC No"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(478, 222)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(150, 20)
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label120.Visible = False
        Me.Label120.Location = New System.Drawing.Point(461, 224)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 16)
        Me.Label120.Text = ">"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label118.Visible = False
        Me.Label118.Location = New System.Drawing.Point(630, 224)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(16, 16)
        Me.Label118.Text = "<"
        '
        'Label248
        '
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label248.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label248.Location = New System.Drawing.Point(340, 248)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(120, 20)
        Me.Label248.Text = "Ev Telefonu"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(478, 248)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 20)
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label121.Visible = False
        Me.Label121.Location = New System.Drawing.Point(461, 250)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 16)
        Me.Label121.Text = ">"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label114.Visible = False
        Me.Label114.Location = New System.Drawing.Point(630, 250)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(16, 16)
        Me.Label114.Text = "<"
        '
        'Label249
        '
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label249.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label249.Location = New System.Drawing.Point(340, 274)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(120, 20)
        Me.Label249.Text = "Ogrenci Cep"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(478, 274)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(150, 20)
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label102.Visible = False
        Me.Label102.Location = New System.Drawing.Point(461, 276)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 16)
        Me.Label102.Text = ">"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Visible = False
        Me.Label110.Location = New System.Drawing.Point(630, 276)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 16)
        Me.Label110.Text = "<"
        '
        'Label250
        '
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label250.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label250.Location = New System.Drawing.Point(340, 300)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(120, 20)
        Me.Label250.Text = "Veli Cep"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(478, 300)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(150, 20)
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Visible = False
        Me.Label99.Location = New System.Drawing.Point(461, 302)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 16)
        Me.Label99.Text = ">"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Visible = False
        Me.Label109.Location = New System.Drawing.Point(630, 302)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 16)
        Me.Label109.Text = "<"
        '
        'Label251
        '
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label251.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label251.Location = New System.Drawing.Point(340, 326)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(120, 20)
        Me.Label251.Text = "Adres"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(478, 326)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 20)
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.Visible = False
        Me.Label123.Location = New System.Drawing.Point(461, 328)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(16, 16)
        Me.Label123.Text = ">"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.Visible = False
        Me.Label112.Location = New System.Drawing.Point(630, 328)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 16)
        Me.Label112.Text = "<"
        '
        'Label252
        '
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label252.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label252.Location = New System.Drawing.Point(340, 352)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(120, 20)
        Me.Label252.Text = "E-Posta"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(478, 352)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(150, 20)
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label146.Visible = False
        Me.Label146.Location = New System.Drawing.Point(461, 354)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 16)
        Me.Label146.Text = ">"
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label147.Visible = False
        Me.Label147.Location = New System.Drawing.Point(630, 354)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 16)
        Me.Label147.Text = "<"
        '
        'Label253
        '
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label253.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label253.Location = New System.Drawing.Point(340, 378)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(120, 20)
        Me.Label253.Text = "E-Posta 2"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(478, 378)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(150, 20)
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label149.Visible = False
        Me.Label149.Location = New System.Drawing.Point(461, 380)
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
        Me.Label150.Location = New System.Drawing.Point(630, 380)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 16)
        Me.Label150.Text = "<"
        '
        'Label254
        '
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label254.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label254.Location = New System.Drawing.Point(340, 404)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(120, 20)
        Me.Label254.Text = "Notumuz"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(478, 404)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(150, 20)
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label152.Visible = False
        Me.Label152.Location = New System.Drawing.Point(461, 406)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(16, 16)
        Me.Label152.Text = ">"
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label153.Visible = False
        Me.Label153.Location = New System.Drawing.Point(630, 406)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.Text = "<"
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label206.Location = New System.Drawing.Point(344, 435)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(312, 19)
        Me.Label206.Text = "Islemler"
        '
        'PictureBox59
        '
        Me.PictureBox59.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabStop = False
        Me.PictureBox59.Location = New System.Drawing.Point(340, 434)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(320, 21)
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label215.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label215.Location = New System.Drawing.Point(346, 462)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(150, 24)
        Me.Label215.Text = "Ogrenciyi Kaydet"
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label216.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label216.Location = New System.Drawing.Point(504, 462)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(150, 24)
        Me.Label216.Text = "Temizle"
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label239.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label239.Location = New System.Drawing.Point(346, 492)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(150, 24)
        Me.Label239.Text = "Yardim Videosu"
        '
        'Label279 (Excel'den ogrenci alma, Form35)
        '
        Me.Label279.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label279.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label279.Location = New System.Drawing.Point(504, 492)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(150, 24)
        Me.Label279.Text = "Excel'den Ogrenci Al"
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label208.Location = New System.Drawing.Point(676, 7)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(332, 19)
        Me.Label208.Text = "Bos / Dolu Saatler"
        '
        'PictureBox71
        '
        Me.PictureBox71.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox71.TabStop = False
        Me.PictureBox71.Location = New System.Drawing.Point(672, 6)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(340, 21)
        '
        'DataGridView2
        '
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewImageColumn2, Me.DataGridViewImageColumn3, Me.DataGridViewImageColumn4, Me.DataGridViewImageColumn5, Me.DataGridViewImageColumn6, Me.DataGridViewImageColumn7})
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 22
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView2.DefaultCellStyle.NullValue = Nothing
        Me.DataGridView2.Location = New System.Drawing.Point(734, 56)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(213, 443)
        Me.DataGridViewImageColumn1.Width = 30
        Me.DataGridViewImageColumn2.Width = 30
        Me.DataGridViewImageColumn3.Width = 30
        Me.DataGridViewImageColumn4.Width = 30
        Me.DataGridViewImageColumn5.Width = 30
        Me.DataGridViewImageColumn6.Width = 30
        Me.DataGridViewImageColumn7.Width = 30
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.White
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label161.Location = New System.Drawing.Point(735, 34)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(30, 21)
        Me.Label161.Text = "Pzt"
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.White
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label160.Location = New System.Drawing.Point(765, 34)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(30, 21)
        Me.Label160.Text = "Sal"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.White
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label159.Location = New System.Drawing.Point(795, 34)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(30, 21)
        Me.Label159.Text = "Car"
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.White
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label158.Location = New System.Drawing.Point(825, 34)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(30, 21)
        Me.Label158.Text = "Per"
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label157.Location = New System.Drawing.Point(855, 34)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(30, 21)
        Me.Label157.Text = "Cum"
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label156.Location = New System.Drawing.Point(885, 34)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(30, 21)
        Me.Label156.Text = "Cmt"
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label155.Location = New System.Drawing.Point(915, 34)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(30, 21)
        Me.Label155.Text = "Paz"
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.White
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label203.Visible = False
        Me.Label203.Location = New System.Drawing.Point(684, 57)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(48, 21)
        Me.Label203.Text = ""
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.White
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label202.Visible = False
        Me.Label202.Location = New System.Drawing.Point(684, 79)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(48, 21)
        Me.Label202.Text = ""
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.White
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label201.Visible = False
        Me.Label201.Location = New System.Drawing.Point(684, 101)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(48, 21)
        Me.Label201.Text = ""
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.White
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label200.Visible = False
        Me.Label200.Location = New System.Drawing.Point(684, 123)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(48, 21)
        Me.Label200.Text = ""
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.White
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label199.Visible = False
        Me.Label199.Location = New System.Drawing.Point(684, 145)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(48, 21)
        Me.Label199.Text = ""
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.White
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label198.Visible = False
        Me.Label198.Location = New System.Drawing.Point(684, 167)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(48, 21)
        Me.Label198.Text = ""
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.White
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label197.Visible = False
        Me.Label197.Location = New System.Drawing.Point(684, 189)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(48, 21)
        Me.Label197.Text = ""
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.White
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label196.Visible = False
        Me.Label196.Location = New System.Drawing.Point(684, 211)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(48, 21)
        Me.Label196.Text = ""
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label195.Visible = False
        Me.Label195.Location = New System.Drawing.Point(684, 233)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(48, 21)
        Me.Label195.Text = ""
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.White
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label194.Visible = False
        Me.Label194.Location = New System.Drawing.Point(684, 255)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(48, 21)
        Me.Label194.Text = ""
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label193.Visible = False
        Me.Label193.Location = New System.Drawing.Point(684, 277)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(48, 21)
        Me.Label193.Text = ""
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.White
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label192.Visible = False
        Me.Label192.Location = New System.Drawing.Point(684, 299)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(48, 21)
        Me.Label192.Text = ""
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label191.Visible = False
        Me.Label191.Location = New System.Drawing.Point(684, 321)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(48, 21)
        Me.Label191.Text = ""
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.White
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label190.Visible = False
        Me.Label190.Location = New System.Drawing.Point(684, 343)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(48, 21)
        Me.Label190.Text = ""
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label189.Visible = False
        Me.Label189.Location = New System.Drawing.Point(684, 365)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(48, 21)
        Me.Label189.Text = ""
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.White
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label188.Visible = False
        Me.Label188.Location = New System.Drawing.Point(684, 387)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(48, 21)
        Me.Label188.Text = ""
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.White
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label187.Visible = False
        Me.Label187.Location = New System.Drawing.Point(684, 409)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(48, 21)
        Me.Label187.Text = ""
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.White
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label186.Visible = False
        Me.Label186.Location = New System.Drawing.Point(684, 431)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(48, 21)
        Me.Label186.Text = ""
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.White
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label185.Visible = False
        Me.Label185.Location = New System.Drawing.Point(684, 453)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(48, 21)
        Me.Label185.Text = ""
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.White
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label184.Visible = False
        Me.Label184.Location = New System.Drawing.Point(684, 475)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(48, 21)
        Me.Label184.Text = ""
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.White
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label182.Visible = False
        Me.Label182.Location = New System.Drawing.Point(949, 57)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(48, 21)
        Me.Label182.Text = ""
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.White
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label181.Visible = False
        Me.Label181.Location = New System.Drawing.Point(949, 79)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(48, 21)
        Me.Label181.Text = ""
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.White
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label180.Visible = False
        Me.Label180.Location = New System.Drawing.Point(949, 101)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(48, 21)
        Me.Label180.Text = ""
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.White
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label179.Visible = False
        Me.Label179.Location = New System.Drawing.Point(949, 123)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(48, 21)
        Me.Label179.Text = ""
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.White
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label178.Visible = False
        Me.Label178.Location = New System.Drawing.Point(949, 145)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(48, 21)
        Me.Label178.Text = ""
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.White
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label177.Visible = False
        Me.Label177.Location = New System.Drawing.Point(949, 167)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(48, 21)
        Me.Label177.Text = ""
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.White
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label176.Visible = False
        Me.Label176.Location = New System.Drawing.Point(949, 189)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(48, 21)
        Me.Label176.Text = ""
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.White
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label175.Visible = False
        Me.Label175.Location = New System.Drawing.Point(949, 211)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(48, 21)
        Me.Label175.Text = ""
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.White
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label174.Visible = False
        Me.Label174.Location = New System.Drawing.Point(949, 233)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(48, 21)
        Me.Label174.Text = ""
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.White
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label173.Visible = False
        Me.Label173.Location = New System.Drawing.Point(949, 255)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(48, 21)
        Me.Label173.Text = ""
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label172.Visible = False
        Me.Label172.Location = New System.Drawing.Point(949, 277)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(48, 21)
        Me.Label172.Text = ""
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.White
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label171.Visible = False
        Me.Label171.Location = New System.Drawing.Point(949, 299)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(48, 21)
        Me.Label171.Text = ""
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label170.Visible = False
        Me.Label170.Location = New System.Drawing.Point(949, 321)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(48, 21)
        Me.Label170.Text = ""
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.White
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label169.Visible = False
        Me.Label169.Location = New System.Drawing.Point(949, 343)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(48, 21)
        Me.Label169.Text = ""
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.White
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label168.Visible = False
        Me.Label168.Location = New System.Drawing.Point(949, 365)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(48, 21)
        Me.Label168.Text = ""
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label167.Visible = False
        Me.Label167.Location = New System.Drawing.Point(949, 387)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(48, 21)
        Me.Label167.Text = ""
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.White
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label166.Visible = False
        Me.Label166.Location = New System.Drawing.Point(949, 409)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(48, 21)
        Me.Label166.Text = ""
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.White
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label165.Visible = False
        Me.Label165.Location = New System.Drawing.Point(949, 431)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(48, 21)
        Me.Label165.Text = ""
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label164.Visible = False
        Me.Label164.Location = New System.Drawing.Point(949, 453)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(48, 21)
        Me.Label164.Text = ""
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.White
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label163.Visible = False
        Me.Label163.Location = New System.Drawing.Point(949, 475)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(48, 21)
        Me.Label163.Text = ""
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label220.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label220.Location = New System.Drawing.Point(684, 508)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(160, 24)
        Me.Label220.Text = "Tumunu Bos Yap"
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label221.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label221.Location = New System.Drawing.Point(852, 508)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(160, 24)
        Me.Label221.Text = "Tumunu Dolu Yap"
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label217.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label217.Location = New System.Drawing.Point(684, 538)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(160, 24)
        Me.Label217.Text = "Plani Kaydet"
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label218.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label218.Location = New System.Drawing.Point(852, 538)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(160, 24)
        Me.Label218.Text = "Plan Yukle"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Location = New System.Drawing.Point(12, 7)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(312, 19)
        Me.Label66.Text = "Ogretmen Bilgileri"
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(320, 21)
        '
        'Label60
        '
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(8, 34)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(120, 20)
        Me.Label60.Text = "Ogretmen Kodu"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(146, 34)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label74.Visible = False
        Me.Label74.Location = New System.Drawing.Point(129, 36)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 16)
        Me.Label74.Text = ">"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label75.Visible = False
        Me.Label75.Location = New System.Drawing.Point(298, 36)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 16)
        Me.Label75.Text = "<"
        '
        'Label61
        '
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(8, 60)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 20)
        Me.Label61.Text = "Adi"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(146, 60)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label76.Visible = False
        Me.Label76.Location = New System.Drawing.Point(129, 62)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 16)
        Me.Label76.Text = ">"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label77.Visible = False
        Me.Label77.Location = New System.Drawing.Point(298, 62)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.Text = "<"
        '
        'Label62
        '
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(8, 86)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 20)
        Me.Label62.Text = "Soyadi"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(146, 86)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 20)
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label78.Visible = False
        Me.Label78.Location = New System.Drawing.Point(129, 88)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 16)
        Me.Label78.Text = ">"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Visible = False
        Me.Label79.Location = New System.Drawing.Point(298, 88)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 16)
        Me.Label79.Text = "<"
        '
        'Label65
        '
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(8, 112)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(120, 20)
        Me.Label65.Text = "Cep Telefonu"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(146, 112)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(150, 20)
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label64.Visible = False
        Me.Label64.Location = New System.Drawing.Point(129, 114)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(16, 16)
        Me.Label64.Text = ">"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label97.Visible = False
        Me.Label97.Location = New System.Drawing.Point(298, 114)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 16)
        Me.Label97.Text = "<"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.Location = New System.Drawing.Point(12, 143)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(312, 19)
        Me.Label91.Text = "Ucretler (TL , Kurus)"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Location = New System.Drawing.Point(8, 142)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(320, 21)
        '
        'Label67
        '
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(8, 170)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(138, 20)
        Me.Label67.Text = "Birebir: Kuruma Gelen"
        '
        'TextBox8
        '
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox8.Location = New System.Drawing.Point(150, 170)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(90, 20)
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(241, 170)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(10, 20)
        Me.Label80.Text = ","
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox4.Location = New System.Drawing.Point(252, 170)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(50, 21)
        '
        'Label81
        '
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(8, 196)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(138, 20)
        Me.Label81.Text = "Birebir: Ogretmene"
        '
        'TextBox7
        '
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox7.Location = New System.Drawing.Point(150, 196)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(90, 20)
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(241, 196)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(10, 20)
        Me.Label82.Text = ","
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox3.Location = New System.Drawing.Point(252, 196)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(50, 21)
        '
        'Label83
        '
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(8, 222)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(138, 20)
        Me.Label83.Text = "Grup: Kuruma Gelen"
        '
        'TextBox28
        '
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox28.Location = New System.Drawing.Point(150, 222)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(90, 20)
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(241, 222)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(10, 20)
        Me.Label92.Text = ","
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox6.Location = New System.Drawing.Point(252, 222)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(50, 21)
        '
        'Label93
        '
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(8, 248)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(138, 20)
        Me.Label93.Text = "Grup: Ogretmene"
        '
        'TextBox27
        '
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox27.Location = New System.Drawing.Point(150, 248)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(90, 20)
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(241, 248)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(10, 20)
        Me.Label94.Text = ","
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox5.Location = New System.Drawing.Point(252, 248)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(50, 21)
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label119.Location = New System.Drawing.Point(12, 279)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(312, 19)
        Me.Label119.Text = "Islemler"
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabStop = False
        Me.PictureBox40.Location = New System.Drawing.Point(8, 278)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(320, 21)
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label227.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label227.Location = New System.Drawing.Point(14, 306)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(150, 24)
        Me.Label227.Text = "Ogretmeni Kaydet"
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label228.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label228.Location = New System.Drawing.Point(172, 306)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(150, 24)
        Me.Label228.Text = "Temizle"
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label238.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label238.Location = New System.Drawing.Point(14, 336)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(150, 24)
        Me.Label238.Text = "Yardim Videosu"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label113.Location = New System.Drawing.Point(344, 7)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(312, 19)
        Me.Label113.Text = "Ana Brans / Yan Branslar"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Location = New System.Drawing.Point(340, 6)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(320, 21)
        '
        'Label95
        '
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(340, 32)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(155, 20)
        Me.Label95.Text = "Ana Brans (1 tane)"
        '
        'Label96
        '
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label96.Location = New System.Drawing.Point(505, 32)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(155, 20)
        Me.Label96.Text = "Yan Branslar"
        '
        'DataGridView3
        '
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.ColumnHeadersVisible = False
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Location = New System.Drawing.Point(340, 54)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(155, 400)
        Me.DataGridViewCheckBoxColumn1.Width = 24
        Me.DataGridViewTextBoxColumn1.Width = 128
        '
        'DataGridView4
        '
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.ColumnHeadersVisible = False
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.Location = New System.Drawing.Point(505, 54)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(155, 400)
        Me.DataGridViewCheckBoxColumn2.Width = 24
        Me.DataGridViewTextBoxColumn2.Width = 128
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(340, 460)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 24)
        Me.Label6.Text = "Brans Ekle"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label98.Location = New System.Drawing.Point(676, 7)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(332, 19)
        Me.Label98.Text = "Bos / Dolu Saatler"
        '
        'PictureBox98
        '
        Me.PictureBox98.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox98.TabStop = False
        Me.PictureBox98.Location = New System.Drawing.Point(672, 6)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(340, 21)
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Pazartesi, Me.Sali, Me.Carsamba, Me.Persembe, Me.Cuma, Me.Cumartesi, Me.Pazar})
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 22
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView1.DefaultCellStyle.NullValue = Nothing
        Me.DataGridView1.Location = New System.Drawing.Point(734, 56)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(213, 443)
        Me.Pazartesi.Width = 30
        Me.Sali.Width = 30
        Me.Carsamba.Width = 30
        Me.Persembe.Width = 30
        Me.Cuma.Width = 30
        Me.Cumartesi.Width = 30
        Me.Pazar.Width = 30
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Location = New System.Drawing.Point(735, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 21)
        Me.Label9.Text = "Pzt"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Location = New System.Drawing.Point(765, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 21)
        Me.Label10.Text = "Sal"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Location = New System.Drawing.Point(795, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 21)
        Me.Label11.Text = "Car"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Location = New System.Drawing.Point(825, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 21)
        Me.Label12.Text = "Per"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Location = New System.Drawing.Point(855, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 21)
        Me.Label13.Text = "Cum"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Location = New System.Drawing.Point(885, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 21)
        Me.Label14.Text = "Cmt"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Location = New System.Drawing.Point(915, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 21)
        Me.Label15.Text = "Paz"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        Me.Label16.Location = New System.Drawing.Point(684, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 21)
        Me.Label16.Text = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Visible = False
        Me.Label17.Location = New System.Drawing.Point(684, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 21)
        Me.Label17.Text = ""
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        Me.Label18.Location = New System.Drawing.Point(684, 101)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 21)
        Me.Label18.Text = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        Me.Label19.Location = New System.Drawing.Point(684, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 21)
        Me.Label19.Text = ""
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.Visible = False
        Me.Label20.Location = New System.Drawing.Point(684, 145)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 21)
        Me.Label20.Text = ""
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Visible = False
        Me.Label21.Location = New System.Drawing.Point(684, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 21)
        Me.Label21.Text = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Visible = False
        Me.Label22.Location = New System.Drawing.Point(684, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 21)
        Me.Label22.Text = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Visible = False
        Me.Label23.Location = New System.Drawing.Point(684, 211)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 21)
        Me.Label23.Text = ""
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Visible = False
        Me.Label24.Location = New System.Drawing.Point(684, 233)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 21)
        Me.Label24.Text = ""
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Visible = False
        Me.Label25.Location = New System.Drawing.Point(684, 255)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 21)
        Me.Label25.Text = ""
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Visible = False
        Me.Label26.Location = New System.Drawing.Point(684, 277)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 21)
        Me.Label26.Text = ""
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.Visible = False
        Me.Label27.Location = New System.Drawing.Point(684, 299)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 21)
        Me.Label27.Text = ""
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.Visible = False
        Me.Label28.Location = New System.Drawing.Point(684, 321)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 21)
        Me.Label28.Text = ""
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.Visible = False
        Me.Label29.Location = New System.Drawing.Point(684, 343)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 21)
        Me.Label29.Text = ""
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Visible = False
        Me.Label30.Location = New System.Drawing.Point(684, 365)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 21)
        Me.Label30.Text = ""
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.Visible = False
        Me.Label31.Location = New System.Drawing.Point(684, 387)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 21)
        Me.Label31.Text = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.Visible = False
        Me.Label32.Location = New System.Drawing.Point(684, 409)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 21)
        Me.Label32.Text = ""
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.Visible = False
        Me.Label33.Location = New System.Drawing.Point(684, 431)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 21)
        Me.Label33.Text = ""
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.Visible = False
        Me.Label34.Location = New System.Drawing.Point(684, 453)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 21)
        Me.Label34.Text = ""
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Visible = False
        Me.Label35.Location = New System.Drawing.Point(684, 475)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 21)
        Me.Label35.Text = ""
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.Visible = False
        Me.Label55.Location = New System.Drawing.Point(949, 57)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(48, 21)
        Me.Label55.Text = ""
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.Visible = False
        Me.Label54.Location = New System.Drawing.Point(949, 79)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 21)
        Me.Label54.Text = ""
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.Visible = False
        Me.Label53.Location = New System.Drawing.Point(949, 101)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 21)
        Me.Label53.Text = ""
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.Visible = False
        Me.Label52.Location = New System.Drawing.Point(949, 123)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 21)
        Me.Label52.Text = ""
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label51.Visible = False
        Me.Label51.Location = New System.Drawing.Point(949, 145)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 21)
        Me.Label51.Text = ""
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.Visible = False
        Me.Label50.Location = New System.Drawing.Point(949, 167)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 21)
        Me.Label50.Text = ""
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label49.Visible = False
        Me.Label49.Location = New System.Drawing.Point(949, 189)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 21)
        Me.Label49.Text = ""
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.Visible = False
        Me.Label48.Location = New System.Drawing.Point(949, 211)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 21)
        Me.Label48.Text = ""
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.Visible = False
        Me.Label47.Location = New System.Drawing.Point(949, 233)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 21)
        Me.Label47.Text = ""
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.Visible = False
        Me.Label46.Location = New System.Drawing.Point(949, 255)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 21)
        Me.Label46.Text = ""
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.Visible = False
        Me.Label45.Location = New System.Drawing.Point(949, 277)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 21)
        Me.Label45.Text = ""
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.Visible = False
        Me.Label44.Location = New System.Drawing.Point(949, 299)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 21)
        Me.Label44.Text = ""
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.Visible = False
        Me.Label43.Location = New System.Drawing.Point(949, 321)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 21)
        Me.Label43.Text = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.Visible = False
        Me.Label42.Location = New System.Drawing.Point(949, 343)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 21)
        Me.Label42.Text = ""
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.Visible = False
        Me.Label41.Location = New System.Drawing.Point(949, 365)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 21)
        Me.Label41.Text = ""
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.Visible = False
        Me.Label40.Location = New System.Drawing.Point(949, 387)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 21)
        Me.Label40.Text = ""
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label39.Visible = False
        Me.Label39.Location = New System.Drawing.Point(949, 409)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 21)
        Me.Label39.Text = ""
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label38.Visible = False
        Me.Label38.Location = New System.Drawing.Point(949, 431)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 21)
        Me.Label38.Text = ""
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.Visible = False
        Me.Label37.Location = New System.Drawing.Point(949, 453)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 21)
        Me.Label37.Text = ""
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.Visible = False
        Me.Label36.Location = New System.Drawing.Point(949, 475)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 21)
        Me.Label36.Text = ""
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label230.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label230.Location = New System.Drawing.Point(684, 508)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(160, 24)
        Me.Label230.Text = "Tumunu Bos Yap"
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label229.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label229.Location = New System.Drawing.Point(852, 508)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(160, 24)
        Me.Label229.Text = "Tumunu Dolu Yap"
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label231.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label231.Location = New System.Drawing.Point(684, 538)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(160, 24)
        Me.Label231.Text = "Plani Kaydet"
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label232.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label232.Location = New System.Drawing.Point(852, 538)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(160, 24)
        Me.Label232.Text = "Plan Yukle"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label255)
        Me.Panel15.Controls.Add(Me.TextBox26)
        Me.Panel15.Controls.Add(Me.Label269)
        Me.Panel15.Controls.Add(Me.Label270)
        Me.Panel15.Controls.Add(Me.Label233)
        Me.Panel15.Controls.Add(Me.Label234)
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Visible = False
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1, 1)
        '
        'Label255
        '
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label255.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label255.Location = New System.Drawing.Point(360, 250)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(300, 20)
        Me.Label255.Text = "Kaydedilecek Planin Adi"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(380, 274)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(260, 20)
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label269.Visible = False
        Me.Label269.Location = New System.Drawing.Point(362, 276)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(16, 16)
        Me.Label269.Text = ">"
        '
        'Label270
        '
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label270.Visible = False
        Me.Label270.Location = New System.Drawing.Point(642, 276)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(16, 16)
        Me.Label270.Text = "<"
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label233.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label233.Location = New System.Drawing.Point(380, 304)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(126, 24)
        Me.Label233.Text = "Kaydet"
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label234.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label234.Location = New System.Drawing.Point(514, 304)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(126, 24)
        Me.Label234.Text = "Vazgec"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label273)
        Me.Panel16.Controls.Add(Me.Label272)
        Me.Panel16.Controls.Add(Me.DataGridView5)
        Me.Panel16.Controls.Add(Me.Label235)
        Me.Panel16.Controls.Add(Me.Label236)
        Me.Panel16.Controls.Add(Me.Label237)
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Visible = False
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 1)
        '
        'Label273
        '
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label273.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label273.Location = New System.Drawing.Point(360, 100)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(120, 20)
        Me.Label273.Text = "Secili Plan:"
        '
        'Label272
        '
        Me.Label272.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DersKapatmaSinifBindingSource, "PlanAdi", True))
        Me.Label272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label272.Location = New System.Drawing.Point(480, 100)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(200, 20)
        Me.Label272.Text = ""
        '
        'DataGridView5
        '
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn704, Me.DataGridViewTextBoxColumn705, Me.DataGridViewTextBoxColumn706, Me.DataGridViewTextBoxColumn707, Me.DataGridViewTextBoxColumn708, Me.DataGridViewTextBoxColumn709, Me.DataGridViewTextBoxColumn710, Me.DataGridViewTextBoxColumn711, Me.DataGridViewTextBoxColumn712, Me.DataGridViewTextBoxColumn713, Me.DataGridViewTextBoxColumn714, Me.DataGridViewTextBoxColumn715, Me.DataGridViewTextBoxColumn716, Me.DataGridViewTextBoxColumn717, Me.DataGridViewTextBoxColumn718, Me.DataGridViewTextBoxColumn719, Me.DataGridViewTextBoxColumn720, Me.DataGridViewTextBoxColumn721, Me.DataGridViewTextBoxColumn722, Me.DataGridViewTextBoxColumn723, Me.DataGridViewTextBoxColumn724, Me.DataGridViewTextBoxColumn725, Me.DataGridViewTextBoxColumn726, Me.DataGridViewTextBoxColumn727, Me.DataGridViewTextBoxColumn728, Me.DataGridViewTextBoxColumn729, Me.DataGridViewTextBoxColumn730, Me.DataGridViewTextBoxColumn731, Me.DataGridViewTextBoxColumn732, Me.DataGridViewTextBoxColumn733, Me.DataGridViewTextBoxColumn734, Me.DataGridViewTextBoxColumn735, Me.DataGridViewTextBoxColumn736, Me.DataGridViewTextBoxColumn737, Me.DataGridViewTextBoxColumn738, Me.DataGridViewTextBoxColumn739, Me.DataGridViewTextBoxColumn740, Me.DataGridViewTextBoxColumn741, Me.DataGridViewTextBoxColumn742, Me.DataGridViewTextBoxColumn743, Me.DataGridViewTextBoxColumn744, Me.DataGridViewTextBoxColumn745, Me.DataGridViewTextBoxColumn746, Me.DataGridViewTextBoxColumn747, Me.DataGridViewTextBoxColumn748, Me.DataGridViewTextBoxColumn749, Me.DataGridViewTextBoxColumn750, Me.DataGridViewTextBoxColumn751, Me.DataGridViewTextBoxColumn752, Me.DataGridViewTextBoxColumn753, Me.DataGridViewTextBoxColumn754, Me.DataGridViewTextBoxColumn755, Me.DataGridViewTextBoxColumn756, Me.DataGridViewTextBoxColumn757, Me.DataGridViewTextBoxColumn758, Me.DataGridViewTextBoxColumn759, Me.DataGridViewTextBoxColumn760, Me.DataGridViewTextBoxColumn761, Me.DataGridViewTextBoxColumn762, Me.DataGridViewTextBoxColumn763, Me.DataGridViewTextBoxColumn764, Me.DataGridViewTextBoxColumn765, Me.DataGridViewTextBoxColumn766, Me.DataGridViewTextBoxColumn767, Me.DataGridViewTextBoxColumn768, Me.DataGridViewTextBoxColumn769, Me.DataGridViewTextBoxColumn770, Me.DataGridViewTextBoxColumn771, Me.DataGridViewTextBoxColumn772, Me.DataGridViewTextBoxColumn773, Me.DataGridViewTextBoxColumn774, Me.DataGridViewTextBoxColumn775, Me.DataGridViewTextBoxColumn776, Me.DataGridViewTextBoxColumn777, Me.DataGridViewTextBoxColumn778, Me.DataGridViewTextBoxColumn779, Me.DataGridViewTextBoxColumn780, Me.DataGridViewTextBoxColumn781, Me.DataGridViewTextBoxColumn782, Me.DataGridViewTextBoxColumn783, Me.DataGridViewTextBoxColumn784, Me.DataGridViewTextBoxColumn785, Me.DataGridViewTextBoxColumn786, Me.DataGridViewTextBoxColumn787, Me.DataGridViewTextBoxColumn788, Me.DataGridViewTextBoxColumn789, Me.DataGridViewTextBoxColumn790, Me.DataGridViewTextBoxColumn791, Me.DataGridViewTextBoxColumn792, Me.DataGridViewTextBoxColumn793, Me.DataGridViewTextBoxColumn794, Me.DataGridViewTextBoxColumn795, Me.DataGridViewTextBoxColumn796, Me.DataGridViewTextBoxColumn797, Me.DataGridViewTextBoxColumn798, Me.DataGridViewTextBoxColumn799, Me.DataGridViewTextBoxColumn800, Me.DataGridViewTextBoxColumn801, Me.DataGridViewTextBoxColumn802, Me.DataGridViewTextBoxColumn803, Me.DataGridViewTextBoxColumn804, Me.DataGridViewTextBoxColumn805, Me.DataGridViewTextBoxColumn806, Me.DataGridViewTextBoxColumn807, Me.DataGridViewTextBoxColumn808, Me.DataGridViewTextBoxColumn809, Me.DataGridViewTextBoxColumn810, Me.DataGridViewTextBoxColumn811, Me.DataGridViewTextBoxColumn812, Me.DataGridViewTextBoxColumn813, Me.DataGridViewTextBoxColumn814, Me.DataGridViewTextBoxColumn815, Me.DataGridViewTextBoxColumn816, Me.DataGridViewTextBoxColumn817, Me.DataGridViewTextBoxColumn818, Me.DataGridViewTextBoxColumn819, Me.DataGridViewTextBoxColumn820, Me.DataGridViewTextBoxColumn821, Me.DataGridViewTextBoxColumn822, Me.DataGridViewTextBoxColumn823, Me.DataGridViewTextBoxColumn824, Me.DataGridViewTextBoxColumn825, Me.DataGridViewTextBoxColumn826, Me.DataGridViewTextBoxColumn827, Me.DataGridViewTextBoxColumn828, Me.DataGridViewTextBoxColumn829, Me.DataGridViewTextBoxColumn830, Me.DataGridViewTextBoxColumn831, Me.DataGridViewTextBoxColumn832, Me.DataGridViewTextBoxColumn833, Me.DataGridViewTextBoxColumn834, Me.DataGridViewTextBoxColumn835, Me.DataGridViewTextBoxColumn836, Me.DataGridViewTextBoxColumn837, Me.DataGridViewTextBoxColumn838, Me.DataGridViewTextBoxColumn839, Me.DataGridViewTextBoxColumn840, Me.DataGridViewTextBoxColumn841, Me.DataGridViewTextBoxColumn842, Me.DataGridViewTextBoxColumn843, Me.DataGridViewTextBoxColumn844})
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.DataSource = Me.DersKapatmaSinifBindingSource
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.MultiSelect = False
        Me.DataGridView5.Location = New System.Drawing.Point(360, 126)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(320, 360)
        Me.DataGridViewTextBoxColumn704.DataPropertyName = "PlanAdi"
        Me.DataGridViewTextBoxColumn704.Width = 297
        Me.DataGridViewTextBoxColumn704.HeaderText = "Plan Adi"
        Me.DataGridViewTextBoxColumn705.DataPropertyName = "m1m"
        Me.DataGridViewTextBoxColumn705.Visible = False
        Me.DataGridViewTextBoxColumn705.HeaderText = "m1m"
        Me.DataGridViewTextBoxColumn706.DataPropertyName = "m2m"
        Me.DataGridViewTextBoxColumn706.Visible = False
        Me.DataGridViewTextBoxColumn706.HeaderText = "m2m"
        Me.DataGridViewTextBoxColumn707.DataPropertyName = "m3m"
        Me.DataGridViewTextBoxColumn707.Visible = False
        Me.DataGridViewTextBoxColumn707.HeaderText = "m3m"
        Me.DataGridViewTextBoxColumn708.DataPropertyName = "m4m"
        Me.DataGridViewTextBoxColumn708.Visible = False
        Me.DataGridViewTextBoxColumn708.HeaderText = "m4m"
        Me.DataGridViewTextBoxColumn709.DataPropertyName = "m5m"
        Me.DataGridViewTextBoxColumn709.Visible = False
        Me.DataGridViewTextBoxColumn709.HeaderText = "m5m"
        Me.DataGridViewTextBoxColumn710.DataPropertyName = "m6m"
        Me.DataGridViewTextBoxColumn710.Visible = False
        Me.DataGridViewTextBoxColumn710.HeaderText = "m6m"
        Me.DataGridViewTextBoxColumn711.DataPropertyName = "m7m"
        Me.DataGridViewTextBoxColumn711.Visible = False
        Me.DataGridViewTextBoxColumn711.HeaderText = "m7m"
        Me.DataGridViewTextBoxColumn712.DataPropertyName = "m8m"
        Me.DataGridViewTextBoxColumn712.Visible = False
        Me.DataGridViewTextBoxColumn712.HeaderText = "m8m"
        Me.DataGridViewTextBoxColumn713.DataPropertyName = "m9m"
        Me.DataGridViewTextBoxColumn713.Visible = False
        Me.DataGridViewTextBoxColumn713.HeaderText = "m9m"
        Me.DataGridViewTextBoxColumn714.DataPropertyName = "m10m"
        Me.DataGridViewTextBoxColumn714.Visible = False
        Me.DataGridViewTextBoxColumn714.HeaderText = "m10m"
        Me.DataGridViewTextBoxColumn715.DataPropertyName = "m11m"
        Me.DataGridViewTextBoxColumn715.Visible = False
        Me.DataGridViewTextBoxColumn715.HeaderText = "m11m"
        Me.DataGridViewTextBoxColumn716.DataPropertyName = "m12m"
        Me.DataGridViewTextBoxColumn716.Visible = False
        Me.DataGridViewTextBoxColumn716.HeaderText = "m12m"
        Me.DataGridViewTextBoxColumn717.DataPropertyName = "m13m"
        Me.DataGridViewTextBoxColumn717.Visible = False
        Me.DataGridViewTextBoxColumn717.HeaderText = "m13m"
        Me.DataGridViewTextBoxColumn718.DataPropertyName = "m14m"
        Me.DataGridViewTextBoxColumn718.Visible = False
        Me.DataGridViewTextBoxColumn718.HeaderText = "m14m"
        Me.DataGridViewTextBoxColumn719.DataPropertyName = "m15m"
        Me.DataGridViewTextBoxColumn719.Visible = False
        Me.DataGridViewTextBoxColumn719.HeaderText = "m15m"
        Me.DataGridViewTextBoxColumn720.DataPropertyName = "m16m"
        Me.DataGridViewTextBoxColumn720.Visible = False
        Me.DataGridViewTextBoxColumn720.HeaderText = "m16m"
        Me.DataGridViewTextBoxColumn721.DataPropertyName = "m17m"
        Me.DataGridViewTextBoxColumn721.Visible = False
        Me.DataGridViewTextBoxColumn721.HeaderText = "m17m"
        Me.DataGridViewTextBoxColumn722.DataPropertyName = "m18m"
        Me.DataGridViewTextBoxColumn722.Visible = False
        Me.DataGridViewTextBoxColumn722.HeaderText = "m18m"
        Me.DataGridViewTextBoxColumn723.DataPropertyName = "m19m"
        Me.DataGridViewTextBoxColumn723.Visible = False
        Me.DataGridViewTextBoxColumn723.HeaderText = "m19m"
        Me.DataGridViewTextBoxColumn724.DataPropertyName = "m20m"
        Me.DataGridViewTextBoxColumn724.Visible = False
        Me.DataGridViewTextBoxColumn724.HeaderText = "m20m"
        Me.DataGridViewTextBoxColumn725.DataPropertyName = "m21m"
        Me.DataGridViewTextBoxColumn725.Visible = False
        Me.DataGridViewTextBoxColumn725.HeaderText = "m21m"
        Me.DataGridViewTextBoxColumn726.DataPropertyName = "m22m"
        Me.DataGridViewTextBoxColumn726.Visible = False
        Me.DataGridViewTextBoxColumn726.HeaderText = "m22m"
        Me.DataGridViewTextBoxColumn727.DataPropertyName = "m23m"
        Me.DataGridViewTextBoxColumn727.Visible = False
        Me.DataGridViewTextBoxColumn727.HeaderText = "m23m"
        Me.DataGridViewTextBoxColumn728.DataPropertyName = "m24m"
        Me.DataGridViewTextBoxColumn728.Visible = False
        Me.DataGridViewTextBoxColumn728.HeaderText = "m24m"
        Me.DataGridViewTextBoxColumn729.DataPropertyName = "m25m"
        Me.DataGridViewTextBoxColumn729.Visible = False
        Me.DataGridViewTextBoxColumn729.HeaderText = "m25m"
        Me.DataGridViewTextBoxColumn730.DataPropertyName = "m26m"
        Me.DataGridViewTextBoxColumn730.Visible = False
        Me.DataGridViewTextBoxColumn730.HeaderText = "m26m"
        Me.DataGridViewTextBoxColumn731.DataPropertyName = "m27m"
        Me.DataGridViewTextBoxColumn731.Visible = False
        Me.DataGridViewTextBoxColumn731.HeaderText = "m27m"
        Me.DataGridViewTextBoxColumn732.DataPropertyName = "m28m"
        Me.DataGridViewTextBoxColumn732.Visible = False
        Me.DataGridViewTextBoxColumn732.HeaderText = "m28m"
        Me.DataGridViewTextBoxColumn733.DataPropertyName = "m29m"
        Me.DataGridViewTextBoxColumn733.Visible = False
        Me.DataGridViewTextBoxColumn733.HeaderText = "m29m"
        Me.DataGridViewTextBoxColumn734.DataPropertyName = "m30m"
        Me.DataGridViewTextBoxColumn734.Visible = False
        Me.DataGridViewTextBoxColumn734.HeaderText = "m30m"
        Me.DataGridViewTextBoxColumn735.DataPropertyName = "m31m"
        Me.DataGridViewTextBoxColumn735.Visible = False
        Me.DataGridViewTextBoxColumn735.HeaderText = "m31m"
        Me.DataGridViewTextBoxColumn736.DataPropertyName = "m32m"
        Me.DataGridViewTextBoxColumn736.Visible = False
        Me.DataGridViewTextBoxColumn736.HeaderText = "m32m"
        Me.DataGridViewTextBoxColumn737.DataPropertyName = "m33m"
        Me.DataGridViewTextBoxColumn737.Visible = False
        Me.DataGridViewTextBoxColumn737.HeaderText = "m33m"
        Me.DataGridViewTextBoxColumn738.DataPropertyName = "m34m"
        Me.DataGridViewTextBoxColumn738.Visible = False
        Me.DataGridViewTextBoxColumn738.HeaderText = "m34m"
        Me.DataGridViewTextBoxColumn739.DataPropertyName = "m35m"
        Me.DataGridViewTextBoxColumn739.Visible = False
        Me.DataGridViewTextBoxColumn739.HeaderText = "m35m"
        Me.DataGridViewTextBoxColumn740.DataPropertyName = "m36m"
        Me.DataGridViewTextBoxColumn740.Visible = False
        Me.DataGridViewTextBoxColumn740.HeaderText = "m36m"
        Me.DataGridViewTextBoxColumn741.DataPropertyName = "m37m"
        Me.DataGridViewTextBoxColumn741.Visible = False
        Me.DataGridViewTextBoxColumn741.HeaderText = "m37m"
        Me.DataGridViewTextBoxColumn742.DataPropertyName = "m38m"
        Me.DataGridViewTextBoxColumn742.Visible = False
        Me.DataGridViewTextBoxColumn742.HeaderText = "m38m"
        Me.DataGridViewTextBoxColumn743.DataPropertyName = "m39m"
        Me.DataGridViewTextBoxColumn743.Visible = False
        Me.DataGridViewTextBoxColumn743.HeaderText = "m39m"
        Me.DataGridViewTextBoxColumn744.DataPropertyName = "m40m"
        Me.DataGridViewTextBoxColumn744.Visible = False
        Me.DataGridViewTextBoxColumn744.HeaderText = "m40m"
        Me.DataGridViewTextBoxColumn745.DataPropertyName = "m41m"
        Me.DataGridViewTextBoxColumn745.Visible = False
        Me.DataGridViewTextBoxColumn745.HeaderText = "m41m"
        Me.DataGridViewTextBoxColumn746.DataPropertyName = "m42m"
        Me.DataGridViewTextBoxColumn746.Visible = False
        Me.DataGridViewTextBoxColumn746.HeaderText = "m42m"
        Me.DataGridViewTextBoxColumn747.DataPropertyName = "m43m"
        Me.DataGridViewTextBoxColumn747.Visible = False
        Me.DataGridViewTextBoxColumn747.HeaderText = "m43m"
        Me.DataGridViewTextBoxColumn748.DataPropertyName = "m44m"
        Me.DataGridViewTextBoxColumn748.Visible = False
        Me.DataGridViewTextBoxColumn748.HeaderText = "m44m"
        Me.DataGridViewTextBoxColumn749.DataPropertyName = "m45m"
        Me.DataGridViewTextBoxColumn749.Visible = False
        Me.DataGridViewTextBoxColumn749.HeaderText = "m45m"
        Me.DataGridViewTextBoxColumn750.DataPropertyName = "m46m"
        Me.DataGridViewTextBoxColumn750.Visible = False
        Me.DataGridViewTextBoxColumn750.HeaderText = "m46m"
        Me.DataGridViewTextBoxColumn751.DataPropertyName = "m47m"
        Me.DataGridViewTextBoxColumn751.Visible = False
        Me.DataGridViewTextBoxColumn751.HeaderText = "m47m"
        Me.DataGridViewTextBoxColumn752.DataPropertyName = "m48m"
        Me.DataGridViewTextBoxColumn752.Visible = False
        Me.DataGridViewTextBoxColumn752.HeaderText = "m48m"
        Me.DataGridViewTextBoxColumn753.DataPropertyName = "m49m"
        Me.DataGridViewTextBoxColumn753.Visible = False
        Me.DataGridViewTextBoxColumn753.HeaderText = "m49m"
        Me.DataGridViewTextBoxColumn754.DataPropertyName = "m50m"
        Me.DataGridViewTextBoxColumn754.Visible = False
        Me.DataGridViewTextBoxColumn754.HeaderText = "m50m"
        Me.DataGridViewTextBoxColumn755.DataPropertyName = "m51m"
        Me.DataGridViewTextBoxColumn755.Visible = False
        Me.DataGridViewTextBoxColumn755.HeaderText = "m51m"
        Me.DataGridViewTextBoxColumn756.DataPropertyName = "m52m"
        Me.DataGridViewTextBoxColumn756.Visible = False
        Me.DataGridViewTextBoxColumn756.HeaderText = "m52m"
        Me.DataGridViewTextBoxColumn757.DataPropertyName = "m53m"
        Me.DataGridViewTextBoxColumn757.Visible = False
        Me.DataGridViewTextBoxColumn757.HeaderText = "m53m"
        Me.DataGridViewTextBoxColumn758.DataPropertyName = "m54m"
        Me.DataGridViewTextBoxColumn758.Visible = False
        Me.DataGridViewTextBoxColumn758.HeaderText = "m54m"
        Me.DataGridViewTextBoxColumn759.DataPropertyName = "m55m"
        Me.DataGridViewTextBoxColumn759.Visible = False
        Me.DataGridViewTextBoxColumn759.HeaderText = "m55m"
        Me.DataGridViewTextBoxColumn760.DataPropertyName = "m56m"
        Me.DataGridViewTextBoxColumn760.Visible = False
        Me.DataGridViewTextBoxColumn760.HeaderText = "m56m"
        Me.DataGridViewTextBoxColumn761.DataPropertyName = "m57m"
        Me.DataGridViewTextBoxColumn761.Visible = False
        Me.DataGridViewTextBoxColumn761.HeaderText = "m57m"
        Me.DataGridViewTextBoxColumn762.DataPropertyName = "m58m"
        Me.DataGridViewTextBoxColumn762.Visible = False
        Me.DataGridViewTextBoxColumn762.HeaderText = "m58m"
        Me.DataGridViewTextBoxColumn763.DataPropertyName = "m59m"
        Me.DataGridViewTextBoxColumn763.Visible = False
        Me.DataGridViewTextBoxColumn763.HeaderText = "m59m"
        Me.DataGridViewTextBoxColumn764.DataPropertyName = "m60m"
        Me.DataGridViewTextBoxColumn764.Visible = False
        Me.DataGridViewTextBoxColumn764.HeaderText = "m60m"
        Me.DataGridViewTextBoxColumn765.DataPropertyName = "m61m"
        Me.DataGridViewTextBoxColumn765.Visible = False
        Me.DataGridViewTextBoxColumn765.HeaderText = "m61m"
        Me.DataGridViewTextBoxColumn766.DataPropertyName = "m62m"
        Me.DataGridViewTextBoxColumn766.Visible = False
        Me.DataGridViewTextBoxColumn766.HeaderText = "m62m"
        Me.DataGridViewTextBoxColumn767.DataPropertyName = "m63m"
        Me.DataGridViewTextBoxColumn767.Visible = False
        Me.DataGridViewTextBoxColumn767.HeaderText = "m63m"
        Me.DataGridViewTextBoxColumn768.DataPropertyName = "m64m"
        Me.DataGridViewTextBoxColumn768.Visible = False
        Me.DataGridViewTextBoxColumn768.HeaderText = "m64m"
        Me.DataGridViewTextBoxColumn769.DataPropertyName = "m65m"
        Me.DataGridViewTextBoxColumn769.Visible = False
        Me.DataGridViewTextBoxColumn769.HeaderText = "m65m"
        Me.DataGridViewTextBoxColumn770.DataPropertyName = "m66m"
        Me.DataGridViewTextBoxColumn770.Visible = False
        Me.DataGridViewTextBoxColumn770.HeaderText = "m66m"
        Me.DataGridViewTextBoxColumn771.DataPropertyName = "m67m"
        Me.DataGridViewTextBoxColumn771.Visible = False
        Me.DataGridViewTextBoxColumn771.HeaderText = "m67m"
        Me.DataGridViewTextBoxColumn772.DataPropertyName = "m68m"
        Me.DataGridViewTextBoxColumn772.Visible = False
        Me.DataGridViewTextBoxColumn772.HeaderText = "m68m"
        Me.DataGridViewTextBoxColumn773.DataPropertyName = "m69m"
        Me.DataGridViewTextBoxColumn773.Visible = False
        Me.DataGridViewTextBoxColumn773.HeaderText = "m69m"
        Me.DataGridViewTextBoxColumn774.DataPropertyName = "m70m"
        Me.DataGridViewTextBoxColumn774.Visible = False
        Me.DataGridViewTextBoxColumn774.HeaderText = "m70m"
        Me.DataGridViewTextBoxColumn775.DataPropertyName = "m71m"
        Me.DataGridViewTextBoxColumn775.Visible = False
        Me.DataGridViewTextBoxColumn775.HeaderText = "m71m"
        Me.DataGridViewTextBoxColumn776.DataPropertyName = "m72m"
        Me.DataGridViewTextBoxColumn776.Visible = False
        Me.DataGridViewTextBoxColumn776.HeaderText = "m72m"
        Me.DataGridViewTextBoxColumn777.DataPropertyName = "m73m"
        Me.DataGridViewTextBoxColumn777.Visible = False
        Me.DataGridViewTextBoxColumn777.HeaderText = "m73m"
        Me.DataGridViewTextBoxColumn778.DataPropertyName = "m74m"
        Me.DataGridViewTextBoxColumn778.Visible = False
        Me.DataGridViewTextBoxColumn778.HeaderText = "m74m"
        Me.DataGridViewTextBoxColumn779.DataPropertyName = "m75m"
        Me.DataGridViewTextBoxColumn779.Visible = False
        Me.DataGridViewTextBoxColumn779.HeaderText = "m75m"
        Me.DataGridViewTextBoxColumn780.DataPropertyName = "m76m"
        Me.DataGridViewTextBoxColumn780.Visible = False
        Me.DataGridViewTextBoxColumn780.HeaderText = "m76m"
        Me.DataGridViewTextBoxColumn781.DataPropertyName = "m77m"
        Me.DataGridViewTextBoxColumn781.Visible = False
        Me.DataGridViewTextBoxColumn781.HeaderText = "m77m"
        Me.DataGridViewTextBoxColumn782.DataPropertyName = "m78m"
        Me.DataGridViewTextBoxColumn782.Visible = False
        Me.DataGridViewTextBoxColumn782.HeaderText = "m78m"
        Me.DataGridViewTextBoxColumn783.DataPropertyName = "m79m"
        Me.DataGridViewTextBoxColumn783.Visible = False
        Me.DataGridViewTextBoxColumn783.HeaderText = "m79m"
        Me.DataGridViewTextBoxColumn784.DataPropertyName = "m80m"
        Me.DataGridViewTextBoxColumn784.Visible = False
        Me.DataGridViewTextBoxColumn784.HeaderText = "m80m"
        Me.DataGridViewTextBoxColumn785.DataPropertyName = "m81m"
        Me.DataGridViewTextBoxColumn785.Visible = False
        Me.DataGridViewTextBoxColumn785.HeaderText = "m81m"
        Me.DataGridViewTextBoxColumn786.DataPropertyName = "m82m"
        Me.DataGridViewTextBoxColumn786.Visible = False
        Me.DataGridViewTextBoxColumn786.HeaderText = "m82m"
        Me.DataGridViewTextBoxColumn787.DataPropertyName = "m83m"
        Me.DataGridViewTextBoxColumn787.Visible = False
        Me.DataGridViewTextBoxColumn787.HeaderText = "m83m"
        Me.DataGridViewTextBoxColumn788.DataPropertyName = "m84m"
        Me.DataGridViewTextBoxColumn788.Visible = False
        Me.DataGridViewTextBoxColumn788.HeaderText = "m84m"
        Me.DataGridViewTextBoxColumn789.DataPropertyName = "m85m"
        Me.DataGridViewTextBoxColumn789.Visible = False
        Me.DataGridViewTextBoxColumn789.HeaderText = "m85m"
        Me.DataGridViewTextBoxColumn790.DataPropertyName = "m86m"
        Me.DataGridViewTextBoxColumn790.Visible = False
        Me.DataGridViewTextBoxColumn790.HeaderText = "m86m"
        Me.DataGridViewTextBoxColumn791.DataPropertyName = "m87m"
        Me.DataGridViewTextBoxColumn791.Visible = False
        Me.DataGridViewTextBoxColumn791.HeaderText = "m87m"
        Me.DataGridViewTextBoxColumn792.DataPropertyName = "m88m"
        Me.DataGridViewTextBoxColumn792.Visible = False
        Me.DataGridViewTextBoxColumn792.HeaderText = "m88m"
        Me.DataGridViewTextBoxColumn793.DataPropertyName = "m89m"
        Me.DataGridViewTextBoxColumn793.Visible = False
        Me.DataGridViewTextBoxColumn793.HeaderText = "m89m"
        Me.DataGridViewTextBoxColumn794.DataPropertyName = "m90m"
        Me.DataGridViewTextBoxColumn794.Visible = False
        Me.DataGridViewTextBoxColumn794.HeaderText = "m90m"
        Me.DataGridViewTextBoxColumn795.DataPropertyName = "m91m"
        Me.DataGridViewTextBoxColumn795.Visible = False
        Me.DataGridViewTextBoxColumn795.HeaderText = "m91m"
        Me.DataGridViewTextBoxColumn796.DataPropertyName = "m92m"
        Me.DataGridViewTextBoxColumn796.Visible = False
        Me.DataGridViewTextBoxColumn796.HeaderText = "m92m"
        Me.DataGridViewTextBoxColumn797.DataPropertyName = "m93m"
        Me.DataGridViewTextBoxColumn797.Visible = False
        Me.DataGridViewTextBoxColumn797.HeaderText = "m93m"
        Me.DataGridViewTextBoxColumn798.DataPropertyName = "m94m"
        Me.DataGridViewTextBoxColumn798.Visible = False
        Me.DataGridViewTextBoxColumn798.HeaderText = "m94m"
        Me.DataGridViewTextBoxColumn799.DataPropertyName = "m95m"
        Me.DataGridViewTextBoxColumn799.Visible = False
        Me.DataGridViewTextBoxColumn799.HeaderText = "m95m"
        Me.DataGridViewTextBoxColumn800.DataPropertyName = "m96m"
        Me.DataGridViewTextBoxColumn800.Visible = False
        Me.DataGridViewTextBoxColumn800.HeaderText = "m96m"
        Me.DataGridViewTextBoxColumn801.DataPropertyName = "m97m"
        Me.DataGridViewTextBoxColumn801.Visible = False
        Me.DataGridViewTextBoxColumn801.HeaderText = "m97m"
        Me.DataGridViewTextBoxColumn802.DataPropertyName = "m98m"
        Me.DataGridViewTextBoxColumn802.Visible = False
        Me.DataGridViewTextBoxColumn802.HeaderText = "m98m"
        Me.DataGridViewTextBoxColumn803.DataPropertyName = "m99m"
        Me.DataGridViewTextBoxColumn803.Visible = False
        Me.DataGridViewTextBoxColumn803.HeaderText = "m99m"
        Me.DataGridViewTextBoxColumn804.DataPropertyName = "m100m"
        Me.DataGridViewTextBoxColumn804.Visible = False
        Me.DataGridViewTextBoxColumn804.HeaderText = "m100m"
        Me.DataGridViewTextBoxColumn805.DataPropertyName = "m101m"
        Me.DataGridViewTextBoxColumn805.Visible = False
        Me.DataGridViewTextBoxColumn805.HeaderText = "m101m"
        Me.DataGridViewTextBoxColumn806.DataPropertyName = "m102m"
        Me.DataGridViewTextBoxColumn806.Visible = False
        Me.DataGridViewTextBoxColumn806.HeaderText = "m102m"
        Me.DataGridViewTextBoxColumn807.DataPropertyName = "m103m"
        Me.DataGridViewTextBoxColumn807.Visible = False
        Me.DataGridViewTextBoxColumn807.HeaderText = "m103m"
        Me.DataGridViewTextBoxColumn808.DataPropertyName = "m104m"
        Me.DataGridViewTextBoxColumn808.Visible = False
        Me.DataGridViewTextBoxColumn808.HeaderText = "m104m"
        Me.DataGridViewTextBoxColumn809.DataPropertyName = "m105m"
        Me.DataGridViewTextBoxColumn809.Visible = False
        Me.DataGridViewTextBoxColumn809.HeaderText = "m105m"
        Me.DataGridViewTextBoxColumn810.DataPropertyName = "m106m"
        Me.DataGridViewTextBoxColumn810.Visible = False
        Me.DataGridViewTextBoxColumn810.HeaderText = "m106m"
        Me.DataGridViewTextBoxColumn811.DataPropertyName = "m107m"
        Me.DataGridViewTextBoxColumn811.Visible = False
        Me.DataGridViewTextBoxColumn811.HeaderText = "m107m"
        Me.DataGridViewTextBoxColumn812.DataPropertyName = "m108m"
        Me.DataGridViewTextBoxColumn812.Visible = False
        Me.DataGridViewTextBoxColumn812.HeaderText = "m108m"
        Me.DataGridViewTextBoxColumn813.DataPropertyName = "m109m"
        Me.DataGridViewTextBoxColumn813.Visible = False
        Me.DataGridViewTextBoxColumn813.HeaderText = "m109m"
        Me.DataGridViewTextBoxColumn814.DataPropertyName = "m110m"
        Me.DataGridViewTextBoxColumn814.Visible = False
        Me.DataGridViewTextBoxColumn814.HeaderText = "m110m"
        Me.DataGridViewTextBoxColumn815.DataPropertyName = "m111m"
        Me.DataGridViewTextBoxColumn815.Visible = False
        Me.DataGridViewTextBoxColumn815.HeaderText = "m111m"
        Me.DataGridViewTextBoxColumn816.DataPropertyName = "m112m"
        Me.DataGridViewTextBoxColumn816.Visible = False
        Me.DataGridViewTextBoxColumn816.HeaderText = "m112m"
        Me.DataGridViewTextBoxColumn817.DataPropertyName = "m113m"
        Me.DataGridViewTextBoxColumn817.Visible = False
        Me.DataGridViewTextBoxColumn817.HeaderText = "m113m"
        Me.DataGridViewTextBoxColumn818.DataPropertyName = "m114m"
        Me.DataGridViewTextBoxColumn818.Visible = False
        Me.DataGridViewTextBoxColumn818.HeaderText = "m114m"
        Me.DataGridViewTextBoxColumn819.DataPropertyName = "m115m"
        Me.DataGridViewTextBoxColumn819.Visible = False
        Me.DataGridViewTextBoxColumn819.HeaderText = "m115m"
        Me.DataGridViewTextBoxColumn820.DataPropertyName = "m116m"
        Me.DataGridViewTextBoxColumn820.Visible = False
        Me.DataGridViewTextBoxColumn820.HeaderText = "m116m"
        Me.DataGridViewTextBoxColumn821.DataPropertyName = "m117m"
        Me.DataGridViewTextBoxColumn821.Visible = False
        Me.DataGridViewTextBoxColumn821.HeaderText = "m117m"
        Me.DataGridViewTextBoxColumn822.DataPropertyName = "m118m"
        Me.DataGridViewTextBoxColumn822.Visible = False
        Me.DataGridViewTextBoxColumn822.HeaderText = "m118m"
        Me.DataGridViewTextBoxColumn823.DataPropertyName = "m119m"
        Me.DataGridViewTextBoxColumn823.Visible = False
        Me.DataGridViewTextBoxColumn823.HeaderText = "m119m"
        Me.DataGridViewTextBoxColumn824.DataPropertyName = "m120m"
        Me.DataGridViewTextBoxColumn824.Visible = False
        Me.DataGridViewTextBoxColumn824.HeaderText = "m120m"
        Me.DataGridViewTextBoxColumn825.DataPropertyName = "m121m"
        Me.DataGridViewTextBoxColumn825.Visible = False
        Me.DataGridViewTextBoxColumn825.HeaderText = "m121m"
        Me.DataGridViewTextBoxColumn826.DataPropertyName = "m122m"
        Me.DataGridViewTextBoxColumn826.Visible = False
        Me.DataGridViewTextBoxColumn826.HeaderText = "m122m"
        Me.DataGridViewTextBoxColumn827.DataPropertyName = "m123m"
        Me.DataGridViewTextBoxColumn827.Visible = False
        Me.DataGridViewTextBoxColumn827.HeaderText = "m123m"
        Me.DataGridViewTextBoxColumn828.DataPropertyName = "m124m"
        Me.DataGridViewTextBoxColumn828.Visible = False
        Me.DataGridViewTextBoxColumn828.HeaderText = "m124m"
        Me.DataGridViewTextBoxColumn829.DataPropertyName = "m125m"
        Me.DataGridViewTextBoxColumn829.Visible = False
        Me.DataGridViewTextBoxColumn829.HeaderText = "m125m"
        Me.DataGridViewTextBoxColumn830.DataPropertyName = "m126m"
        Me.DataGridViewTextBoxColumn830.Visible = False
        Me.DataGridViewTextBoxColumn830.HeaderText = "m126m"
        Me.DataGridViewTextBoxColumn831.DataPropertyName = "m127m"
        Me.DataGridViewTextBoxColumn831.Visible = False
        Me.DataGridViewTextBoxColumn831.HeaderText = "m127m"
        Me.DataGridViewTextBoxColumn832.DataPropertyName = "m128m"
        Me.DataGridViewTextBoxColumn832.Visible = False
        Me.DataGridViewTextBoxColumn832.HeaderText = "m128m"
        Me.DataGridViewTextBoxColumn833.DataPropertyName = "m129m"
        Me.DataGridViewTextBoxColumn833.Visible = False
        Me.DataGridViewTextBoxColumn833.HeaderText = "m129m"
        Me.DataGridViewTextBoxColumn834.DataPropertyName = "m130m"
        Me.DataGridViewTextBoxColumn834.Visible = False
        Me.DataGridViewTextBoxColumn834.HeaderText = "m130m"
        Me.DataGridViewTextBoxColumn835.DataPropertyName = "m131m"
        Me.DataGridViewTextBoxColumn835.Visible = False
        Me.DataGridViewTextBoxColumn835.HeaderText = "m131m"
        Me.DataGridViewTextBoxColumn836.DataPropertyName = "m132m"
        Me.DataGridViewTextBoxColumn836.Visible = False
        Me.DataGridViewTextBoxColumn836.HeaderText = "m132m"
        Me.DataGridViewTextBoxColumn837.DataPropertyName = "m133m"
        Me.DataGridViewTextBoxColumn837.Visible = False
        Me.DataGridViewTextBoxColumn837.HeaderText = "m133m"
        Me.DataGridViewTextBoxColumn838.DataPropertyName = "m134m"
        Me.DataGridViewTextBoxColumn838.Visible = False
        Me.DataGridViewTextBoxColumn838.HeaderText = "m134m"
        Me.DataGridViewTextBoxColumn839.DataPropertyName = "m135m"
        Me.DataGridViewTextBoxColumn839.Visible = False
        Me.DataGridViewTextBoxColumn839.HeaderText = "m135m"
        Me.DataGridViewTextBoxColumn840.DataPropertyName = "m136m"
        Me.DataGridViewTextBoxColumn840.Visible = False
        Me.DataGridViewTextBoxColumn840.HeaderText = "m136m"
        Me.DataGridViewTextBoxColumn841.DataPropertyName = "m137m"
        Me.DataGridViewTextBoxColumn841.Visible = False
        Me.DataGridViewTextBoxColumn841.HeaderText = "m137m"
        Me.DataGridViewTextBoxColumn842.DataPropertyName = "m138m"
        Me.DataGridViewTextBoxColumn842.Visible = False
        Me.DataGridViewTextBoxColumn842.HeaderText = "m138m"
        Me.DataGridViewTextBoxColumn843.DataPropertyName = "m139m"
        Me.DataGridViewTextBoxColumn843.Visible = False
        Me.DataGridViewTextBoxColumn843.HeaderText = "m139m"
        Me.DataGridViewTextBoxColumn844.DataPropertyName = "m140m"
        Me.DataGridViewTextBoxColumn844.Visible = False
        Me.DataGridViewTextBoxColumn844.HeaderText = "m140m"
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label235.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label235.Location = New System.Drawing.Point(360, 494)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(100, 24)
        Me.Label235.Text = "Yukle"
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label236.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label236.Location = New System.Drawing.Point(470, 494)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(100, 24)
        Me.Label236.Text = "Sil"
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label237.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label237.Location = New System.Drawing.Point(580, 494)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(100, 24)
        Me.Label237.Text = "Kapat"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label256)
        Me.Panel18.Controls.Add(Me.TextBox25)
        Me.Panel18.Controls.Add(Me.Label275)
        Me.Panel18.Controls.Add(Me.Label276)
        Me.Panel18.Controls.Add(Me.Label222)
        Me.Panel18.Controls.Add(Me.Label223)
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Visible = False
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1, 1)
        '
        'Label256
        '
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label256.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label256.Location = New System.Drawing.Point(360, 250)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(300, 20)
        Me.Label256.Text = "Kaydedilecek Planin Adi"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(380, 274)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(260, 20)
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label275.Visible = False
        Me.Label275.Location = New System.Drawing.Point(362, 276)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(16, 16)
        Me.Label275.Text = ">"
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label276.Visible = False
        Me.Label276.Location = New System.Drawing.Point(642, 276)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(16, 16)
        Me.Label276.Text = "<"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label222.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label222.Location = New System.Drawing.Point(380, 304)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(126, 24)
        Me.Label222.Text = "Kaydet"
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label223.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label223.Location = New System.Drawing.Point(514, 304)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(126, 24)
        Me.Label223.Text = "Vazgec"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label257)
        Me.Panel19.Controls.Add(Me.Label278)
        Me.Panel19.Controls.Add(Me.DataGridView6)
        Me.Panel19.Controls.Add(Me.Label224)
        Me.Panel19.Controls.Add(Me.Label225)
        Me.Panel19.Controls.Add(Me.Label226)
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Visible = False
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1, 1)
        '
        'Label257
        '
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label257.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label257.Location = New System.Drawing.Point(360, 100)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(120, 20)
        Me.Label257.Text = "Secili Plan:"
        '
        'Label278
        '
        Me.Label278.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DersKapatmaSinifBindingSource, "PlanAdi", True))
        Me.Label278.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label278.Location = New System.Drawing.Point(480, 100)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(200, 20)
        Me.Label278.Text = ""
        '
        'DataGridView6
        '
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn845, Me.DataGridViewTextBoxColumn846, Me.DataGridViewTextBoxColumn847, Me.DataGridViewTextBoxColumn848, Me.DataGridViewTextBoxColumn849, Me.DataGridViewTextBoxColumn850, Me.DataGridViewTextBoxColumn851, Me.DataGridViewTextBoxColumn852, Me.DataGridViewTextBoxColumn853, Me.DataGridViewTextBoxColumn854, Me.DataGridViewTextBoxColumn855, Me.DataGridViewTextBoxColumn856, Me.DataGridViewTextBoxColumn857, Me.DataGridViewTextBoxColumn858, Me.DataGridViewTextBoxColumn859, Me.DataGridViewTextBoxColumn860, Me.DataGridViewTextBoxColumn861, Me.DataGridViewTextBoxColumn862, Me.DataGridViewTextBoxColumn863, Me.DataGridViewTextBoxColumn864, Me.DataGridViewTextBoxColumn865, Me.DataGridViewTextBoxColumn866, Me.DataGridViewTextBoxColumn867, Me.DataGridViewTextBoxColumn868, Me.DataGridViewTextBoxColumn869, Me.DataGridViewTextBoxColumn870, Me.DataGridViewTextBoxColumn871, Me.DataGridViewTextBoxColumn872, Me.DataGridViewTextBoxColumn873, Me.DataGridViewTextBoxColumn874, Me.DataGridViewTextBoxColumn875, Me.DataGridViewTextBoxColumn876, Me.DataGridViewTextBoxColumn877, Me.DataGridViewTextBoxColumn878, Me.DataGridViewTextBoxColumn879, Me.DataGridViewTextBoxColumn880, Me.DataGridViewTextBoxColumn881, Me.DataGridViewTextBoxColumn882, Me.DataGridViewTextBoxColumn883, Me.DataGridViewTextBoxColumn884, Me.DataGridViewTextBoxColumn885, Me.DataGridViewTextBoxColumn886, Me.DataGridViewTextBoxColumn887, Me.DataGridViewTextBoxColumn888, Me.DataGridViewTextBoxColumn889, Me.DataGridViewTextBoxColumn890, Me.DataGridViewTextBoxColumn891, Me.DataGridViewTextBoxColumn892, Me.DataGridViewTextBoxColumn893, Me.DataGridViewTextBoxColumn894, Me.DataGridViewTextBoxColumn895, Me.DataGridViewTextBoxColumn896, Me.DataGridViewTextBoxColumn897, Me.DataGridViewTextBoxColumn898, Me.DataGridViewTextBoxColumn899, Me.DataGridViewTextBoxColumn900, Me.DataGridViewTextBoxColumn901, Me.DataGridViewTextBoxColumn902, Me.DataGridViewTextBoxColumn903, Me.DataGridViewTextBoxColumn904, Me.DataGridViewTextBoxColumn905, Me.DataGridViewTextBoxColumn906, Me.DataGridViewTextBoxColumn907, Me.DataGridViewTextBoxColumn908, Me.DataGridViewTextBoxColumn909, Me.DataGridViewTextBoxColumn910, Me.DataGridViewTextBoxColumn911, Me.DataGridViewTextBoxColumn912, Me.DataGridViewTextBoxColumn913, Me.DataGridViewTextBoxColumn914, Me.DataGridViewTextBoxColumn915, Me.DataGridViewTextBoxColumn916, Me.DataGridViewTextBoxColumn917, Me.DataGridViewTextBoxColumn918, Me.DataGridViewTextBoxColumn919, Me.DataGridViewTextBoxColumn920, Me.DataGridViewTextBoxColumn921, Me.DataGridViewTextBoxColumn922, Me.DataGridViewTextBoxColumn923, Me.DataGridViewTextBoxColumn924, Me.DataGridViewTextBoxColumn925, Me.DataGridViewTextBoxColumn926, Me.DataGridViewTextBoxColumn927, Me.DataGridViewTextBoxColumn928, Me.DataGridViewTextBoxColumn929, Me.DataGridViewTextBoxColumn930, Me.DataGridViewTextBoxColumn931, Me.DataGridViewTextBoxColumn932, Me.DataGridViewTextBoxColumn933, Me.DataGridViewTextBoxColumn934, Me.DataGridViewTextBoxColumn935, Me.DataGridViewTextBoxColumn936, Me.DataGridViewTextBoxColumn937, Me.DataGridViewTextBoxColumn938, Me.DataGridViewTextBoxColumn939, Me.DataGridViewTextBoxColumn940, Me.DataGridViewTextBoxColumn941, Me.DataGridViewTextBoxColumn942, Me.DataGridViewTextBoxColumn943, Me.DataGridViewTextBoxColumn944, Me.DataGridViewTextBoxColumn945, Me.DataGridViewTextBoxColumn946, Me.DataGridViewTextBoxColumn947, Me.DataGridViewTextBoxColumn948, Me.DataGridViewTextBoxColumn949, Me.DataGridViewTextBoxColumn950, Me.DataGridViewTextBoxColumn951, Me.DataGridViewTextBoxColumn952, Me.DataGridViewTextBoxColumn953, Me.DataGridViewTextBoxColumn954, Me.DataGridViewTextBoxColumn955, Me.DataGridViewTextBoxColumn956, Me.DataGridViewTextBoxColumn957, Me.DataGridViewTextBoxColumn958, Me.DataGridViewTextBoxColumn959, Me.DataGridViewTextBoxColumn960, Me.DataGridViewTextBoxColumn961, Me.DataGridViewTextBoxColumn962, Me.DataGridViewTextBoxColumn963, Me.DataGridViewTextBoxColumn964, Me.DataGridViewTextBoxColumn965, Me.DataGridViewTextBoxColumn966, Me.DataGridViewTextBoxColumn967, Me.DataGridViewTextBoxColumn968, Me.DataGridViewTextBoxColumn969, Me.DataGridViewTextBoxColumn970, Me.DataGridViewTextBoxColumn971, Me.DataGridViewTextBoxColumn972, Me.DataGridViewTextBoxColumn973, Me.DataGridViewTextBoxColumn974, Me.DataGridViewTextBoxColumn975, Me.DataGridViewTextBoxColumn976, Me.DataGridViewTextBoxColumn977, Me.DataGridViewTextBoxColumn978, Me.DataGridViewTextBoxColumn979, Me.DataGridViewTextBoxColumn980, Me.DataGridViewTextBoxColumn981, Me.DataGridViewTextBoxColumn982, Me.DataGridViewTextBoxColumn983, Me.DataGridViewTextBoxColumn984, Me.DataGridViewTextBoxColumn985})
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.DataSource = Me.DersKapatmaSinifBindingSource
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.MultiSelect = False
        Me.DataGridView6.Location = New System.Drawing.Point(360, 126)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(320, 360)
        Me.DataGridViewTextBoxColumn845.DataPropertyName = "PlanAdi"
        Me.DataGridViewTextBoxColumn845.Width = 297
        Me.DataGridViewTextBoxColumn845.HeaderText = "Plan Adi"
        Me.DataGridViewTextBoxColumn846.DataPropertyName = "m1m"
        Me.DataGridViewTextBoxColumn846.Visible = False
        Me.DataGridViewTextBoxColumn846.HeaderText = "m1m"
        Me.DataGridViewTextBoxColumn847.DataPropertyName = "m2m"
        Me.DataGridViewTextBoxColumn847.Visible = False
        Me.DataGridViewTextBoxColumn847.HeaderText = "m2m"
        Me.DataGridViewTextBoxColumn848.DataPropertyName = "m3m"
        Me.DataGridViewTextBoxColumn848.Visible = False
        Me.DataGridViewTextBoxColumn848.HeaderText = "m3m"
        Me.DataGridViewTextBoxColumn849.DataPropertyName = "m4m"
        Me.DataGridViewTextBoxColumn849.Visible = False
        Me.DataGridViewTextBoxColumn849.HeaderText = "m4m"
        Me.DataGridViewTextBoxColumn850.DataPropertyName = "m5m"
        Me.DataGridViewTextBoxColumn850.Visible = False
        Me.DataGridViewTextBoxColumn850.HeaderText = "m5m"
        Me.DataGridViewTextBoxColumn851.DataPropertyName = "m6m"
        Me.DataGridViewTextBoxColumn851.Visible = False
        Me.DataGridViewTextBoxColumn851.HeaderText = "m6m"
        Me.DataGridViewTextBoxColumn852.DataPropertyName = "m7m"
        Me.DataGridViewTextBoxColumn852.Visible = False
        Me.DataGridViewTextBoxColumn852.HeaderText = "m7m"
        Me.DataGridViewTextBoxColumn853.DataPropertyName = "m8m"
        Me.DataGridViewTextBoxColumn853.Visible = False
        Me.DataGridViewTextBoxColumn853.HeaderText = "m8m"
        Me.DataGridViewTextBoxColumn854.DataPropertyName = "m9m"
        Me.DataGridViewTextBoxColumn854.Visible = False
        Me.DataGridViewTextBoxColumn854.HeaderText = "m9m"
        Me.DataGridViewTextBoxColumn855.DataPropertyName = "m10m"
        Me.DataGridViewTextBoxColumn855.Visible = False
        Me.DataGridViewTextBoxColumn855.HeaderText = "m10m"
        Me.DataGridViewTextBoxColumn856.DataPropertyName = "m11m"
        Me.DataGridViewTextBoxColumn856.Visible = False
        Me.DataGridViewTextBoxColumn856.HeaderText = "m11m"
        Me.DataGridViewTextBoxColumn857.DataPropertyName = "m12m"
        Me.DataGridViewTextBoxColumn857.Visible = False
        Me.DataGridViewTextBoxColumn857.HeaderText = "m12m"
        Me.DataGridViewTextBoxColumn858.DataPropertyName = "m13m"
        Me.DataGridViewTextBoxColumn858.Visible = False
        Me.DataGridViewTextBoxColumn858.HeaderText = "m13m"
        Me.DataGridViewTextBoxColumn859.DataPropertyName = "m14m"
        Me.DataGridViewTextBoxColumn859.Visible = False
        Me.DataGridViewTextBoxColumn859.HeaderText = "m14m"
        Me.DataGridViewTextBoxColumn860.DataPropertyName = "m15m"
        Me.DataGridViewTextBoxColumn860.Visible = False
        Me.DataGridViewTextBoxColumn860.HeaderText = "m15m"
        Me.DataGridViewTextBoxColumn861.DataPropertyName = "m16m"
        Me.DataGridViewTextBoxColumn861.Visible = False
        Me.DataGridViewTextBoxColumn861.HeaderText = "m16m"
        Me.DataGridViewTextBoxColumn862.DataPropertyName = "m17m"
        Me.DataGridViewTextBoxColumn862.Visible = False
        Me.DataGridViewTextBoxColumn862.HeaderText = "m17m"
        Me.DataGridViewTextBoxColumn863.DataPropertyName = "m18m"
        Me.DataGridViewTextBoxColumn863.Visible = False
        Me.DataGridViewTextBoxColumn863.HeaderText = "m18m"
        Me.DataGridViewTextBoxColumn864.DataPropertyName = "m19m"
        Me.DataGridViewTextBoxColumn864.Visible = False
        Me.DataGridViewTextBoxColumn864.HeaderText = "m19m"
        Me.DataGridViewTextBoxColumn865.DataPropertyName = "m20m"
        Me.DataGridViewTextBoxColumn865.Visible = False
        Me.DataGridViewTextBoxColumn865.HeaderText = "m20m"
        Me.DataGridViewTextBoxColumn866.DataPropertyName = "m21m"
        Me.DataGridViewTextBoxColumn866.Visible = False
        Me.DataGridViewTextBoxColumn866.HeaderText = "m21m"
        Me.DataGridViewTextBoxColumn867.DataPropertyName = "m22m"
        Me.DataGridViewTextBoxColumn867.Visible = False
        Me.DataGridViewTextBoxColumn867.HeaderText = "m22m"
        Me.DataGridViewTextBoxColumn868.DataPropertyName = "m23m"
        Me.DataGridViewTextBoxColumn868.Visible = False
        Me.DataGridViewTextBoxColumn868.HeaderText = "m23m"
        Me.DataGridViewTextBoxColumn869.DataPropertyName = "m24m"
        Me.DataGridViewTextBoxColumn869.Visible = False
        Me.DataGridViewTextBoxColumn869.HeaderText = "m24m"
        Me.DataGridViewTextBoxColumn870.DataPropertyName = "m25m"
        Me.DataGridViewTextBoxColumn870.Visible = False
        Me.DataGridViewTextBoxColumn870.HeaderText = "m25m"
        Me.DataGridViewTextBoxColumn871.DataPropertyName = "m26m"
        Me.DataGridViewTextBoxColumn871.Visible = False
        Me.DataGridViewTextBoxColumn871.HeaderText = "m26m"
        Me.DataGridViewTextBoxColumn872.DataPropertyName = "m27m"
        Me.DataGridViewTextBoxColumn872.Visible = False
        Me.DataGridViewTextBoxColumn872.HeaderText = "m27m"
        Me.DataGridViewTextBoxColumn873.DataPropertyName = "m28m"
        Me.DataGridViewTextBoxColumn873.Visible = False
        Me.DataGridViewTextBoxColumn873.HeaderText = "m28m"
        Me.DataGridViewTextBoxColumn874.DataPropertyName = "m29m"
        Me.DataGridViewTextBoxColumn874.Visible = False
        Me.DataGridViewTextBoxColumn874.HeaderText = "m29m"
        Me.DataGridViewTextBoxColumn875.DataPropertyName = "m30m"
        Me.DataGridViewTextBoxColumn875.Visible = False
        Me.DataGridViewTextBoxColumn875.HeaderText = "m30m"
        Me.DataGridViewTextBoxColumn876.DataPropertyName = "m31m"
        Me.DataGridViewTextBoxColumn876.Visible = False
        Me.DataGridViewTextBoxColumn876.HeaderText = "m31m"
        Me.DataGridViewTextBoxColumn877.DataPropertyName = "m32m"
        Me.DataGridViewTextBoxColumn877.Visible = False
        Me.DataGridViewTextBoxColumn877.HeaderText = "m32m"
        Me.DataGridViewTextBoxColumn878.DataPropertyName = "m33m"
        Me.DataGridViewTextBoxColumn878.Visible = False
        Me.DataGridViewTextBoxColumn878.HeaderText = "m33m"
        Me.DataGridViewTextBoxColumn879.DataPropertyName = "m34m"
        Me.DataGridViewTextBoxColumn879.Visible = False
        Me.DataGridViewTextBoxColumn879.HeaderText = "m34m"
        Me.DataGridViewTextBoxColumn880.DataPropertyName = "m35m"
        Me.DataGridViewTextBoxColumn880.Visible = False
        Me.DataGridViewTextBoxColumn880.HeaderText = "m35m"
        Me.DataGridViewTextBoxColumn881.DataPropertyName = "m36m"
        Me.DataGridViewTextBoxColumn881.Visible = False
        Me.DataGridViewTextBoxColumn881.HeaderText = "m36m"
        Me.DataGridViewTextBoxColumn882.DataPropertyName = "m37m"
        Me.DataGridViewTextBoxColumn882.Visible = False
        Me.DataGridViewTextBoxColumn882.HeaderText = "m37m"
        Me.DataGridViewTextBoxColumn883.DataPropertyName = "m38m"
        Me.DataGridViewTextBoxColumn883.Visible = False
        Me.DataGridViewTextBoxColumn883.HeaderText = "m38m"
        Me.DataGridViewTextBoxColumn884.DataPropertyName = "m39m"
        Me.DataGridViewTextBoxColumn884.Visible = False
        Me.DataGridViewTextBoxColumn884.HeaderText = "m39m"
        Me.DataGridViewTextBoxColumn885.DataPropertyName = "m40m"
        Me.DataGridViewTextBoxColumn885.Visible = False
        Me.DataGridViewTextBoxColumn885.HeaderText = "m40m"
        Me.DataGridViewTextBoxColumn886.DataPropertyName = "m41m"
        Me.DataGridViewTextBoxColumn886.Visible = False
        Me.DataGridViewTextBoxColumn886.HeaderText = "m41m"
        Me.DataGridViewTextBoxColumn887.DataPropertyName = "m42m"
        Me.DataGridViewTextBoxColumn887.Visible = False
        Me.DataGridViewTextBoxColumn887.HeaderText = "m42m"
        Me.DataGridViewTextBoxColumn888.DataPropertyName = "m43m"
        Me.DataGridViewTextBoxColumn888.Visible = False
        Me.DataGridViewTextBoxColumn888.HeaderText = "m43m"
        Me.DataGridViewTextBoxColumn889.DataPropertyName = "m44m"
        Me.DataGridViewTextBoxColumn889.Visible = False
        Me.DataGridViewTextBoxColumn889.HeaderText = "m44m"
        Me.DataGridViewTextBoxColumn890.DataPropertyName = "m45m"
        Me.DataGridViewTextBoxColumn890.Visible = False
        Me.DataGridViewTextBoxColumn890.HeaderText = "m45m"
        Me.DataGridViewTextBoxColumn891.DataPropertyName = "m46m"
        Me.DataGridViewTextBoxColumn891.Visible = False
        Me.DataGridViewTextBoxColumn891.HeaderText = "m46m"
        Me.DataGridViewTextBoxColumn892.DataPropertyName = "m47m"
        Me.DataGridViewTextBoxColumn892.Visible = False
        Me.DataGridViewTextBoxColumn892.HeaderText = "m47m"
        Me.DataGridViewTextBoxColumn893.DataPropertyName = "m48m"
        Me.DataGridViewTextBoxColumn893.Visible = False
        Me.DataGridViewTextBoxColumn893.HeaderText = "m48m"
        Me.DataGridViewTextBoxColumn894.DataPropertyName = "m49m"
        Me.DataGridViewTextBoxColumn894.Visible = False
        Me.DataGridViewTextBoxColumn894.HeaderText = "m49m"
        Me.DataGridViewTextBoxColumn895.DataPropertyName = "m50m"
        Me.DataGridViewTextBoxColumn895.Visible = False
        Me.DataGridViewTextBoxColumn895.HeaderText = "m50m"
        Me.DataGridViewTextBoxColumn896.DataPropertyName = "m51m"
        Me.DataGridViewTextBoxColumn896.Visible = False
        Me.DataGridViewTextBoxColumn896.HeaderText = "m51m"
        Me.DataGridViewTextBoxColumn897.DataPropertyName = "m52m"
        Me.DataGridViewTextBoxColumn897.Visible = False
        Me.DataGridViewTextBoxColumn897.HeaderText = "m52m"
        Me.DataGridViewTextBoxColumn898.DataPropertyName = "m53m"
        Me.DataGridViewTextBoxColumn898.Visible = False
        Me.DataGridViewTextBoxColumn898.HeaderText = "m53m"
        Me.DataGridViewTextBoxColumn899.DataPropertyName = "m54m"
        Me.DataGridViewTextBoxColumn899.Visible = False
        Me.DataGridViewTextBoxColumn899.HeaderText = "m54m"
        Me.DataGridViewTextBoxColumn900.DataPropertyName = "m55m"
        Me.DataGridViewTextBoxColumn900.Visible = False
        Me.DataGridViewTextBoxColumn900.HeaderText = "m55m"
        Me.DataGridViewTextBoxColumn901.DataPropertyName = "m56m"
        Me.DataGridViewTextBoxColumn901.Visible = False
        Me.DataGridViewTextBoxColumn901.HeaderText = "m56m"
        Me.DataGridViewTextBoxColumn902.DataPropertyName = "m57m"
        Me.DataGridViewTextBoxColumn902.Visible = False
        Me.DataGridViewTextBoxColumn902.HeaderText = "m57m"
        Me.DataGridViewTextBoxColumn903.DataPropertyName = "m58m"
        Me.DataGridViewTextBoxColumn903.Visible = False
        Me.DataGridViewTextBoxColumn903.HeaderText = "m58m"
        Me.DataGridViewTextBoxColumn904.DataPropertyName = "m59m"
        Me.DataGridViewTextBoxColumn904.Visible = False
        Me.DataGridViewTextBoxColumn904.HeaderText = "m59m"
        Me.DataGridViewTextBoxColumn905.DataPropertyName = "m60m"
        Me.DataGridViewTextBoxColumn905.Visible = False
        Me.DataGridViewTextBoxColumn905.HeaderText = "m60m"
        Me.DataGridViewTextBoxColumn906.DataPropertyName = "m61m"
        Me.DataGridViewTextBoxColumn906.Visible = False
        Me.DataGridViewTextBoxColumn906.HeaderText = "m61m"
        Me.DataGridViewTextBoxColumn907.DataPropertyName = "m62m"
        Me.DataGridViewTextBoxColumn907.Visible = False
        Me.DataGridViewTextBoxColumn907.HeaderText = "m62m"
        Me.DataGridViewTextBoxColumn908.DataPropertyName = "m63m"
        Me.DataGridViewTextBoxColumn908.Visible = False
        Me.DataGridViewTextBoxColumn908.HeaderText = "m63m"
        Me.DataGridViewTextBoxColumn909.DataPropertyName = "m64m"
        Me.DataGridViewTextBoxColumn909.Visible = False
        Me.DataGridViewTextBoxColumn909.HeaderText = "m64m"
        Me.DataGridViewTextBoxColumn910.DataPropertyName = "m65m"
        Me.DataGridViewTextBoxColumn910.Visible = False
        Me.DataGridViewTextBoxColumn910.HeaderText = "m65m"
        Me.DataGridViewTextBoxColumn911.DataPropertyName = "m66m"
        Me.DataGridViewTextBoxColumn911.Visible = False
        Me.DataGridViewTextBoxColumn911.HeaderText = "m66m"
        Me.DataGridViewTextBoxColumn912.DataPropertyName = "m67m"
        Me.DataGridViewTextBoxColumn912.Visible = False
        Me.DataGridViewTextBoxColumn912.HeaderText = "m67m"
        Me.DataGridViewTextBoxColumn913.DataPropertyName = "m68m"
        Me.DataGridViewTextBoxColumn913.Visible = False
        Me.DataGridViewTextBoxColumn913.HeaderText = "m68m"
        Me.DataGridViewTextBoxColumn914.DataPropertyName = "m69m"
        Me.DataGridViewTextBoxColumn914.Visible = False
        Me.DataGridViewTextBoxColumn914.HeaderText = "m69m"
        Me.DataGridViewTextBoxColumn915.DataPropertyName = "m70m"
        Me.DataGridViewTextBoxColumn915.Visible = False
        Me.DataGridViewTextBoxColumn915.HeaderText = "m70m"
        Me.DataGridViewTextBoxColumn916.DataPropertyName = "m71m"
        Me.DataGridViewTextBoxColumn916.Visible = False
        Me.DataGridViewTextBoxColumn916.HeaderText = "m71m"
        Me.DataGridViewTextBoxColumn917.DataPropertyName = "m72m"
        Me.DataGridViewTextBoxColumn917.Visible = False
        Me.DataGridViewTextBoxColumn917.HeaderText = "m72m"
        Me.DataGridViewTextBoxColumn918.DataPropertyName = "m73m"
        Me.DataGridViewTextBoxColumn918.Visible = False
        Me.DataGridViewTextBoxColumn918.HeaderText = "m73m"
        Me.DataGridViewTextBoxColumn919.DataPropertyName = "m74m"
        Me.DataGridViewTextBoxColumn919.Visible = False
        Me.DataGridViewTextBoxColumn919.HeaderText = "m74m"
        Me.DataGridViewTextBoxColumn920.DataPropertyName = "m75m"
        Me.DataGridViewTextBoxColumn920.Visible = False
        Me.DataGridViewTextBoxColumn920.HeaderText = "m75m"
        Me.DataGridViewTextBoxColumn921.DataPropertyName = "m76m"
        Me.DataGridViewTextBoxColumn921.Visible = False
        Me.DataGridViewTextBoxColumn921.HeaderText = "m76m"
        Me.DataGridViewTextBoxColumn922.DataPropertyName = "m77m"
        Me.DataGridViewTextBoxColumn922.Visible = False
        Me.DataGridViewTextBoxColumn922.HeaderText = "m77m"
        Me.DataGridViewTextBoxColumn923.DataPropertyName = "m78m"
        Me.DataGridViewTextBoxColumn923.Visible = False
        Me.DataGridViewTextBoxColumn923.HeaderText = "m78m"
        Me.DataGridViewTextBoxColumn924.DataPropertyName = "m79m"
        Me.DataGridViewTextBoxColumn924.Visible = False
        Me.DataGridViewTextBoxColumn924.HeaderText = "m79m"
        Me.DataGridViewTextBoxColumn925.DataPropertyName = "m80m"
        Me.DataGridViewTextBoxColumn925.Visible = False
        Me.DataGridViewTextBoxColumn925.HeaderText = "m80m"
        Me.DataGridViewTextBoxColumn926.DataPropertyName = "m81m"
        Me.DataGridViewTextBoxColumn926.Visible = False
        Me.DataGridViewTextBoxColumn926.HeaderText = "m81m"
        Me.DataGridViewTextBoxColumn927.DataPropertyName = "m82m"
        Me.DataGridViewTextBoxColumn927.Visible = False
        Me.DataGridViewTextBoxColumn927.HeaderText = "m82m"
        Me.DataGridViewTextBoxColumn928.DataPropertyName = "m83m"
        Me.DataGridViewTextBoxColumn928.Visible = False
        Me.DataGridViewTextBoxColumn928.HeaderText = "m83m"
        Me.DataGridViewTextBoxColumn929.DataPropertyName = "m84m"
        Me.DataGridViewTextBoxColumn929.Visible = False
        Me.DataGridViewTextBoxColumn929.HeaderText = "m84m"
        Me.DataGridViewTextBoxColumn930.DataPropertyName = "m85m"
        Me.DataGridViewTextBoxColumn930.Visible = False
        Me.DataGridViewTextBoxColumn930.HeaderText = "m85m"
        Me.DataGridViewTextBoxColumn931.DataPropertyName = "m86m"
        Me.DataGridViewTextBoxColumn931.Visible = False
        Me.DataGridViewTextBoxColumn931.HeaderText = "m86m"
        Me.DataGridViewTextBoxColumn932.DataPropertyName = "m87m"
        Me.DataGridViewTextBoxColumn932.Visible = False
        Me.DataGridViewTextBoxColumn932.HeaderText = "m87m"
        Me.DataGridViewTextBoxColumn933.DataPropertyName = "m88m"
        Me.DataGridViewTextBoxColumn933.Visible = False
        Me.DataGridViewTextBoxColumn933.HeaderText = "m88m"
        Me.DataGridViewTextBoxColumn934.DataPropertyName = "m89m"
        Me.DataGridViewTextBoxColumn934.Visible = False
        Me.DataGridViewTextBoxColumn934.HeaderText = "m89m"
        Me.DataGridViewTextBoxColumn935.DataPropertyName = "m90m"
        Me.DataGridViewTextBoxColumn935.Visible = False
        Me.DataGridViewTextBoxColumn935.HeaderText = "m90m"
        Me.DataGridViewTextBoxColumn936.DataPropertyName = "m91m"
        Me.DataGridViewTextBoxColumn936.Visible = False
        Me.DataGridViewTextBoxColumn936.HeaderText = "m91m"
        Me.DataGridViewTextBoxColumn937.DataPropertyName = "m92m"
        Me.DataGridViewTextBoxColumn937.Visible = False
        Me.DataGridViewTextBoxColumn937.HeaderText = "m92m"
        Me.DataGridViewTextBoxColumn938.DataPropertyName = "m93m"
        Me.DataGridViewTextBoxColumn938.Visible = False
        Me.DataGridViewTextBoxColumn938.HeaderText = "m93m"
        Me.DataGridViewTextBoxColumn939.DataPropertyName = "m94m"
        Me.DataGridViewTextBoxColumn939.Visible = False
        Me.DataGridViewTextBoxColumn939.HeaderText = "m94m"
        Me.DataGridViewTextBoxColumn940.DataPropertyName = "m95m"
        Me.DataGridViewTextBoxColumn940.Visible = False
        Me.DataGridViewTextBoxColumn940.HeaderText = "m95m"
        Me.DataGridViewTextBoxColumn941.DataPropertyName = "m96m"
        Me.DataGridViewTextBoxColumn941.Visible = False
        Me.DataGridViewTextBoxColumn941.HeaderText = "m96m"
        Me.DataGridViewTextBoxColumn942.DataPropertyName = "m97m"
        Me.DataGridViewTextBoxColumn942.Visible = False
        Me.DataGridViewTextBoxColumn942.HeaderText = "m97m"
        Me.DataGridViewTextBoxColumn943.DataPropertyName = "m98m"
        Me.DataGridViewTextBoxColumn943.Visible = False
        Me.DataGridViewTextBoxColumn943.HeaderText = "m98m"
        Me.DataGridViewTextBoxColumn944.DataPropertyName = "m99m"
        Me.DataGridViewTextBoxColumn944.Visible = False
        Me.DataGridViewTextBoxColumn944.HeaderText = "m99m"
        Me.DataGridViewTextBoxColumn945.DataPropertyName = "m100m"
        Me.DataGridViewTextBoxColumn945.Visible = False
        Me.DataGridViewTextBoxColumn945.HeaderText = "m100m"
        Me.DataGridViewTextBoxColumn946.DataPropertyName = "m101m"
        Me.DataGridViewTextBoxColumn946.Visible = False
        Me.DataGridViewTextBoxColumn946.HeaderText = "m101m"
        Me.DataGridViewTextBoxColumn947.DataPropertyName = "m102m"
        Me.DataGridViewTextBoxColumn947.Visible = False
        Me.DataGridViewTextBoxColumn947.HeaderText = "m102m"
        Me.DataGridViewTextBoxColumn948.DataPropertyName = "m103m"
        Me.DataGridViewTextBoxColumn948.Visible = False
        Me.DataGridViewTextBoxColumn948.HeaderText = "m103m"
        Me.DataGridViewTextBoxColumn949.DataPropertyName = "m104m"
        Me.DataGridViewTextBoxColumn949.Visible = False
        Me.DataGridViewTextBoxColumn949.HeaderText = "m104m"
        Me.DataGridViewTextBoxColumn950.DataPropertyName = "m105m"
        Me.DataGridViewTextBoxColumn950.Visible = False
        Me.DataGridViewTextBoxColumn950.HeaderText = "m105m"
        Me.DataGridViewTextBoxColumn951.DataPropertyName = "m106m"
        Me.DataGridViewTextBoxColumn951.Visible = False
        Me.DataGridViewTextBoxColumn951.HeaderText = "m106m"
        Me.DataGridViewTextBoxColumn952.DataPropertyName = "m107m"
        Me.DataGridViewTextBoxColumn952.Visible = False
        Me.DataGridViewTextBoxColumn952.HeaderText = "m107m"
        Me.DataGridViewTextBoxColumn953.DataPropertyName = "m108m"
        Me.DataGridViewTextBoxColumn953.Visible = False
        Me.DataGridViewTextBoxColumn953.HeaderText = "m108m"
        Me.DataGridViewTextBoxColumn954.DataPropertyName = "m109m"
        Me.DataGridViewTextBoxColumn954.Visible = False
        Me.DataGridViewTextBoxColumn954.HeaderText = "m109m"
        Me.DataGridViewTextBoxColumn955.DataPropertyName = "m110m"
        Me.DataGridViewTextBoxColumn955.Visible = False
        Me.DataGridViewTextBoxColumn955.HeaderText = "m110m"
        Me.DataGridViewTextBoxColumn956.DataPropertyName = "m111m"
        Me.DataGridViewTextBoxColumn956.Visible = False
        Me.DataGridViewTextBoxColumn956.HeaderText = "m111m"
        Me.DataGridViewTextBoxColumn957.DataPropertyName = "m112m"
        Me.DataGridViewTextBoxColumn957.Visible = False
        Me.DataGridViewTextBoxColumn957.HeaderText = "m112m"
        Me.DataGridViewTextBoxColumn958.DataPropertyName = "m113m"
        Me.DataGridViewTextBoxColumn958.Visible = False
        Me.DataGridViewTextBoxColumn958.HeaderText = "m113m"
        Me.DataGridViewTextBoxColumn959.DataPropertyName = "m114m"
        Me.DataGridViewTextBoxColumn959.Visible = False
        Me.DataGridViewTextBoxColumn959.HeaderText = "m114m"
        Me.DataGridViewTextBoxColumn960.DataPropertyName = "m115m"
        Me.DataGridViewTextBoxColumn960.Visible = False
        Me.DataGridViewTextBoxColumn960.HeaderText = "m115m"
        Me.DataGridViewTextBoxColumn961.DataPropertyName = "m116m"
        Me.DataGridViewTextBoxColumn961.Visible = False
        Me.DataGridViewTextBoxColumn961.HeaderText = "m116m"
        Me.DataGridViewTextBoxColumn962.DataPropertyName = "m117m"
        Me.DataGridViewTextBoxColumn962.Visible = False
        Me.DataGridViewTextBoxColumn962.HeaderText = "m117m"
        Me.DataGridViewTextBoxColumn963.DataPropertyName = "m118m"
        Me.DataGridViewTextBoxColumn963.Visible = False
        Me.DataGridViewTextBoxColumn963.HeaderText = "m118m"
        Me.DataGridViewTextBoxColumn964.DataPropertyName = "m119m"
        Me.DataGridViewTextBoxColumn964.Visible = False
        Me.DataGridViewTextBoxColumn964.HeaderText = "m119m"
        Me.DataGridViewTextBoxColumn965.DataPropertyName = "m120m"
        Me.DataGridViewTextBoxColumn965.Visible = False
        Me.DataGridViewTextBoxColumn965.HeaderText = "m120m"
        Me.DataGridViewTextBoxColumn966.DataPropertyName = "m121m"
        Me.DataGridViewTextBoxColumn966.Visible = False
        Me.DataGridViewTextBoxColumn966.HeaderText = "m121m"
        Me.DataGridViewTextBoxColumn967.DataPropertyName = "m122m"
        Me.DataGridViewTextBoxColumn967.Visible = False
        Me.DataGridViewTextBoxColumn967.HeaderText = "m122m"
        Me.DataGridViewTextBoxColumn968.DataPropertyName = "m123m"
        Me.DataGridViewTextBoxColumn968.Visible = False
        Me.DataGridViewTextBoxColumn968.HeaderText = "m123m"
        Me.DataGridViewTextBoxColumn969.DataPropertyName = "m124m"
        Me.DataGridViewTextBoxColumn969.Visible = False
        Me.DataGridViewTextBoxColumn969.HeaderText = "m124m"
        Me.DataGridViewTextBoxColumn970.DataPropertyName = "m125m"
        Me.DataGridViewTextBoxColumn970.Visible = False
        Me.DataGridViewTextBoxColumn970.HeaderText = "m125m"
        Me.DataGridViewTextBoxColumn971.DataPropertyName = "m126m"
        Me.DataGridViewTextBoxColumn971.Visible = False
        Me.DataGridViewTextBoxColumn971.HeaderText = "m126m"
        Me.DataGridViewTextBoxColumn972.DataPropertyName = "m127m"
        Me.DataGridViewTextBoxColumn972.Visible = False
        Me.DataGridViewTextBoxColumn972.HeaderText = "m127m"
        Me.DataGridViewTextBoxColumn973.DataPropertyName = "m128m"
        Me.DataGridViewTextBoxColumn973.Visible = False
        Me.DataGridViewTextBoxColumn973.HeaderText = "m128m"
        Me.DataGridViewTextBoxColumn974.DataPropertyName = "m129m"
        Me.DataGridViewTextBoxColumn974.Visible = False
        Me.DataGridViewTextBoxColumn974.HeaderText = "m129m"
        Me.DataGridViewTextBoxColumn975.DataPropertyName = "m130m"
        Me.DataGridViewTextBoxColumn975.Visible = False
        Me.DataGridViewTextBoxColumn975.HeaderText = "m130m"
        Me.DataGridViewTextBoxColumn976.DataPropertyName = "m131m"
        Me.DataGridViewTextBoxColumn976.Visible = False
        Me.DataGridViewTextBoxColumn976.HeaderText = "m131m"
        Me.DataGridViewTextBoxColumn977.DataPropertyName = "m132m"
        Me.DataGridViewTextBoxColumn977.Visible = False
        Me.DataGridViewTextBoxColumn977.HeaderText = "m132m"
        Me.DataGridViewTextBoxColumn978.DataPropertyName = "m133m"
        Me.DataGridViewTextBoxColumn978.Visible = False
        Me.DataGridViewTextBoxColumn978.HeaderText = "m133m"
        Me.DataGridViewTextBoxColumn979.DataPropertyName = "m134m"
        Me.DataGridViewTextBoxColumn979.Visible = False
        Me.DataGridViewTextBoxColumn979.HeaderText = "m134m"
        Me.DataGridViewTextBoxColumn980.DataPropertyName = "m135m"
        Me.DataGridViewTextBoxColumn980.Visible = False
        Me.DataGridViewTextBoxColumn980.HeaderText = "m135m"
        Me.DataGridViewTextBoxColumn981.DataPropertyName = "m136m"
        Me.DataGridViewTextBoxColumn981.Visible = False
        Me.DataGridViewTextBoxColumn981.HeaderText = "m136m"
        Me.DataGridViewTextBoxColumn982.DataPropertyName = "m137m"
        Me.DataGridViewTextBoxColumn982.Visible = False
        Me.DataGridViewTextBoxColumn982.HeaderText = "m137m"
        Me.DataGridViewTextBoxColumn983.DataPropertyName = "m138m"
        Me.DataGridViewTextBoxColumn983.Visible = False
        Me.DataGridViewTextBoxColumn983.HeaderText = "m138m"
        Me.DataGridViewTextBoxColumn984.DataPropertyName = "m139m"
        Me.DataGridViewTextBoxColumn984.Visible = False
        Me.DataGridViewTextBoxColumn984.HeaderText = "m139m"
        Me.DataGridViewTextBoxColumn985.DataPropertyName = "m140m"
        Me.DataGridViewTextBoxColumn985.Visible = False
        Me.DataGridViewTextBoxColumn985.HeaderText = "m140m"
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label224.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label224.Location = New System.Drawing.Point(360, 494)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(100, 24)
        Me.Label224.Text = "Yukle"
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label225.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label225.Location = New System.Drawing.Point(470, 494)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(100, 24)
        Me.Label225.Text = "Sil"
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label226.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label226.Location = New System.Drawing.Point(580, 494)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(100, 24)
        Me.Label226.Text = "Kapat"
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1044, 690)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yeni Kayit"
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SilinenOgrencilerDataGridView)
        Me.Controls.Add(Me.SilinenOgretmenlerDataGridView)
        Me.Controls.Add(Me.BilgiSonDataGridView)
        Me.Controls.Add(Me.BranslarDataGridView)
        Me.Controls.Add(Me.OgrenciSiniflariDataGridView)
        Me.Controls.Add(Me.SaatlerDataGridView)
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
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaSinifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgiSonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgiSonDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
