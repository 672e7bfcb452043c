Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OgrSinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdSoyad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesajMetni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kontor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' BeklePanel and BekleResmi are an ordinary panel and picture box. Whether and when they
    ''' appear depends only on the Visible changes made elsewhere in the form.
    ''' </summary>
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This adapter and binding source work on the Gonderim_Gecmisi table of Database3DataSet. New
    ''' rows in that table are stored only after this adapter's Update or the manager's UpdateAll
    ''' runs.
    ''' </summary>
    Friend WithEvents Gonderim_GecmisiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gonderim_GecmisiTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.Gonderim_GecmisiTableAdapter

    Dim X As Integer
    Dim Y As Integer
    ''' <summary>
    ''' This field is public, so other forms can set it before this form runs its code. It starts at
    ''' 0.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' This field is public and starts as False until some code sets it.
    ''' </summary>
    Public IslemYap As Boolean
    ''' <summary>
    ''' Nothing in these declarations ties Mesaj_Adeti to the length of Numaralar or Mesajlar. Code
    ''' that loops up to Mesaj_Adeti has to keep the count and the arrays in step itself, or an
    ''' index can run past the end of an array.
    ''' </summary>
    Public Mesaj_Adeti As Integer
    ''' <summary>
    ''' These public String fields start as Nothing, not as empty strings. Code that concatenates
    ''' them, or passes them on, receives Nothing until another form or method fills them in.
    ''' </summary>
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    ''' <summary>
    ''' Mesaj_ID is a String, not a number, so it keeps whatever text is assigned to it unchanged,
    ''' leading zeros included.
    ''' </summary>
    Public Mesaj_ID As String

End Class
