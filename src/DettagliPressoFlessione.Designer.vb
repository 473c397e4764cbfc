<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DettagliPressoFlessione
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
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.MedTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.MrdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.yn0TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.Mrd0TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.ynTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EsitoLBL = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.MedTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.MrdTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.yn0TB)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.Mrd0TB)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.ynTB)
        Me.GroupPanel1.Controls.Add(Me.EsitoLBL)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(410, 196)
        Me.GroupPanel1.Text = "Presoflexión en el plano"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 28)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(300, 20)
        Me.LabelX1.Text = "Momento solicitante Med [kNm]"
        '
        'MedTB
        '
        Me.MedTB.Location = New System.Drawing.Point(316, 26)
        Me.MedTB.Name = "MedTB"
        Me.MedTB.ReadOnly = True
        Me.MedTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(10, 54)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(300, 20)
        Me.LabelX2.Text = "Momento resistente del panel reforzado Mrd [kNm]"
        '
        'MrdTB
        '
        Me.MrdTB.Location = New System.Drawing.Point(316, 52)
        Me.MrdTB.Name = "MrdTB"
        Me.MrdTB.ReadOnly = True
        Me.MrdTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(10, 80)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(300, 20)
        Me.LabelX3.Text = "Profundidad del eje neutro sin refuerzo yn0 [mm]"
        '
        'yn0TB
        '
        Me.yn0TB.Location = New System.Drawing.Point(316, 78)
        Me.yn0TB.Name = "yn0TB"
        Me.yn0TB.ReadOnly = True
        Me.yn0TB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(10, 106)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(300, 20)
        Me.LabelX4.Text = "Momento resistente sin refuerzo Mrd0 [kNm]"
        '
        'Mrd0TB
        '
        Me.Mrd0TB.Location = New System.Drawing.Point(316, 104)
        Me.Mrd0TB.Name = "Mrd0TB"
        Me.Mrd0TB.ReadOnly = True
        Me.Mrd0TB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(10, 132)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(300, 20)
        Me.LabelX5.Text = "Profundidad del eje neutro con refuerzo yn [mm]"
        '
        'ynTB
        '
        Me.ynTB.Location = New System.Drawing.Point(316, 130)
        Me.ynTB.Name = "ynTB"
        Me.ynTB.ReadOnly = True
        Me.ynTB.Size = New System.Drawing.Size(80, 20)
        '
        'EsitoLBL
        '
        Me.EsitoLBL.Location = New System.Drawing.Point(10, 162)
        Me.EsitoLBL.Name = "EsitoLBL"
        Me.EsitoLBL.Size = New System.Drawing.Size(386, 22)
        Me.EsitoLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DettagliPressoFlessione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 220)
        Me.Controls.Add(Me.GroupPanel1)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DettagliPressoFlessione"
        Me.Text = "Detalles de la verificación a presoflexión"
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MedTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MrdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents yn0TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Mrd0TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ynTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EsitoLBL As DevComponents.DotNetBar.LabelX
End Class
