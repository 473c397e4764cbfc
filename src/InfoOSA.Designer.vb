<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InfoOSA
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
        Me.TestoLBL = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TestoLBL
        '
        Me.TestoLBL.Location = New System.Drawing.Point(12, 12)
        Me.TestoLBL.Name = "TestoLBL"
        Me.TestoLBL.Size = New System.Drawing.Size(296, 96)
        '
        'InfoOSA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 120)
        Me.Controls.Add(Me.TestoLBL)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "InfoOSA"
        Me.Text = "Acerca de GaldaRel"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TestoLBL As System.Windows.Forms.Label
End Class
