Public Class Form1

    ''' <summary>
    ''' Opens the Trimming rules dialog over the window and applies the chosen rule to the text.
    ''' Cancel or a SceltaDial of 0 leaves the text as it is.
    ''' </summary>
    Private Sub Regole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Regole.Click
        If Dialog1.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Or Dialog1.SceltaDial = 0 Then
            Exit Sub
        End If
        Testo.Lines = Rifila(Testo.Lines)
    End Sub

    ''' <summary>
    ''' Applies the rule left in Dialog1 to each line, then drops blank lines and duplicate
    ''' contiguous lines when those options are ticked.
    ''' </summary>
    Private Function Rifila(ByVal Righe() As String) As String()
        Dim Confronto As StringComparison = StringComparison.Ordinal
        If Dialog1.MaiuMinu.Checked = True Then
            Confronto = StringComparison.OrdinalIgnoreCase
        End If
        Dim Cercato As String = Dialog1.LevaLascia.Text
        Dim Risultato As New List(Of String)

        For Each Riga As String In Righe
            Dim Trovata As Boolean = False
            Dim i As Integer
            Select Case Dialog1.SceltaDial
                Case 1
                    Riga = Riga.TrimStart()
                Case 2
                    Riga = Riga.TrimEnd()
                Case 3
                    Riga = Riga.Trim()
                Case 11, 21
                    Trovata = Riga.StartsWith(Cercato, Confronto)
                Case 12, 22
                    Trovata = Riga.IndexOf(Cercato, Confronto) >= 0
                Case 13, 23
                    Trovata = Riga.EndsWith(Cercato, Confronto)
                Case 31
                    i = Riga.IndexOf(Dialog1.Riga31A.Text, Confronto)
                    If i >= 0 Then
                        Riga = Riga.Substring(i)
                    End If
                Case 32
                    i = Riga.IndexOf(Dialog1.Riga32DA.Text, Confronto)
                    If i >= 0 Then
                        Dim Fine As Integer = Riga.IndexOf(Dialog1.Riga32A.Text, i + Dialog1.Riga32DA.Text.Length, Confronto)
                        If Fine >= 0 Then
                            Riga = Riga.Remove(i, Fine - i)
                        End If
                    End If
                Case 33
                    i = Riga.IndexOf(Dialog1.Riga33DA.Text, Confronto)
                    If i >= 0 Then
                        Riga = Riga.Substring(0, i)
                    End If
                Case 41, 42
                    ' Each cut falls before or after an occurrence; none at the line's start or end.
                    Dim Rompi As String = Dialog1.Rompi.Text
                    i = Riga.IndexOf(Rompi, Confronto)
                    Do While i >= 0
                        Dim Taglio As Integer = i
                        If Dialog1.SceltaDial = 42 Then
                            Taglio = i + Rompi.Length
                        End If
                        If Taglio > 0 And Taglio < Riga.Length Then
                            Risultato.Add(Riga.Substring(0, Taglio))
                            Riga = Riga.Substring(Taglio)
                            i = i - Taglio
                        End If
                        i = Riga.IndexOf(Rompi, i + Rompi.Length, Confronto)
                    Loop
            End Select
            ' Codes 11 to 13 drop the lines found, 21 to 23 keep only those.
            If (Dialog1.SceltaDial >= 11 And Dialog1.SceltaDial <= 13 And Trovata) Or _
               (Dialog1.SceltaDial >= 21 And Dialog1.SceltaDial <= 23 And Not Trovata) Then
                Continue For
            End If
            Risultato.Add(Riga)
        Next

        If Dialog1.LevaBlk.Checked = True Then
            Risultato.RemoveAll(Function(Riga) Riga.Trim() = "")
        End If
        If Dialog1.LevaDop.Checked = True Then
            For i As Integer = Risultato.Count - 1 To 1 Step -1
                If String.Equals(Risultato(i), Risultato(i - 1), Confronto) Then
                    Risultato.RemoveAt(i)
                End If
            Next
        End If
        Return Risultato.ToArray()
    End Function
End Class
