Imports WindowsApplication1.com.vatansms.panel
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Diagnostics
Imports System.Net.Mail


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form76
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents OgrSinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdSoyad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesajMetni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kontor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This binding source and its adapter sit on the Gonderim_Gecmisi table of Database3DataSet.
    ''' New rows added through the binding source reach the database only after the adapter's Update
    ''' or the manager's UpdateAll runs.
    ''' </summary>
    Friend WithEvents Gonderim_GecmisiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gonderim_GecmisiTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.Gonderim_GecmisiTableAdapter

    ''' <summary>
    ''' The web-service proxy is created by a field initializer, once per form instance, before the
    ''' body of Sub New runs. ASMX proxy methods called without their Async variants block the
    ''' calling thread until the server replies, so calling them from the UI thread freezes the form
    ''' for that time.
    ''' </summary>
    Dim ws As WindowsApplication1.com.vatansms.panel.OztekSmsWebService = New WindowsApplication1.com.vatansms.panel.OztekSmsWebService
    ''' <summary>
    ''' Class-level Dim fields are Private. They last as long as the form instance, so their values
    ''' carry over from one event call to the next.
    ''' </summary>
    Dim NewPoint As New System.Drawing.Point
    ''' <summary>
    ''' X and Y both start at 0.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' These public fields can be read and written by any code that holds a reference to this form.
    ''' The Integer starts at 0 and the Boolean at False.
    ''' </summary>
    Public SecilenMiktar As Integer
    Public IslemYap As Boolean
    ''' <summary>
    ''' FromArgb with three arguments sets alpha to 255, so these two colours are fully opaque. This
    ''' one is red 28, green 113, blue 170.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    ''' <summary>
    ''' This colour is red 140, green 198, blue 236, also opaque.
    ''' </summary>
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' In VB the number in the declaration is the upper bound, so Numaralar(9999) has 10000 slots,
    ''' indexed 0 to 9999. Every slot starts as Nothing, and writing to index 10000 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Numaralar(9999) As String
    ''' <summary>
    ''' Mesajlar has the same bounds as Numaralar, so any index that is valid for one array is valid
    ''' for the other. Its slots also start as Nothing.
    ''' </summary>
    Public Mesajlar(9999) As String
    ''' <summary>
    ''' Mesaj_Adeti starts at 0 and is public, so other forms can change it.
    ''' </summary>
    Public Mesaj_Adeti As Integer
    ''' <summary>
    ''' Each name on this line is its own String and starts as Nothing. VB's = operator treats
    ''' Nothing as equal to "", but calling a member such as .Length or .Trim on Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Public Kullanici_Adi, Sifresi, Gonderen_Adi As String
    ''' <summary>
    ''' Mesaj_ID stays Nothing until code assigns it. It is public, so any holder of the form can
    ''' set or read it.
    ''' </summary>
    Public Mesaj_ID As String

    ''' <summary>
    ''' Field initializers such as the proxy, the colours and the arrays run before
    ''' InitializeComponent. InitializeComponent then creates and lays out every control, so
    ''' anything that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its resources even if disposing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then, so only the base cleanup runs. components is Nothing when
            ' the designer added no components that need disposing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose destroys the window handle and disposes the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
