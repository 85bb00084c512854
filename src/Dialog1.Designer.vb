<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LevaLascia = New System.Windows.Forms.TextBox
        Me.RigaF = New System.Windows.Forms.RadioButton
        Me.RigaM = New System.Windows.Forms.RadioButton
        Me.RigaI = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Riga32A = New System.Windows.Forms.TextBox
        Me.MaiuMinu = New System.Windows.Forms.CheckBox
        Me.Riga3 = New System.Windows.Forms.RadioButton
        Me.Riga1 = New System.Windows.Forms.RadioButton
        Me.Riga33DA = New System.Windows.Forms.TextBox
        Me.GroupBox0 = New System.Windows.Forms.GroupBox
        Me.CBlanks = New System.Windows.Forms.CheckBox
        Me.HBlanks = New System.Windows.Forms.CheckBox
        Me.GroupBox0123 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RigaD = New System.Windows.Forms.RadioButton
        Me.RigaP = New System.Windows.Forms.RadioButton
        Me.Rompi = New System.Windows.Forms.TextBox
        Me.Riga4 = New System.Windows.Forms.RadioButton
        Me.Riga0 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Riga2 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Riga32DA = New System.Windows.Forms.TextBox
        Me.Riga31A = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LevaDop = New System.Windows.Forms.CheckBox
        Me.LevaBlk = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox0.SuspendLayout()
        Me.GroupBox0123.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 327)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LevaLascia)
        Me.GroupBox2.Controls.Add(Me.RigaF)
        Me.GroupBox2.Controls.Add(Me.RigaM)
        Me.GroupBox2.Controls.Add(Me.RigaI)
        Me.GroupBox2.Location = New System.Drawing.Point(147, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 80)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'LevaLascia
        '
        Me.LevaLascia.Location = New System.Drawing.Point(8, 53)
        Me.LevaLascia.Name = "LevaLascia"
        Me.LevaLascia.Size = New System.Drawing.Size(255, 20)
        Me.LevaLascia.TabIndex = 3
        '
        'RigaF
        '
        Me.RigaF.AutoSize = True
        Me.RigaF.Location = New System.Drawing.Point(187, 23)
        Me.RigaF.Name = "RigaF"
        Me.RigaF.Size = New System.Drawing.Size(79, 17)
        Me.RigaF.TabIndex = 2
        Me.RigaF.Text = "ending with"
        Me.RigaF.UseVisualStyleBackColor = True
        '
        'RigaM
        '
        Me.RigaM.AutoSize = True
        Me.RigaM.Location = New System.Drawing.Point(91, 23)
        Me.RigaM.Name = "RigaM"
        Me.RigaM.Size = New System.Drawing.Size(94, 17)
        Me.RigaM.TabIndex = 1
        Me.RigaM.Text = "showing inside"
        Me.RigaM.UseVisualStyleBackColor = True
        '
        'RigaI
        '
        Me.RigaI.AutoSize = True
        Me.RigaI.Checked = True
        Me.RigaI.Location = New System.Drawing.Point(6, 23)
        Me.RigaI.Name = "RigaI"
        Me.RigaI.Size = New System.Drawing.Size(81, 17)
        Me.RigaI.TabIndex = 0
        Me.RigaI.TabStop = True
        Me.RigaI.Text = "starting with"
        Me.RigaI.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(184, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "the end"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "the beginning"
        '
        'Riga32A
        '
        Me.Riga32A.Location = New System.Drawing.Point(138, 63)
        Me.Riga32A.Name = "Riga32A"
        Me.Riga32A.Size = New System.Drawing.Size(126, 20)
        Me.Riga32A.TabIndex = 4
        '
        'MaiuMinu
        '
        Me.MaiuMinu.AutoSize = True
        Me.MaiuMinu.Checked = True
        Me.MaiuMinu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MaiuMinu.Location = New System.Drawing.Point(7, 295)
        Me.MaiuMinu.Name = "MaiuMinu"
        Me.MaiuMinu.Size = New System.Drawing.Size(116, 17)
        Me.MaiuMinu.TabIndex = 8
        Me.MaiuMinu.Text = "Lower=Upper case"
        Me.MaiuMinu.UseVisualStyleBackColor = True
        '
        'Riga3
        '
        Me.Riga3.AutoSize = True
        Me.Riga3.Location = New System.Drawing.Point(6, 202)
        Me.Riga3.Name = "Riga3"
        Me.Riga3.Size = New System.Drawing.Size(114, 17)
        Me.Riga3.TabIndex = 1
        Me.Riga3.Text = "Trim a line piece ..."
        Me.Riga3.UseVisualStyleBackColor = True
        '
        'Riga1
        '
        Me.Riga1.AutoSize = True
        Me.Riga1.Checked = True
        Me.Riga1.Location = New System.Drawing.Point(6, 117)
        Me.Riga1.Name = "Riga1"
        Me.Riga1.Size = New System.Drawing.Size(133, 17)
        Me.Riga1.TabIndex = 0
        Me.Riga1.TabStop = True
        Me.Riga1.Text = "Trim the whole line if ..."
        Me.Riga1.UseVisualStyleBackColor = True
        '
        'Riga33DA
        '
        Me.Riga33DA.Location = New System.Drawing.Point(6, 89)
        Me.Riga33DA.Name = "Riga33DA"
        Me.Riga33DA.Size = New System.Drawing.Size(123, 20)
        Me.Riga33DA.TabIndex = 5
        '
        'GroupBox0
        '
        Me.GroupBox0.Controls.Add(Me.CBlanks)
        Me.GroupBox0.Controls.Add(Me.HBlanks)
        Me.GroupBox0.Enabled = False
        Me.GroupBox0.Location = New System.Drawing.Point(148, 0)
        Me.GroupBox0.Name = "GroupBox0"
        Me.GroupBox0.Size = New System.Drawing.Size(272, 36)
        Me.GroupBox0.TabIndex = 7
        Me.GroupBox0.TabStop = False
        '
        'CBlanks
        '
        Me.CBlanks.AutoSize = True
        Me.CBlanks.Checked = True
        Me.CBlanks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBlanks.Enabled = False
        Me.CBlanks.Location = New System.Drawing.Point(148, 17)
        Me.CBlanks.Name = "CBlanks"
        Me.CBlanks.Size = New System.Drawing.Size(92, 17)
        Me.CBlanks.TabIndex = 1
        Me.CBlanks.Text = "ending blanks"
        Me.CBlanks.UseVisualStyleBackColor = True
        '
        'HBlanks
        '
        Me.HBlanks.AutoSize = True
        Me.HBlanks.Location = New System.Drawing.Point(43, 17)
        Me.HBlanks.Name = "HBlanks"
        Me.HBlanks.Size = New System.Drawing.Size(94, 17)
        Me.HBlanks.TabIndex = 0
        Me.HBlanks.Text = "leading blanks"
        Me.HBlanks.UseVisualStyleBackColor = True
        '
        'GroupBox0123
        '
        Me.GroupBox0123.Controls.Add(Me.GroupBox4)
        Me.GroupBox0123.Controls.Add(Me.Riga4)
        Me.GroupBox0123.Controls.Add(Me.GroupBox0)
        Me.GroupBox0123.Controls.Add(Me.Riga0)
        Me.GroupBox0123.Controls.Add(Me.Label5)
        Me.GroupBox0123.Controls.Add(Me.Riga2)
        Me.GroupBox0123.Controls.Add(Me.GroupBox3)
        Me.GroupBox0123.Controls.Add(Me.GroupBox2)
        Me.GroupBox0123.Controls.Add(Me.Riga3)
        Me.GroupBox0123.Controls.Add(Me.Riga1)
        Me.GroupBox0123.Location = New System.Drawing.Point(7, -3)
        Me.GroupBox0123.Name = "GroupBox0123"
        Me.GroupBox0123.Size = New System.Drawing.Size(420, 292)
        Me.GroupBox0123.TabIndex = 6
        Me.GroupBox0123.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RigaD)
        Me.GroupBox4.Controls.Add(Me.RigaP)
        Me.GroupBox4.Controls.Add(Me.Rompi)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(148, 35)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(272, 65)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'RigaD
        '
        Me.RigaD.AutoSize = True
        Me.RigaD.Checked = True
        Me.RigaD.Location = New System.Drawing.Point(147, 16)
        Me.RigaD.Name = "RigaD"
        Me.RigaD.Size = New System.Drawing.Size(47, 17)
        Me.RigaD.TabIndex = 2
        Me.RigaD.TabStop = True
        Me.RigaD.Text = "After"
        Me.RigaD.UseVisualStyleBackColor = True
        '
        'RigaP
        '
        Me.RigaP.AutoSize = True
        Me.RigaP.Location = New System.Drawing.Point(42, 16)
        Me.RigaP.Name = "RigaP"
        Me.RigaP.Size = New System.Drawing.Size(56, 17)
        Me.RigaP.TabIndex = 1
        Me.RigaP.Text = "Before"
        Me.RigaP.UseVisualStyleBackColor = True
        '
        'Rompi
        '
        Me.Rompi.Location = New System.Drawing.Point(8, 35)
        Me.Rompi.Name = "Rompi"
        Me.Rompi.Size = New System.Drawing.Size(255, 20)
        Me.Rompi.TabIndex = 0
        '
        'Riga4
        '
        Me.Riga4.AutoSize = True
        Me.Riga4.Location = New System.Drawing.Point(6, 63)
        Me.Riga4.Name = "Riga4"
        Me.Riga4.Size = New System.Drawing.Size(69, 17)
        Me.Riga4.TabIndex = 8
        Me.Riga4.TabStop = True
        Me.Riga4.Text = "Split lines"
        Me.Riga4.UseVisualStyleBackColor = True
        '
        'Riga0
        '
        Me.Riga0.AutoSize = True
        Me.Riga0.Location = New System.Drawing.Point(6, 19)
        Me.Riga0.Name = "Riga0"
        Me.Riga0.Size = New System.Drawing.Size(79, 17)
        Me.Riga0.TabIndex = 6
        Me.Riga0.TabStop = True
        Me.Riga0.Text = "Trim blanks"
        Me.Riga0.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 40)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "(first occurence only)"
        '
        'Riga2
        '
        Me.Riga2.AutoSize = True
        Me.Riga2.Location = New System.Drawing.Point(6, 140)
        Me.Riga2.Name = "Riga2"
        Me.Riga2.Size = New System.Drawing.Size(107, 17)
        Me.Riga2.TabIndex = 4
        Me.Riga2.Text = "Keep the line if ..."
        Me.Riga2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Riga33DA)
        Me.GroupBox3.Controls.Add(Me.Riga32A)
        Me.GroupBox3.Controls.Add(Me.Riga32DA)
        Me.GroupBox3.Controls.Add(Me.Riga31A)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(148, 176)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(272, 116)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Riga32DA
        '
        Me.Riga32DA.Location = New System.Drawing.Point(6, 63)
        Me.Riga32DA.Name = "Riga32DA"
        Me.Riga32DA.Size = New System.Drawing.Size(123, 20)
        Me.Riga32DA.TabIndex = 3
        '
        'Riga31A
        '
        Me.Riga31A.Location = New System.Drawing.Point(138, 36)
        Me.Riga31A.Name = "Riga31A"
        Me.Riga31A.Size = New System.Drawing.Size(127, 20)
        Me.Riga31A.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "TO (excluded)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FROM (included)"
        '
        'LevaDop
        '
        Me.LevaDop.AutoSize = True
        Me.LevaDop.Checked = True
        Me.LevaDop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LevaDop.Location = New System.Drawing.Point(7, 331)
        Me.LevaDop.Name = "LevaDop"
        Me.LevaDop.Size = New System.Drawing.Size(171, 17)
        Me.LevaDop.TabIndex = 9
        Me.LevaDop.Text = "Trim duplicate contiguous lines"
        Me.LevaDop.UseVisualStyleBackColor = True
        '
        'LevaBlk
        '
        Me.LevaBlk.AutoSize = True
        Me.LevaBlk.Checked = True
        Me.LevaBlk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LevaBlk.Location = New System.Drawing.Point(7, 313)
        Me.LevaBlk.Name = "LevaBlk"
        Me.LevaBlk.Size = New System.Drawing.Size(99, 17)
        Me.LevaBlk.TabIndex = 10
        Me.LevaBlk.Text = "Trim blank lines"
        Me.LevaBlk.UseVisualStyleBackColor = True
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 368)
        Me.Controls.Add(Me.LevaBlk)
        Me.Controls.Add(Me.MaiuMinu)
        Me.Controls.Add(Me.GroupBox0123)
        Me.Controls.Add(Me.LevaDop)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "   Trimming rules"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox0.ResumeLayout(False)
        Me.GroupBox0.PerformLayout()
        Me.GroupBox0123.ResumeLayout(False)
        Me.GroupBox0123.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LevaLascia As System.Windows.Forms.TextBox
    Friend WithEvents RigaF As System.Windows.Forms.RadioButton
    Friend WithEvents RigaM As System.Windows.Forms.RadioButton
    Friend WithEvents RigaI As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Riga32A As System.Windows.Forms.TextBox
    Friend WithEvents MaiuMinu As System.Windows.Forms.CheckBox
    Friend WithEvents Riga3 As System.Windows.Forms.RadioButton
    Friend WithEvents Riga1 As System.Windows.Forms.RadioButton
    Friend WithEvents Riga33DA As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox0 As System.Windows.Forms.GroupBox
    Friend WithEvents CBlanks As System.Windows.Forms.CheckBox
    Friend WithEvents HBlanks As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox0123 As System.Windows.Forms.GroupBox
    Friend WithEvents Riga0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Riga2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Riga32DA As System.Windows.Forms.TextBox
    Friend WithEvents Riga31A As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LevaDop As System.Windows.Forms.CheckBox
    Friend WithEvents LevaBlk As System.Windows.Forms.CheckBox
    Friend WithEvents Riga4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RigaD As System.Windows.Forms.RadioButton
    Friend WithEvents RigaP As System.Windows.Forms.RadioButton
    Friend WithEvents Rompi As System.Windows.Forms.TextBox

End Class
