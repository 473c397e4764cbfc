<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DettagliConfinamentoColonna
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
        Me.NsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.NrmcdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.NrmdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.khTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.romatTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.kmatTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.epsudridTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.flTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.fleffTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.kTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.fmcdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EsitoLBL = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.NsdTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.NrmcdTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.NrmdTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.khTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.romatTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.kmatTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.epsudridTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX8)
        Me.GroupPanel1.Controls.Add(Me.flTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX9)
        Me.GroupPanel1.Controls.Add(Me.fleffTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.kTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX11)
        Me.GroupPanel1.Controls.Add(Me.fmcdTB)
        Me.GroupPanel1.Controls.Add(Me.EsitoLBL)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(410, 352)
        Me.GroupPanel1.Text = "Confinamiento de la columna"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 28)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(300, 20)
        Me.LabelX1.Text = "Esfuerzo axial de cálculo Nsd [kN]"
        '
        'NsdTB
        '
        Me.NsdTB.Location = New System.Drawing.Point(316, 26)
        Me.NsdTB.Name = "NsdTB"
        Me.NsdTB.ReadOnly = True
        Me.NsdTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(10, 54)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(300, 20)
        Me.LabelX2.Text = "Resistencia axial de la columna confinada Nrmcd [kN]"
        '
        'NrmcdTB
        '
        Me.NrmcdTB.Location = New System.Drawing.Point(316, 52)
        Me.NrmcdTB.Name = "NrmcdTB"
        Me.NrmcdTB.ReadOnly = True
        Me.NrmcdTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(10, 80)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(300, 20)
        Me.LabelX3.Text = "Resistencia axial de la columna sin confinar Nrmd [kN]"
        '
        'NrmdTB
        '
        Me.NrmdTB.Location = New System.Drawing.Point(316, 78)
        Me.NrmdTB.Name = "NrmdTB"
        Me.NrmdTB.ReadOnly = True
        Me.NrmdTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(10, 106)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(300, 20)
        Me.LabelX4.Text = "Coeficiente de eficacia horizontal kh"
        '
        'khTB
        '
        Me.khTB.Location = New System.Drawing.Point(316, 104)
        Me.khTB.Name = "khTB"
        Me.khTB.ReadOnly = True
        Me.khTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(10, 132)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(300, 20)
        Me.LabelX5.Text = "Porcentaje geométrico del refuerzo ρmat"
        '
        'romatTB
        '
        Me.romatTB.Location = New System.Drawing.Point(316, 130)
        Me.romatTB.Name = "romatTB"
        Me.romatTB.ReadOnly = True
        Me.romatTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(10, 158)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(300, 20)
        Me.LabelX6.Text = "Coeficiente kmat"
        '
        'kmatTB
        '
        Me.kmatTB.Location = New System.Drawing.Point(316, 156)
        Me.kmatTB.Name = "kmatTB"
        Me.kmatTB.ReadOnly = True
        Me.kmatTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(10, 184)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(300, 20)
        Me.LabelX7.Text = "Deformación reducida del refuerzo εu,rid"
        '
        'epsudridTB
        '
        Me.epsudridTB.Location = New System.Drawing.Point(316, 182)
        Me.epsudridTB.Name = "epsudridTB"
        Me.epsudridTB.ReadOnly = True
        Me.epsudridTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(10, 210)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(300, 20)
        Me.LabelX8.Text = "Presión de confinamiento fl [N/mm²]"
        '
        'flTB
        '
        Me.flTB.Location = New System.Drawing.Point(316, 208)
        Me.flTB.Name = "flTB"
        Me.flTB.ReadOnly = True
        Me.flTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(10, 236)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(300, 20)
        Me.LabelX9.Text = "Presión de confinamiento eficaz fl,eff [N/mm²]"
        '
        'fleffTB
        '
        Me.fleffTB.Location = New System.Drawing.Point(316, 234)
        Me.fleffTB.Name = "fleffTB"
        Me.fleffTB.ReadOnly = True
        Me.fleffTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(10, 262)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(300, 20)
        Me.LabelX10.Text = "Coeficiente k'"
        '
        'kTB
        '
        Me.kTB.Location = New System.Drawing.Point(316, 260)
        Me.kTB.Name = "kTB"
        Me.kTB.ReadOnly = True
        Me.kTB.Size = New System.Drawing.Size(80, 20)
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(10, 288)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(300, 20)
        Me.LabelX11.Text = "Resistencia de cálculo confinada fmcd [N/mm²]"
        '
        'fmcdTB
        '
        Me.fmcdTB.Location = New System.Drawing.Point(316, 286)
        Me.fmcdTB.Name = "fmcdTB"
        Me.fmcdTB.ReadOnly = True
        Me.fmcdTB.Size = New System.Drawing.Size(80, 20)
        '
        'EsitoLBL
        '
        Me.EsitoLBL.Location = New System.Drawing.Point(10, 318)
        Me.EsitoLBL.Name = "EsitoLBL"
        Me.EsitoLBL.Size = New System.Drawing.Size(386, 22)
        Me.EsitoLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DettagliConfinamentoColonna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 376)
        Me.Controls.Add(Me.GroupPanel1)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DettagliConfinamentoColonna"
        Me.Text = "Detalles de la verificación de confinamiento"
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NsdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NrmcdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NrmdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents khTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents romatTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents kmatTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents epsudridTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents flTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents fleffTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents kTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents fmcdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EsitoLBL As DevComponents.DotNetBar.LabelX
End Class
