<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToS
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TestoTB = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TestoTB
        '
        Me.TestoTB.Location = New System.Drawing.Point(12, 12)
        Me.TestoTB.Name = "TestoTB"
        Me.TestoTB.ReadOnly = True
        Me.TestoTB.Size = New System.Drawing.Size(456, 296)
        Me.TestoTB.Multiline = True
        Me.TestoTB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'ToS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 320)
        Me.Controls.Add(Me.TestoTB)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ToS"
        Me.Text = "Términos de uso"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TestoTB As System.Windows.Forms.TextBox
End Class
