''' <summary>
''' A modal options dialog where the radio buttons Riga0 to Riga4 pick one mode, and the OK handler
''' packs that mode and its sub-options into the integer SceltaDial. Each Riga CheckedChanged
''' handler enables the group box for its mode and disables the others. The KeyDown handlers on the
''' text boxes clear the other inputs, so normally only one field (or the Riga32DA/Riga32A pair)
''' holds text, and the Riga3 checks rely on that. The caller reads SceltaDial after the dialog
''' closes; Cancel leaves it at 0.
''' </summary>
Public Class Dialog1

    ''' <summary>
    ''' The result code: Riga0 gives 0 to 3, Riga1 gives 11 to 13, Riga2 gives 21 to 23, Riga3 gives
    ''' 31 to 33 and Riga4 gives 41 or 42; 0 also means nothing usable was chosen.
    ''' </summary>
    Public SceltaDial As Integer = 0

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Resetting here keeps a code from an earlier OK from surviving when the same instance is
        ' shown again.
        SceltaDial = 0

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' The two checkboxes act as bits, so HBlanks alone gives 1, CBlanks alone gives 2 and both
        ' give 3.
        If Riga0.Checked = True Then
            If HBlanks.Checked = True Then
                SceltaDial = SceltaDial + 1
            End If
            If CBlanks.Checked = True Then
                SceltaDial = SceltaDial + 2
            End If
        End If

        If Riga1.Checked = True Then
            ' An empty LevaLascia returns at once with SceltaDial still 0, although DialogResult
            ' is already OK.
            If LevaLascia.Text = "" Then
                Exit Sub
            End If
            ' The units digit records which of RigaI, RigaM or RigaF is checked; if none is, the
            ' code stays 0.
            If RigaI.Checked = True Then
                SceltaDial = 11
            End If
            If RigaM.Checked = True Then
                SceltaDial = 12
            End If
            If RigaF.Checked = True Then
                SceltaDial = 13
            End If
        End If

        If Riga2.Checked = True Then
            If LevaLascia.Text = "" Then
                Exit Sub
            End If
            If RigaI.Checked = True Then
                SceltaDial = 21
            End If
            If RigaM.Checked = True Then
                SceltaDial = 22
            End If
            If RigaF.Checked = True Then
                SceltaDial = 23
            End If
        End If

        If Riga3.Checked = True Then
            ' Only three exact fill patterns produce a code. For example, Riga32DA filled but
            ' Riga32A empty matches none of them and leaves 0.
            If Riga31A.Text <> "" And Riga32DA.Text = "" And Riga32A.Text = "" And Riga33DA.Text = "" Then
                SceltaDial = 31
            End If
            If Riga31A.Text = "" And Riga32DA.Text <> "" And Riga32A.Text <> "" And Riga33DA.Text = "" Then
                SceltaDial = 32
            End If
            If Riga31A.Text = "" And Riga32DA.Text = "" And Riga32A.Text = "" And Riga33DA.Text <> "" Then
                SceltaDial = 33
            End If
        End If

        If Riga4.Checked = True Then
            ' As with LevaLascia, an empty Rompi ends the handler with code 0 and without reaching
            ' Close.
            If Rompi.Text = "" Then
                Exit Sub
            End If
            If RigaP.Checked = True Then
                SceltaDial = 41
            End If
            If RigaD.Checked = True Then
                SceltaDial = 42
            End If
        End If

        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        SceltaDial = 0
        Me.Close()
    End Sub

    Private Sub Riga0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Riga0.CheckedChanged
        If Riga0.Checked = True Then
            GroupBox0.Enabled = True
            GroupBox2.Enabled = False
            GroupBox3.Enabled = False
            GroupBox4.Enabled = False
        End If
    End Sub

    Private Sub Riga1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Riga1.CheckedChanged
        If Riga1.Checked = True Then
            GroupBox0.Enabled = False
            GroupBox2.Enabled = True
            GroupBox3.Enabled = False
            ' Choosing Riga1 also forces HBlanks on, even though GroupBox0 is disabled at the same
            ' time.
            HBlanks.Checked = True
            GroupBox4.Enabled = False
        End If
    End Sub

    Private Sub Riga2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Riga2.CheckedChanged
        If Riga2.Checked = True Then
            GroupBox0.Enabled = False
            GroupBox2.Enabled = True
            GroupBox3.Enabled = False
            GroupBox4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires on every key press, including Tab or arrows, so merely pressing a key in this
    ''' box wipes the other fields.
    ''' </summary>
    Private Sub LevaLascia_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LevaLascia.KeyDown
        Riga31A.Text = ""
        Riga32DA.Text = ""
        Riga32A.Text = ""
        Riga33DA.Text = ""
        Rompi.Text = ""
    End Sub

    Private Sub Riga3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Riga3.CheckedChanged
        If Riga3.Checked = True Then
            GroupBox0.Enabled = False
            GroupBox2.Enabled = False
            GroupBox3.Enabled = True
            GroupBox4.Enabled = False
        End If
    End Sub

    Private Sub Riga31A_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Riga31A.KeyDown
        LevaLascia.Text = ""
        Riga32DA.Text = ""
        Riga32A.Text = ""
        Riga33DA.Text = ""
        Rompi.Text = ""
    End Sub

    ''' <summary>
    ''' Riga32DA and Riga32A leave each other untouched because code 32 needs both to be filled
    ''' together.
    ''' </summary>
    Private Sub Riga32DA_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Riga32DA.KeyDown
        LevaLascia.Text = ""
        Riga31A.Text = ""
        Riga33DA.Text = ""
        Rompi.Text = ""
    End Sub

    Private Sub Riga32A_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Riga32A.KeyDown
        LevaLascia.Text = ""
        Riga31A.Text = ""
        Riga33DA.Text = ""
        Rompi.Text = ""
    End Sub

    Private Sub Riga33DA_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Riga33DA.KeyDown
        LevaLascia.Text = ""
        Riga31A.Text = ""
        Riga32DA.Text = ""
        Riga32A.Text = ""
        Rompi.Text = ""
    End Sub

    Private Sub Riga4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Riga4.CheckedChanged
        If Riga4.Checked = True Then
            GroupBox0.Enabled = False
            GroupBox2.Enabled = False
            GroupBox3.Enabled = False
            GroupBox4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Typing in Rompi clears every other text input, so only the Riga4 value survives for the OK
    ''' checks.
    ''' </summary>
    Private Sub Rompi_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Rompi.KeyDown
        LevaLascia.Text = ""
        Riga31A.Text = ""
        Riga32DA.Text = ""
        Riga32A.Text = ""
        Riga33DA.Text = ""
    End Sub
End Class
