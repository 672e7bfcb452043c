' Shared by every test: fresh databases and files per test, the program's default form instances,
' raising a control's own events, and the modal windows (message boxes, dialogs) a job opens.
' Use:  Ortam.Yeni()  at the start of a test;  Dim f5 = Ortam.Forms.Form5 ;
'       Ortam.Calistir(Sub() Ortam.Tikla(f5.Label18), Sub(f) ... )  ;  Ortam.Gorulen ;  Ortam.Deger(3, "SELECT ...")

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ortam

    ' Titles and texts ("title|text") of the modal windows seen by the last Calistir, in order.
    Public Gorulen As New List(Of String)

    Private ReadOnly Kaynak As String = AppDomain.CurrentDomain.BaseDirectory

    ' The program's default instances (Form5, Form28, ...), as the program's own code reaches them.
    Public ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ' A new program folder: the three databases made from src/VeriTabanlari/*.sql, the files the
    ' program reads from its folder, and every default form instance disposed.
    Public Function Yeni() As String
        For Each Alan In GetType(WindowsApplication1.My.MyProject.MyForms).GetFields()
            Dim Eski = TryCast(Alan.GetValue(Forms), Form)
            If Eski IsNot Nothing Then
                If Not Eski.IsDisposed Then Eski.Dispose()
                Alan.SetValue(Forms, Nothing)
            End If
        Next
        Dim Klasor = IO.Path.Combine(IO.Path.GetTempPath(), "etut-test-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, "VeriTabanlari"))
        For Each Ad In {"Database1", "Database2", "Database3"}
            Using Baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Klasor, "VeriTabanlari", Ad & ".sdf"))
                Baglanti.Open()
                Using Komut = Baglanti.CreateCommand()
                    Komut.CommandText = IO.File.ReadAllText(IO.Path.Combine(Kaynak, "VeriTabanlari", Ad & ".sql"))
                    Komut.ExecuteNonQuery()
                End Using
            End Using
        Next
        For Each Alt In {"Logo", "Fotograflar", "blttampon", "blttampon2"}
            Dim Kaynakta = IO.Path.Combine(Kaynak, Alt)
            IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, Alt))
            If IO.Directory.Exists(Kaynakta) Then
                For Each Dosya In IO.Directory.GetFiles(Kaynakta)
                    IO.File.Copy(Dosya, IO.Path.Combine(Klasor, Alt, IO.Path.GetFileName(Dosya)))
                Next
            End If
        Next
        Environment.CurrentDirectory = Klasor
        AppDomain.CurrentDomain.SetData("DataDirectory", Klasor)
        Gorulen.Clear()
        Return Klasor
    End Function

    ' Reads the rows of a query on database 1, 2 or 3 of the current folder (for checks only).
    Public Function Satirlar(ByVal Db As Integer, ByVal Sql As String) As DataTable
        Dim Tablo As New DataTable
        Using Baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            Baglanti.Open()
            Using Komut = Baglanti.CreateCommand()
                Komut.CommandText = Sql
                Tablo.Load(Komut.ExecuteReader())
            End Using
        End Using
        Return Tablo
    End Function

    Public Function Deger(ByVal Db As Integer, ByVal Sql As String) As Object
        Dim Tablo = Satirlar(Db, Sql)
        If Tablo.Rows.Count = 0 Then Return Nothing
        Return Tablo.Rows(0)(0)
    End Function

    ' Raises a control's own event the way a user's action does (OnClick, OnCellDoubleClick, ...),
    ' so the handlers the program joins to it run.
    Public Sub Olay(ByVal Kontrol As Object, ByVal Yontem As String, ByVal Arguman As EventArgs)
        Kontrol.GetType().GetMethod(Yontem, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance, Nothing, {Arguman.GetType()}, Nothing).Invoke(Kontrol, {Arguman})
    End Sub

    Public Sub Tikla(ByVal Kontrol As Control)
        Olay(Kontrol, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub CiftTikla(ByVal Grid As DataGridView, ByVal Sutun As Integer, ByVal Satir As Integer)
        Olay(Grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(Sutun, Satir))
    End Sub

    ' Runs Is. Each modal window that opens meanwhile is recorded in Gorulen and handed to the next
    ' of Cevaplar (which must close it); with none left, a message box is answered Yes (else OK)
    ' and any other window is closed.
    Public Sub Calistir(ByVal Islem As Action, ByVal ParamArray Cevaplar() As Action(Of Form))
        Dim Sira As New Queue(Of Action(Of Form))(Cevaplar)
        Dim Bilinen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim Zamanlayici As New Timer With {.Interval = 150}
        Dim Hata As Exception = Nothing
        ' A window is answered one tick after it is first seen, once its own modal loop runs (under
        ' Mono a close that comes before can be lost); one closed by default is closed again while it
        ' stays open.
        Dim Ilk As New HashSet(Of Form)
        Dim Kapanacak As New List(Of Form)
        AddHandler Zamanlayici.Tick,
            Sub()
                For Each f As Form In Kapanacak.ToList()
                    If f.IsDisposed OrElse Not f.Visible Then Kapanacak.Remove(f) Else Kapat(f)
                Next
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Bilinen.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                    If Ilk.Add(f) Then Continue For
                    Bilinen.Add(f)
                    Gorulen.Add(f.Text & "|" & MesajMetni(f))
                    Try
                        If Sira.Count > 0 Then
                            Sira.Dequeue()(f)
                        Else
                            Kapanacak.Add(f)
                            Kapat(f)
                        End If
                    Catch ex As Exception
                        If Hata Is Nothing Then Hata = ex
                        Kapanacak.Add(f)
                        Kapat(f)
                    End Try
                Next
            End Sub
        Zamanlayici.Start()
        Try
            Islem()
        Finally
            Zamanlayici.Stop()
            Zamanlayici.Dispose()
        End Try
        If Hata IsNot Nothing Then Throw New Exception("Cevap hatasi", Hata)
    End Sub

    ' Closes a modal window: a message box through its Yes (else OK, else first) button.
    Public Sub Kapat(ByVal f As Form)
        Dim Alan = f.GetType().GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Alan Is Nothing Then
            f.Close()
            Exit Sub
        End If
        Dim Dugmeler = CType(Alan.GetValue(f), Button()).Where(Function(b) b IsNot Nothing).ToList()
        Dim Secilen = If(Dugmeler.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes),
                         If(Dugmeler.FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK), Dugmeler(0)))
        Secilen.PerformClick()
    End Sub

    ' The text of a message box (Mono keeps it in a private field), else "".
    Private Function MesajMetni(ByVal f As Form) As String
        Dim Alan = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Alan Is Nothing Then Return ""
        Return CStr(Alan.GetValue(f))
    End Function
End Module
