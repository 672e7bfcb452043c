' Stand-in for Microsoft Excel's automation object, which the program creates with
' CreateObject("Excel.Application") to read a workbook (Form55: teachers' hours, Form35: students).
' Only the members the program calls: Visible, Workbooks.Open, Cells(row, column).Value,
' Workbooks.Close, Quit. The workbook (.xlsx or .xls) is read for real through ExcelDataReader;
' Cells reads the first sheet of the workbook opened last, with Excel's value semantics: Nothing for
' a blank cell, Double for a number, String for text (Date and Boolean as such).
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    ' Row and column are 1-based, as in Excel.
    Public ReadOnly Property Cells(ByVal Row As Integer, ByVal Column As Integer) As Range
        Get
            Return New Range(Workbooks.Hucre(Row, Column))
        End Get
    End Property

    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class Workbooks
    ' The rows of the first sheet of the workbook opened last (index 0 = row 1).
    Private Satirlar As List(Of Object()) = Nothing

    Public Sub Open(ByVal Filename As String)
        Using Akis = File.Open(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using Okuyucu = ExcelDataReader.ExcelReaderFactory.CreateReader(Akis)
                Dim Okunan As New List(Of Object())
                While Okuyucu.Read()
                    Dim Satir(Okuyucu.FieldCount - 1) As Object
                    Okuyucu.GetValues(Satir)
                    Okunan.Add(Satir)
                End While
                Satirlar = Okunan
            End Using
        End Using
    End Sub

    Public Sub Close()
        Satirlar = Nothing
    End Sub

    Friend Function Hucre(ByVal Row As Integer, ByVal Column As Integer) As Object
        If Satirlar Is Nothing Then Throw New COMException("No workbook is open.")
        If Row < 1 OrElse Column < 1 Then Throw New COMException("Cells(" & Row & ", " & Column & ") is outside the sheet.")
        If Row > Satirlar.Count OrElse Column > Satirlar(Row - 1).Length Then Return Nothing
        Dim Deger = Satirlar(Row - 1)(Column - 1)
        If Deger Is Nothing OrElse TypeOf Deger Is DBNull Then Return Nothing
        If TypeOf Deger Is String OrElse TypeOf Deger Is Date OrElse TypeOf Deger Is Boolean Then Return Deger
        Return Convert.ToDouble(Deger)
    End Function
End Class

Public Class Range
    Private ReadOnly Deger As Object

    Friend Sub New(ByVal Deger As Object)
        Me.Deger = Deger
    End Sub

    Public ReadOnly Property Value As Object
        Get
            Return Deger
        End Get
    End Property
End Class
