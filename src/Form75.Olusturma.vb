Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Created once per form instance by the field initializer, before the constructor body runs.
    ''' </summary>
    Dim ws As New com.vatansms.panel.OztekSmsWebService
    Dim NewPoint As New Point
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Upper bound 9999 gives 10,000 slots, indices 0 through 9999, each Nothing until assigned.
    ''' </summary>
    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
