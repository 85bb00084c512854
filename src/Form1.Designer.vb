<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Testo = New System.Windows.Forms.TextBox
        Me.Regole = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Testo
        '
        Me.Testo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Testo.Multiline = True
        Me.Testo.Name = "Testo"
        Me.Testo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Testo.TabIndex = 0
        Me.Testo.WordWrap = False
        '
        'Regole
        '
        Me.Regole.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Regole.Name = "Regole"
        Me.Regole.Size = New System.Drawing.Size(584, 28)
        Me.Regole.TabIndex = 1
        Me.Regole.Text = "Trimming rules..."
        Me.Regole.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 412)
        Me.Controls.Add(Me.Testo)
        Me.Controls.Add(Me.Regole)
        Me.Name = "Form1"
        Me.Text = "TextTrimmer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Testo As System.Windows.Forms.TextBox
    Friend WithEvents Regole As System.Windows.Forms.Button

End Class
