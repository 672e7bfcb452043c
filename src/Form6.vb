Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Dim NewPoint As New Point
    ''' <summary>
    ''' Both colours are fully opaque, since three-argument FromArgb sets alpha to 255.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' An upper bound of 19 gives 20 slots (0 to 19), and the bound-6 arrays give 7.
    ''' </summary>
    Dim HficiLabel(19) As Label
    Dim HfsonuLabel(19) As Label
    Dim Gunlabel(6) As Label
    Dim HficiLabelOgr(19) As Label
    Dim HfsonuLabelOgr(19) As Label
    Dim GunlabelOgr(6) As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base Dispose still runs if disposing the container throws.
        Try
            ' When disposing is False, the managed container is not touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
