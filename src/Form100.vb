<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form100
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridViewTextBoxColumn1 to DataGridViewTextBoxColumn14 are declared after the
    ''' higher-numbered columns. The numbers in field names are fixed identifiers and say nothing
    ''' about on-screen order, which each column's DisplayIndex sets.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' derslik breaks the numbered naming pattern but is an ordinary column field. Code refers to
    ''' it by exactly this identifier.
    ''' </summary>
    Friend WithEvents derslik As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' GeciciMi is Public, so any code holding a Form100 instance can set it, for example before
    ''' showing the form. As a Boolean field it starts as False until something assigns it.
    ''' </summary>
    Public GeciciMi As Boolean
    ''' <summary>
    ''' Dim at class scope makes NewPoint, X and Y Private to Form100, unlike the Public fields
    ''' around them. Point is a structure, so NewPoint starts at (0, 0), and assigning it to another
    ''' variable copies the coordinates rather than sharing them.
    ''' </summary>
    Dim NewPoint As Point
    ''' <summary>
    ''' The trailing As Integer applies to both names in the list, so X and Y are both Integer
    ''' fields, and each starts at 0.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string. VB's = operator treats Nothing and
    ''' "" as equal, but calling a member such as .Length or .Trim on Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Public DersKodumuz As String
    ''' <summary>
    ''' IlkKonu, like DersKodumuz, holds Nothing until assigned. Because it is Public, any code
    ''' holding the form can overwrite it at any time.
    ''' </summary>
    Public IlkKonu As String
    ''' <summary>
    ''' Decimal stores base-10 digits exactly, so sums of amounts stay exact: 0.1D + 0.2D gives
    ''' 0.3D, while the same sum in Double gives 0.30000000000000004. IlkUcret starts at 0D, so a
    ''' reader cannot tell an unassigned value from a real zero.
    ''' </summary>
    Public IlkUcret As Decimal
End Class
