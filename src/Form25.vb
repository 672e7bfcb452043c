Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's own cleanup still runs even if releasing
        ' the component container throws, so the window handle is not left behind.
        Try
            ' The disposing flag is True only on an explicit Dispose call, not during
            ' finalization. Other managed objects may already be finalized by then, so the
            ' container is touched only in the True case. The container can also be Nothing when
            ' no designer component required it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag through lets the base Form tell explicit disposal
            ' apart from finalization and release its handle and child controls accordingly.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents OgrSinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdSoyad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesajMetni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kontor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Gonderim_GecmisiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gonderim_GecmisiTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.Gonderim_GecmisiTableAdapter

    Dim ws As New com.vatansms.panel.OztekSmsWebService
    ''' <summary>
    ''' Point is a structure, so New Point starts at (0, 0), and assigning it elsewhere copies the
    ''' value instead of sharing it.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' This field is private and starts at 0 for each new form instance.
    ''' </summary>
    Dim KacMesaj As Integer
    ''' <summary>
    ''' The field is Public, so other forms can read or set it directly. It starts at 0 until
    ''' something assigns it.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' The field is Public and starts as False. Any flag meaning carried across forms depends on
    ''' callers setting it before this form acts.
    ''' </summary>
    Public IslemYap As Boolean

    ''' <summary>
    ''' FromArgb with three arguments sets alpha to 255, so this colour is fully opaque with red 28,
    ''' green 113 and blue 170.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    ''' <summary>
    ''' Every channel is higher than in the previous colour (140 against 28, 198 against 113, 236
    ''' against 170), so this opaque shade is noticeably lighter.
    ''' </summary>
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    ''' <summary>
    ''' In VB the declared bound is the upper index, so each of these two arrays has 10,000 slots, 0
    ''' through 9999. Writing index 10000 throws IndexOutOfRangeException. Unwritten slots stay
    ''' Nothing, so a loop over the whole array meets Nothing for every slot not yet filled.
    ''' </summary>
    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String
    ''' <summary>
    ''' This field starts at 0. Nothing in this class ties it to the 10,000 array slots, so code
    ''' using it as a loop limit over the arrays must keep it at or below 10,000.
    ''' </summary>
    Public Mesaj_Adeti As Integer

    ''' <summary>
    ''' These four Public strings start as Nothing, not as text. Code that reads them before another
    ''' form assigns them must allow for Nothing, or calls such as .Length on them will throw
    ''' NullReferenceException.
    ''' </summary>
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    Public Mesaj_ID As String

    ''' <summary>
    ''' An explicit Sub New in a designer partial class replaces the default constructor. Any setup
    ''' added here that touches the declared controls therefore belongs after the
    ''' InitializeComponent call, never before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
