' Lenient JSON reader for the stand-in server: the program writes JSON by hand (numbers with
' leading zeros, unquoted), so bare values are kept as their raw text. Objects become
' Dictionary(Of String, Object), arrays List(Of Object), strings and bare values String.
Imports System.Text

Public Class Json
    Private ReadOnly T As String
    Private P As Integer

    Private Sub New(ByVal Metin As String)
        T = Metin
    End Sub

    ' Throws FormatException on text it cannot read.
    Public Shared Function Oku(ByVal Metin As String) As Object
        Dim J As New Json(Metin)
        Dim Deger = J.Deger()
        J.Bosluk()
        If J.P <> J.T.Length Then Throw New FormatException("fazla metin: " & J.P)
        Return Deger
    End Function

    ' Walks a path of keys through nested objects; Nothing when a step is missing.
    Public Shared Function Bul(ByVal Kok As Object, ParamArray Yol As String()) As Object
        Dim O = Kok
        For Each A In Yol
            Dim D = TryCast(O, Dictionary(Of String, Object))
            If D Is Nothing OrElse Not D.TryGetValue(A, O) Then Return Nothing
        Next
        Return O
    End Function

    Public Shared Function Yazi(ByVal S As String) As String
        Dim Sb As New StringBuilder("""")
        For Each C In S
            Select Case C
                Case """"c : Sb.Append("\""")
                Case "\"c : Sb.Append("\\")
                Case Else
                    If AscW(C) < 32 Then Sb.Append("\u" & AscW(C).ToString("x4")) Else Sb.Append(C)
            End Select
        Next
        Return Sb.Append("""").ToString()
    End Function

    Private Sub Bosluk()
        While P < T.Length AndAlso Char.IsWhiteSpace(T(P))
            P += 1
        End While
    End Sub

    Private Function Deger() As Object
        Bosluk()
        If P >= T.Length Then Throw New FormatException("bitti")
        Select Case T(P)
            Case "{"c
                P += 1
                Dim D As New Dictionary(Of String, Object)
                Bosluk()
                If T(P) = "}"c Then P += 1 : Return D
                Do
                    Bosluk()
                    ' Unlike standard JSON, a key may be any value read as text, and a repeated
                    ' key keeps its last value. A colon does not end a bare token, so an unquoted
                    ' key needs whitespace before its colon: {a :1} reads, but {a:1} does not.
                    Dim Anahtar = CStr(Deger())
                    Bosluk()
                    If T(P) <> ":"c Then Throw New FormatException(": bekleniyordu " & P)
                    P += 1
                    D(Anahtar) = Deger()
                    Bosluk()
                    If T(P) = ","c Then
                        P += 1
                    ElseIf T(P) = "}"c Then
                        P += 1 : Return D
                    Else
                        Throw New FormatException(", veya } bekleniyordu " & P)
                    End If
                Loop
            Case "["c
                P += 1
                Dim L As New List(Of Object)
                Bosluk()
                If T(P) = "]"c Then P += 1 : Return L
                Do
                    L.Add(Deger())
                    Bosluk()
                    If T(P) = ","c Then
                        P += 1
                    ElseIf T(P) = "]"c Then
                        P += 1 : Return L
                    Else
                        Throw New FormatException(", veya ] bekleniyordu " & P)
                    End If
                Loop
            Case """"c
                P += 1
                Dim Sb As New StringBuilder()
                Do
                    Dim C = T(P)
                    P += 1
                    If C = """"c Then Return Sb.ToString()
                    If C = "\"c Then
                        C = T(P)
                        P += 1
                        Select Case C
                            Case "n"c : Sb.Append(vbLf)
                            Case "r"c : Sb.Append(vbCr)
                            Case "t"c : Sb.Append(vbTab)
                            Case "b"c : Sb.Append(ChrW(8))
                            Case "f"c : Sb.Append(ChrW(12))
                            Case "u"c
                                Sb.Append(ChrW(Convert.ToInt32(T.Substring(P, 4), 16)))
                                P += 4
                            ' Unlike standard JSON, an unknown escape such as \q is not rejected;
                            ' it gives the character itself.
                            Case Else : Sb.Append(C)
                        End Select
                    Else
                        Sb.Append(C)
                    End If
                Loop
            Case Else
                Dim Bas = P
                While P < T.Length AndAlso ",}]".IndexOf(T(P)) < 0 AndAlso Not Char.IsWhiteSpace(T(P))
                    P += 1
                End While
                If P = Bas Then Throw New FormatException("deger bekleniyordu " & P)
                Return T.Substring(Bas, P - Bas)
        End Select
    End Function
End Class
