''' <summary>
''' Each test types lines into a new main window, opens the Trimming rules dialog from its button,
''' sets the dialog's controls as a user would and presses OK, and reads the window's text.
''' </summary>
Public Class Form1Test

    ''' <summary>
    ''' Runs Scegli on the open dialog, then presses OK unless Scegli closed it. Lines are
    ''' separated by "|" in and out.
    ''' </summary>
    Private Function Rifila(ByVal Testo As String, ByVal Scegli As Action(Of Dialog1)) As String
        TextTrimmer.My.MyProject.Forms.Dialog1 = Nothing
        Dim Errore As Exception = Nothing
        Using Finestra As New Form1, Orologio As New System.Windows.Forms.Timer
            Finestra.Show()
            Finestra.Testo.Lines = Testo.Split("|"c)
            Orologio.Interval = 10
            AddHandler Orologio.Tick,
                Sub()
                    Orologio.Stop()
                    Dim Dialogo As Dialog1 = TextTrimmer.My.MyProject.Forms.Dialog1
                    Try
                        Scegli(Dialogo)
                        If Dialogo.Visible Then Dialogo.OK_Button.PerformClick()
                    Catch ex As Exception
                        Errore = ex
                        Dialogo.Close()
                    End Try
                End Sub
            Orologio.Start()
            Finestra.Regole.PerformClick()
            If Errore IsNot Nothing Then Throw Errore
            Return String.Join("|", Finestra.Testo.Lines)
        End Using
    End Function

    Private Function SceltaDial() As Integer
        Return TextTrimmer.My.MyProject.Forms.Dialog1.SceltaDial
    End Function

    <Fact>
    Public Sub NoActionLeavesTextAsItWas()
        Const Testo As String = "  a  ||a|a"
        ' Trim the whole line if ... with its text empty.
        Assert.Equal(Testo, Rifila(Testo, Sub(d) d.Riga1.Checked = True))
        Assert.Equal(0, SceltaDial())
        ' Trim a line piece ... with both FROM fields filled.
        Assert.Equal(Testo, Rifila(Testo,
            Sub(d)
                d.Riga3.Checked = True
                d.Riga32DA.Text = "a"
                d.Riga33DA.Text = "a"
            End Sub))
        Assert.Equal(0, SceltaDial())
        Assert.Equal(Testo, Rifila(Testo,
            Sub(d)
                d.Riga0.Checked = True
                d.Cancel_Button.PerformClick()
            End Sub))
        Assert.Equal(0, SceltaDial())
    End Sub

    <Fact>
    Public Sub TrimBlanks()
        Const Testo As String = "  a b  | c"
        Assert.Equal("a b|c", Rifila(Testo, Sub(d) d.Riga0.Checked = True))
        Assert.Equal(3, SceltaDial())
        Assert.Equal("  a b| c", Rifila(Testo,
            Sub(d)
                d.Riga0.Checked = True
                d.HBlanks.Checked = False
            End Sub))
        Assert.Equal(2, SceltaDial())
    End Sub

    ''' <summary>
    ''' Drops or keeps (Riga) the lines starting with, showing inside or ending with (Dove) "ab".
    ''' </summary>
    Private Function Righe(ByVal Riga As Func(Of Dialog1, RadioButton), ByVal Dove As Func(Of Dialog1, RadioButton)) As String
        Return Rifila("abc|cab|cabc|xyz",
            Sub(d)
                Riga(d).Checked = True
                Dove(d).Checked = True
                d.LevaLascia.Text = "ab"
            End Sub)
    End Function

    <Fact>
    Public Sub DropLines()
        Assert.Equal("cab|cabc|xyz", Righe(Function(d) d.Riga1, Function(d) d.RigaI))
        Assert.Equal("xyz", Righe(Function(d) d.Riga1, Function(d) d.RigaM))
        Assert.Equal("abc|cabc|xyz", Righe(Function(d) d.Riga1, Function(d) d.RigaF))
    End Sub

    <Fact>
    Public Sub KeepLines()
        Assert.Equal("abc", Righe(Function(d) d.Riga2, Function(d) d.RigaI))
        Assert.Equal("abc|cab|cabc", Righe(Function(d) d.Riga2, Function(d) d.RigaM))
        Assert.Equal("cab", Righe(Function(d) d.Riga2, Function(d) d.RigaF))
    End Sub

    ''' <summary>
    ''' Cuts a piece of "a-b=c-d=e" and "none" with the FROM and TO fields that Campi fills.
    ''' </summary>
    Private Function Pezzo(ByVal Campi As Action(Of Dialog1)) As String
        Return Rifila("a-b=c-d=e|none",
            Sub(d)
                d.Riga3.Checked = True
                Campi(d)
            End Sub)
    End Function

    <Fact>
    Public Sub CutPiece()
        Assert.Equal("=c-d=e|none", Pezzo(Sub(d) d.Riga31A.Text = "="))
        Assert.Equal("a=c-d=e|none", Pezzo(
            Sub(d)
                d.Riga32DA.Text = "-"
                d.Riga32A.Text = "="
            End Sub))
        Assert.Equal("a-b|none", Pezzo(Sub(d) d.Riga33DA.Text = "="))
    End Sub

    ''' <summary>
    ''' Splits "-a-b--c-" at each "-", before it or after it (Dove).
    ''' </summary>
    Private Function Spezza(ByVal Dove As Func(Of Dialog1, RadioButton)) As String
        Return Rifila("-a-b--c-",
            Sub(d)
                d.Riga4.Checked = True
                Dove(d).Checked = True
                d.Rompi.Text = "-"
            End Sub)
    End Function

    <Fact>
    Public Sub SplitLines()
        Assert.Equal("-a|-b|-|-c|-", Spezza(Function(d) d.RigaP))
        Assert.Equal("-|a-|b-|-|c-", Spezza(Function(d) d.RigaD))
    End Sub

    <Fact>
    Public Sub Options()
        Const Testo As String = "Ab|  |ab|ab|AB|x"
        ' Lower=Upper case, Trim blank lines and Trim duplicate contiguous lines, all ticked.
        Assert.Equal("x", Rifila(Testo,
            Sub(d)
                d.RigaM.Checked = True
                d.LevaLascia.Text = "ab"
            End Sub))
        Assert.Equal("Ab|ab|AB|x", Rifila(Testo,
            Sub(d)
                d.Riga0.Checked = True
                d.MaiuMinu.Checked = False
            End Sub))
        Assert.Equal("Ab||ab|ab|AB|x", Rifila(Testo,
            Sub(d)
                d.Riga0.Checked = True
                d.LevaBlk.Checked = False
                d.LevaDop.Checked = False
            End Sub))
    End Sub
End Class
