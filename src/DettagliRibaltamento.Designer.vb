<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DettagliRibaltamento
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in  Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DettagliRibaltamento))
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.NRTOPLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.M0dtopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MsdtopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.NRBASELBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.M0dbaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MsdbaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.VRBASELBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.VrdmbaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Vsd2TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.VRTOPLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.VrdmtopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.VsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.RBASELBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.MRdBaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Msd2BaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.RTOPLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.MrdTopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Msd2topTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX2
        '
        resources.ApplyResources(Me.LabelX2, "LabelX2")
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Name = "LabelX2"
        '
        'LabelX4
        '
        resources.ApplyResources(Me.LabelX4, "LabelX4")
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Name = "LabelX4"
        '
        'LabelX3
        '
        resources.ApplyResources(Me.LabelX3, "LabelX3")
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Name = "LabelX3"
        '
        'NRTOPLBL
        '
        resources.ApplyResources(Me.NRTOPLBL, "NRTOPLBL")
        '
        '
        '
        Me.NRTOPLBL.BackgroundStyle.Class = ""
        Me.NRTOPLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NRTOPLBL.Name = "NRTOPLBL"
        '
        'LabelX1
        '
        resources.ApplyResources(Me.LabelX1, "LabelX1")
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Name = "LabelX1"
        '
        'M0dtopTB
        '
        resources.ApplyResources(Me.M0dtopTB, "M0dtopTB")
        '
        '
        '
        Me.M0dtopTB.Border.Class = "TextBoxBorder"
        Me.M0dtopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.M0dtopTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("M0dtopTB.ButtonCustom.DisplayPosition"), Integer)
        Me.M0dtopTB.ButtonCustom.Image = CType(resources.GetObject("M0dtopTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.M0dtopTB.ButtonCustom.Text = resources.GetString("M0dtopTB.ButtonCustom.Text")
        Me.M0dtopTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("M0dtopTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.M0dtopTB.ButtonCustom2.Image = CType(resources.GetObject("M0dtopTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.M0dtopTB.ButtonCustom2.Text = resources.GetString("M0dtopTB.ButtonCustom2.Text")
        Me.M0dtopTB.Name = "M0dtopTB"
        '
        'MsdtopTB
        '
        resources.ApplyResources(Me.MsdtopTB, "MsdtopTB")
        '
        '
        '
        Me.MsdtopTB.Border.Class = "TextBoxBorder"
        Me.MsdtopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MsdtopTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("MsdtopTB.ButtonCustom.DisplayPosition"), Integer)
        Me.MsdtopTB.ButtonCustom.Image = CType(resources.GetObject("MsdtopTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.MsdtopTB.ButtonCustom.Text = resources.GetString("MsdtopTB.ButtonCustom.Text")
        Me.MsdtopTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("MsdtopTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.MsdtopTB.ButtonCustom2.Image = CType(resources.GetObject("MsdtopTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.MsdtopTB.ButtonCustom2.Text = resources.GetString("MsdtopTB.ButtonCustom2.Text")
        Me.MsdtopTB.Name = "MsdtopTB"
        '
        'GroupPanel1
        '
        resources.ApplyResources(Me.GroupPanel1, "GroupPanel1")
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Name = "GroupPanel1"
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.Class = ""
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GroupPanel3
        '
        resources.ApplyResources(Me.GroupPanel3, "GroupPanel3")
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.NRBASELBL)
        Me.GroupPanel3.Controls.Add(Me.LabelX13)
        Me.GroupPanel3.Controls.Add(Me.LabelX14)
        Me.GroupPanel3.Controls.Add(Me.LabelX15)
        Me.GroupPanel3.Controls.Add(Me.LabelX16)
        Me.GroupPanel3.Controls.Add(Me.LabelX17)
        Me.GroupPanel3.Controls.Add(Me.LabelX18)
        Me.GroupPanel3.Controls.Add(Me.LabelX19)
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.LabelX21)
        Me.GroupPanel3.Controls.Add(Me.LabelX22)
        Me.GroupPanel3.Controls.Add(Me.LabelX23)
        Me.GroupPanel3.Controls.Add(Me.M0dbaseTB)
        Me.GroupPanel3.Controls.Add(Me.MsdbaseTB)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Name = "GroupPanel3"
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.Class = ""
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'NRBASELBL
        '
        resources.ApplyResources(Me.NRBASELBL, "NRBASELBL")
        '
        '
        '
        Me.NRBASELBL.BackgroundStyle.Class = ""
        Me.NRBASELBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NRBASELBL.Name = "NRBASELBL"
        '
        'LabelX13
        '
        resources.ApplyResources(Me.LabelX13, "LabelX13")
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Name = "LabelX13"
        '
        'LabelX14
        '
        resources.ApplyResources(Me.LabelX14, "LabelX14")
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Name = "LabelX14"
        '
        'LabelX15
        '
        resources.ApplyResources(Me.LabelX15, "LabelX15")
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Name = "LabelX15"
        '
        'LabelX16
        '
        resources.ApplyResources(Me.LabelX16, "LabelX16")
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Name = "LabelX16"
        '
        'LabelX17
        '
        resources.ApplyResources(Me.LabelX17, "LabelX17")
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Name = "LabelX17"
        '
        'LabelX18
        '
        resources.ApplyResources(Me.LabelX18, "LabelX18")
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Name = "LabelX18"
        '
        'LabelX19
        '
        resources.ApplyResources(Me.LabelX19, "LabelX19")
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Name = "LabelX19"
        '
        'LabelX20
        '
        resources.ApplyResources(Me.LabelX20, "LabelX20")
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Name = "LabelX20"
        '
        'LabelX21
        '
        resources.ApplyResources(Me.LabelX21, "LabelX21")
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Name = "LabelX21"
        '
        'LabelX22
        '
        resources.ApplyResources(Me.LabelX22, "LabelX22")
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Name = "LabelX22"
        '
        'LabelX23
        '
        resources.ApplyResources(Me.LabelX23, "LabelX23")
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Name = "LabelX23"
        '
        'M0dbaseTB
        '
        resources.ApplyResources(Me.M0dbaseTB, "M0dbaseTB")
        '
        '
        '
        Me.M0dbaseTB.Border.Class = "TextBoxBorder"
        Me.M0dbaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.M0dbaseTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("M0dbaseTB.ButtonCustom.DisplayPosition"), Integer)
        Me.M0dbaseTB.ButtonCustom.Image = CType(resources.GetObject("M0dbaseTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.M0dbaseTB.ButtonCustom.Text = resources.GetString("M0dbaseTB.ButtonCustom.Text")
        Me.M0dbaseTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("M0dbaseTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.M0dbaseTB.ButtonCustom2.Image = CType(resources.GetObject("M0dbaseTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.M0dbaseTB.ButtonCustom2.Text = resources.GetString("M0dbaseTB.ButtonCustom2.Text")
        Me.M0dbaseTB.Name = "M0dbaseTB"
        '
        'MsdbaseTB
        '
        resources.ApplyResources(Me.MsdbaseTB, "MsdbaseTB")
        '
        '
        '
        Me.MsdbaseTB.Border.Class = "TextBoxBorder"
        Me.MsdbaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MsdbaseTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("MsdbaseTB.ButtonCustom.DisplayPosition"), Integer)
        Me.MsdbaseTB.ButtonCustom.Image = CType(resources.GetObject("MsdbaseTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.MsdbaseTB.ButtonCustom.Text = resources.GetString("MsdbaseTB.ButtonCustom.Text")
        Me.MsdbaseTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("MsdbaseTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.MsdbaseTB.ButtonCustom2.Image = CType(resources.GetObject("MsdbaseTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.MsdbaseTB.ButtonCustom2.Text = resources.GetString("MsdbaseTB.ButtonCustom2.Text")
        Me.MsdbaseTB.Name = "MsdbaseTB"
        '
        'GroupPanel2
        '
        resources.ApplyResources(Me.GroupPanel2, "GroupPanel2")
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.NRTOPLBL)
        Me.GroupPanel2.Controls.Add(Me.LabelX10)
        Me.GroupPanel2.Controls.Add(Me.LabelX11)
        Me.GroupPanel2.Controls.Add(Me.LabelX7)
        Me.GroupPanel2.Controls.Add(Me.LabelX8)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX1)
        Me.GroupPanel2.Controls.Add(Me.M0dtopTB)
        Me.GroupPanel2.Controls.Add(Me.MsdtopTB)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Name = "GroupPanel2"
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.Class = ""
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelX10
        '
        resources.ApplyResources(Me.LabelX10, "LabelX10")
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Name = "LabelX10"
        '
        'LabelX11
        '
        resources.ApplyResources(Me.LabelX11, "LabelX11")
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Name = "LabelX11"
        '
        'LabelX7
        '
        resources.ApplyResources(Me.LabelX7, "LabelX7")
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Name = "LabelX7"
        '
        'LabelX8
        '
        resources.ApplyResources(Me.LabelX8, "LabelX8")
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Name = "LabelX8"
        '
        'LabelX6
        '
        resources.ApplyResources(Me.LabelX6, "LabelX6")
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Name = "LabelX6"
        '
        'LabelX9
        '
        resources.ApplyResources(Me.LabelX9, "LabelX9")
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Name = "LabelX9"
        '
        'LabelX5
        '
        resources.ApplyResources(Me.LabelX5, "LabelX5")
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Name = "LabelX5"
        '
        'GroupPanel4
        '
        resources.ApplyResources(Me.GroupPanel4, "GroupPanel4")
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.GroupPanel8)
        Me.GroupPanel4.Controls.Add(Me.GroupPanel7)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Name = "GroupPanel4"
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.Class = ""
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.Class = ""
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.Class = ""
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GroupPanel8
        '
        resources.ApplyResources(Me.GroupPanel8, "GroupPanel8")
        '
        '
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.GroupPanel9)
        Me.GroupPanel8.Controls.Add(Me.GroupPanel10)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Name = "GroupPanel8"
        '
        '
        '
        Me.GroupPanel8.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.Class = ""
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel8.StyleMouseDown.Class = ""
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel8.StyleMouseOver.Class = ""
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GroupPanel9
        '
        resources.ApplyResources(Me.GroupPanel9, "GroupPanel9")
        '
        '
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.VRBASELBL)
        Me.GroupPanel9.Controls.Add(Me.LabelX49)
        Me.GroupPanel9.Controls.Add(Me.LabelX50)
        Me.GroupPanel9.Controls.Add(Me.LabelX51)
        Me.GroupPanel9.Controls.Add(Me.LabelX52)
        Me.GroupPanel9.Controls.Add(Me.LabelX53)
        Me.GroupPanel9.Controls.Add(Me.LabelX54)
        Me.GroupPanel9.Controls.Add(Me.LabelX55)
        Me.GroupPanel9.Controls.Add(Me.LabelX56)
        Me.GroupPanel9.Controls.Add(Me.LabelX57)
        Me.GroupPanel9.Controls.Add(Me.LabelX58)
        Me.GroupPanel9.Controls.Add(Me.LabelX59)
        Me.GroupPanel9.Controls.Add(Me.VrdmbaseTB)
        Me.GroupPanel9.Controls.Add(Me.Vsd2TB)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Name = "GroupPanel9"
        '
        '
        '
        Me.GroupPanel9.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.Class = ""
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel9.StyleMouseDown.Class = ""
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel9.StyleMouseOver.Class = ""
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'VRBASELBL
        '
        resources.ApplyResources(Me.VRBASELBL, "VRBASELBL")
        '
        '
        '
        Me.VRBASELBL.BackgroundStyle.Class = ""
        Me.VRBASELBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VRBASELBL.Name = "VRBASELBL"
        '
        'LabelX49
        '
        resources.ApplyResources(Me.LabelX49, "LabelX49")
        '
        '
        '
        Me.LabelX49.BackgroundStyle.Class = ""
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Name = "LabelX49"
        '
        'LabelX50
        '
        resources.ApplyResources(Me.LabelX50, "LabelX50")
        '
        '
        '
        Me.LabelX50.BackgroundStyle.Class = ""
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Name = "LabelX50"
        '
        'LabelX51
        '
        resources.ApplyResources(Me.LabelX51, "LabelX51")
        '
        '
        '
        Me.LabelX51.BackgroundStyle.Class = ""
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Name = "LabelX51"
        '
        'LabelX52
        '
        resources.ApplyResources(Me.LabelX52, "LabelX52")
        '
        '
        '
        Me.LabelX52.BackgroundStyle.Class = ""
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Name = "LabelX52"
        '
        'LabelX53
        '
        resources.ApplyResources(Me.LabelX53, "LabelX53")
        '
        '
        '
        Me.LabelX53.BackgroundStyle.Class = ""
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Name = "LabelX53"
        '
        'LabelX54
        '
        resources.ApplyResources(Me.LabelX54, "LabelX54")
        '
        '
        '
        Me.LabelX54.BackgroundStyle.Class = ""
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Name = "LabelX54"
        '
        'LabelX55
        '
        resources.ApplyResources(Me.LabelX55, "LabelX55")
        '
        '
        '
        Me.LabelX55.BackgroundStyle.Class = ""
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Name = "LabelX55"
        '
        'LabelX56
        '
        resources.ApplyResources(Me.LabelX56, "LabelX56")
        '
        '
        '
        Me.LabelX56.BackgroundStyle.Class = ""
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Name = "LabelX56"
        '
        'LabelX57
        '
        resources.ApplyResources(Me.LabelX57, "LabelX57")
        '
        '
        '
        Me.LabelX57.BackgroundStyle.Class = ""
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Name = "LabelX57"
        '
        'LabelX58
        '
        resources.ApplyResources(Me.LabelX58, "LabelX58")
        '
        '
        '
        Me.LabelX58.BackgroundStyle.Class = ""
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Name = "LabelX58"
        '
        'LabelX59
        '
        resources.ApplyResources(Me.LabelX59, "LabelX59")
        '
        '
        '
        Me.LabelX59.BackgroundStyle.Class = ""
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Name = "LabelX59"
        '
        'VrdmbaseTB
        '
        resources.ApplyResources(Me.VrdmbaseTB, "VrdmbaseTB")
        '
        '
        '
        Me.VrdmbaseTB.Border.Class = "TextBoxBorder"
        Me.VrdmbaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VrdmbaseTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("VrdmbaseTB.ButtonCustom.DisplayPosition"), Integer)
        Me.VrdmbaseTB.ButtonCustom.Image = CType(resources.GetObject("VrdmbaseTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.VrdmbaseTB.ButtonCustom.Text = resources.GetString("VrdmbaseTB.ButtonCustom.Text")
        Me.VrdmbaseTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("VrdmbaseTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.VrdmbaseTB.ButtonCustom2.Image = CType(resources.GetObject("VrdmbaseTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.VrdmbaseTB.ButtonCustom2.Text = resources.GetString("VrdmbaseTB.ButtonCustom2.Text")
        Me.VrdmbaseTB.Name = "VrdmbaseTB"
        '
        'Vsd2TB
        '
        resources.ApplyResources(Me.Vsd2TB, "Vsd2TB")
        '
        '
        '
        Me.Vsd2TB.Border.Class = "TextBoxBorder"
        Me.Vsd2TB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Vsd2TB.ButtonCustom.DisplayPosition = CType(resources.GetObject("Vsd2TB.ButtonCustom.DisplayPosition"), Integer)
        Me.Vsd2TB.ButtonCustom.Image = CType(resources.GetObject("Vsd2TB.ButtonCustom.Image"), System.Drawing.Image)
        Me.Vsd2TB.ButtonCustom.Text = resources.GetString("Vsd2TB.ButtonCustom.Text")
        Me.Vsd2TB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("Vsd2TB.ButtonCustom2.DisplayPosition"), Integer)
        Me.Vsd2TB.ButtonCustom2.Image = CType(resources.GetObject("Vsd2TB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.Vsd2TB.ButtonCustom2.Text = resources.GetString("Vsd2TB.ButtonCustom2.Text")
        Me.Vsd2TB.Name = "Vsd2TB"
        '
        'GroupPanel10
        '
        resources.ApplyResources(Me.GroupPanel10, "GroupPanel10")
        '
        '
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.VRTOPLBL)
        Me.GroupPanel10.Controls.Add(Me.LabelX61)
        Me.GroupPanel10.Controls.Add(Me.LabelX62)
        Me.GroupPanel10.Controls.Add(Me.LabelX63)
        Me.GroupPanel10.Controls.Add(Me.LabelX64)
        Me.GroupPanel10.Controls.Add(Me.LabelX65)
        Me.GroupPanel10.Controls.Add(Me.LabelX66)
        Me.GroupPanel10.Controls.Add(Me.LabelX67)
        Me.GroupPanel10.Controls.Add(Me.LabelX68)
        Me.GroupPanel10.Controls.Add(Me.LabelX69)
        Me.GroupPanel10.Controls.Add(Me.LabelX70)
        Me.GroupPanel10.Controls.Add(Me.LabelX71)
        Me.GroupPanel10.Controls.Add(Me.VrdmtopTB)
        Me.GroupPanel10.Controls.Add(Me.VsdTB)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Name = "GroupPanel10"
        '
        '
        '
        Me.GroupPanel10.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.Class = ""
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.Class = ""
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.Class = ""
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'VRTOPLBL
        '
        resources.ApplyResources(Me.VRTOPLBL, "VRTOPLBL")
        '
        '
        '
        Me.VRTOPLBL.BackgroundStyle.Class = ""
        Me.VRTOPLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VRTOPLBL.Name = "VRTOPLBL"
        '
        'LabelX61
        '
        resources.ApplyResources(Me.LabelX61, "LabelX61")
        '
        '
        '
        Me.LabelX61.BackgroundStyle.Class = ""
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Name = "LabelX61"
        '
        'LabelX62
        '
        resources.ApplyResources(Me.LabelX62, "LabelX62")
        '
        '
        '
        Me.LabelX62.BackgroundStyle.Class = ""
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Name = "LabelX62"
        '
        'LabelX63
        '
        resources.ApplyResources(Me.LabelX63, "LabelX63")
        '
        '
        '
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Name = "LabelX63"
        '
        'LabelX64
        '
        resources.ApplyResources(Me.LabelX64, "LabelX64")
        '
        '
        '
        Me.LabelX64.BackgroundStyle.Class = ""
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.Name = "LabelX64"
        '
        'LabelX65
        '
        resources.ApplyResources(Me.LabelX65, "LabelX65")
        '
        '
        '
        Me.LabelX65.BackgroundStyle.Class = ""
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Name = "LabelX65"
        '
        'LabelX66
        '
        resources.ApplyResources(Me.LabelX66, "LabelX66")
        '
        '
        '
        Me.LabelX66.BackgroundStyle.Class = ""
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Name = "LabelX66"
        '
        'LabelX67
        '
        resources.ApplyResources(Me.LabelX67, "LabelX67")
        '
        '
        '
        Me.LabelX67.BackgroundStyle.Class = ""
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Name = "LabelX67"
        '
        'LabelX68
        '
        resources.ApplyResources(Me.LabelX68, "LabelX68")
        '
        '
        '
        Me.LabelX68.BackgroundStyle.Class = ""
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Name = "LabelX68"
        '
        'LabelX69
        '
        resources.ApplyResources(Me.LabelX69, "LabelX69")
        '
        '
        '
        Me.LabelX69.BackgroundStyle.Class = ""
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Name = "LabelX69"
        '
        'LabelX70
        '
        resources.ApplyResources(Me.LabelX70, "LabelX70")
        '
        '
        '
        Me.LabelX70.BackgroundStyle.Class = ""
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Name = "LabelX70"
        '
        'LabelX71
        '
        resources.ApplyResources(Me.LabelX71, "LabelX71")
        '
        '
        '
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Name = "LabelX71"
        '
        'VrdmtopTB
        '
        resources.ApplyResources(Me.VrdmtopTB, "VrdmtopTB")
        '
        '
        '
        Me.VrdmtopTB.Border.Class = "TextBoxBorder"
        Me.VrdmtopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VrdmtopTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("VrdmtopTB.ButtonCustom.DisplayPosition"), Integer)
        Me.VrdmtopTB.ButtonCustom.Image = CType(resources.GetObject("VrdmtopTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.VrdmtopTB.ButtonCustom.Text = resources.GetString("VrdmtopTB.ButtonCustom.Text")
        Me.VrdmtopTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("VrdmtopTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.VrdmtopTB.ButtonCustom2.Image = CType(resources.GetObject("VrdmtopTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.VrdmtopTB.ButtonCustom2.Text = resources.GetString("VrdmtopTB.ButtonCustom2.Text")
        Me.VrdmtopTB.Name = "VrdmtopTB"
        '
        'VsdTB
        '
        resources.ApplyResources(Me.VsdTB, "VsdTB")
        '
        '
        '
        Me.VsdTB.Border.Class = "TextBoxBorder"
        Me.VsdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VsdTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("VsdTB.ButtonCustom.DisplayPosition"), Integer)
        Me.VsdTB.ButtonCustom.Image = CType(resources.GetObject("VsdTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.VsdTB.ButtonCustom.Text = resources.GetString("VsdTB.ButtonCustom.Text")
        Me.VsdTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("VsdTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.VsdTB.ButtonCustom2.Image = CType(resources.GetObject("VsdTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.VsdTB.ButtonCustom2.Text = resources.GetString("VsdTB.ButtonCustom2.Text")
        Me.VsdTB.Name = "VsdTB"
        '
        'GroupPanel7
        '
        resources.ApplyResources(Me.GroupPanel7, "GroupPanel7")
        '
        '
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.GroupPanel5)
        Me.GroupPanel7.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel7.DrawTitleBox = False
        Me.GroupPanel7.Name = "GroupPanel7"
        '
        '
        '
        Me.GroupPanel7.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.Class = ""
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.Class = ""
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.Class = ""
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GroupPanel5
        '
        resources.ApplyResources(Me.GroupPanel5, "GroupPanel5")
        '
        '
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.RBASELBL)
        Me.GroupPanel5.Controls.Add(Me.LabelX25)
        Me.GroupPanel5.Controls.Add(Me.LabelX26)
        Me.GroupPanel5.Controls.Add(Me.LabelX27)
        Me.GroupPanel5.Controls.Add(Me.LabelX28)
        Me.GroupPanel5.Controls.Add(Me.LabelX29)
        Me.GroupPanel5.Controls.Add(Me.LabelX30)
        Me.GroupPanel5.Controls.Add(Me.LabelX31)
        Me.GroupPanel5.Controls.Add(Me.LabelX32)
        Me.GroupPanel5.Controls.Add(Me.LabelX33)
        Me.GroupPanel5.Controls.Add(Me.LabelX34)
        Me.GroupPanel5.Controls.Add(Me.LabelX35)
        Me.GroupPanel5.Controls.Add(Me.MRdBaseTB)
        Me.GroupPanel5.Controls.Add(Me.Msd2BaseTB)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Name = "GroupPanel5"
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.Class = ""
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.Class = ""
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.Class = ""
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RBASELBL
        '
        resources.ApplyResources(Me.RBASELBL, "RBASELBL")
        '
        '
        '
        Me.RBASELBL.BackgroundStyle.Class = ""
        Me.RBASELBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RBASELBL.Name = "RBASELBL"
        '
        'LabelX25
        '
        resources.ApplyResources(Me.LabelX25, "LabelX25")
        '
        '
        '
        Me.LabelX25.BackgroundStyle.Class = ""
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Name = "LabelX25"
        '
        'LabelX26
        '
        resources.ApplyResources(Me.LabelX26, "LabelX26")
        '
        '
        '
        Me.LabelX26.BackgroundStyle.Class = ""
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Name = "LabelX26"
        '
        'LabelX27
        '
        resources.ApplyResources(Me.LabelX27, "LabelX27")
        '
        '
        '
        Me.LabelX27.BackgroundStyle.Class = ""
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Name = "LabelX27"
        '
        'LabelX28
        '
        resources.ApplyResources(Me.LabelX28, "LabelX28")
        '
        '
        '
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Name = "LabelX28"
        '
        'LabelX29
        '
        resources.ApplyResources(Me.LabelX29, "LabelX29")
        '
        '
        '
        Me.LabelX29.BackgroundStyle.Class = ""
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Name = "LabelX29"
        '
        'LabelX30
        '
        resources.ApplyResources(Me.LabelX30, "LabelX30")
        '
        '
        '
        Me.LabelX30.BackgroundStyle.Class = ""
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Name = "LabelX30"
        '
        'LabelX31
        '
        resources.ApplyResources(Me.LabelX31, "LabelX31")
        '
        '
        '
        Me.LabelX31.BackgroundStyle.Class = ""
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Name = "LabelX31"
        '
        'LabelX32
        '
        resources.ApplyResources(Me.LabelX32, "LabelX32")
        '
        '
        '
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Name = "LabelX32"
        '
        'LabelX33
        '
        resources.ApplyResources(Me.LabelX33, "LabelX33")
        '
        '
        '
        Me.LabelX33.BackgroundStyle.Class = ""
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Name = "LabelX33"
        '
        'LabelX34
        '
        resources.ApplyResources(Me.LabelX34, "LabelX34")
        '
        '
        '
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Name = "LabelX34"
        '
        'LabelX35
        '
        resources.ApplyResources(Me.LabelX35, "LabelX35")
        '
        '
        '
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Name = "LabelX35"
        '
        'MRdBaseTB
        '
        resources.ApplyResources(Me.MRdBaseTB, "MRdBaseTB")
        '
        '
        '
        Me.MRdBaseTB.Border.Class = "TextBoxBorder"
        Me.MRdBaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MRdBaseTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("MRdBaseTB.ButtonCustom.DisplayPosition"), Integer)
        Me.MRdBaseTB.ButtonCustom.Image = CType(resources.GetObject("MRdBaseTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.MRdBaseTB.ButtonCustom.Text = resources.GetString("MRdBaseTB.ButtonCustom.Text")
        Me.MRdBaseTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("MRdBaseTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.MRdBaseTB.ButtonCustom2.Image = CType(resources.GetObject("MRdBaseTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.MRdBaseTB.ButtonCustom2.Text = resources.GetString("MRdBaseTB.ButtonCustom2.Text")
        Me.MRdBaseTB.Name = "MRdBaseTB"
        '
        'Msd2BaseTB
        '
        resources.ApplyResources(Me.Msd2BaseTB, "Msd2BaseTB")
        '
        '
        '
        Me.Msd2BaseTB.Border.Class = "TextBoxBorder"
        Me.Msd2BaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Msd2BaseTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("Msd2BaseTB.ButtonCustom.DisplayPosition"), Integer)
        Me.Msd2BaseTB.ButtonCustom.Image = CType(resources.GetObject("Msd2BaseTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.Msd2BaseTB.ButtonCustom.Text = resources.GetString("Msd2BaseTB.ButtonCustom.Text")
        Me.Msd2BaseTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("Msd2BaseTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.Msd2BaseTB.ButtonCustom2.Image = CType(resources.GetObject("Msd2BaseTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.Msd2BaseTB.ButtonCustom2.Text = resources.GetString("Msd2BaseTB.ButtonCustom2.Text")
        Me.Msd2BaseTB.Name = "Msd2BaseTB"
        '
        'GroupPanel6
        '
        resources.ApplyResources(Me.GroupPanel6, "GroupPanel6")
        '
        '
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.RTOPLBL)
        Me.GroupPanel6.Controls.Add(Me.LabelX37)
        Me.GroupPanel6.Controls.Add(Me.LabelX38)
        Me.GroupPanel6.Controls.Add(Me.LabelX39)
        Me.GroupPanel6.Controls.Add(Me.LabelX40)
        Me.GroupPanel6.Controls.Add(Me.LabelX41)
        Me.GroupPanel6.Controls.Add(Me.LabelX42)
        Me.GroupPanel6.Controls.Add(Me.LabelX43)
        Me.GroupPanel6.Controls.Add(Me.LabelX44)
        Me.GroupPanel6.Controls.Add(Me.LabelX45)
        Me.GroupPanel6.Controls.Add(Me.LabelX46)
        Me.GroupPanel6.Controls.Add(Me.LabelX47)
        Me.GroupPanel6.Controls.Add(Me.MrdTopTB)
        Me.GroupPanel6.Controls.Add(Me.Msd2topTB)
        Me.GroupPanel6.DrawTitleBox = False
        Me.GroupPanel6.Name = "GroupPanel6"
        '
        '
        '
        Me.GroupPanel6.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.Class = ""
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.Class = ""
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.Class = ""
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RTOPLBL
        '
        resources.ApplyResources(Me.RTOPLBL, "RTOPLBL")
        '
        '
        '
        Me.RTOPLBL.BackgroundStyle.Class = ""
        Me.RTOPLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTOPLBL.Name = "RTOPLBL"
        '
        'LabelX37
        '
        resources.ApplyResources(Me.LabelX37, "LabelX37")
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Name = "LabelX37"
        '
        'LabelX38
        '
        resources.ApplyResources(Me.LabelX38, "LabelX38")
        '
        '
        '
        Me.LabelX38.BackgroundStyle.Class = ""
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Name = "LabelX38"
        '
        'LabelX39
        '
        resources.ApplyResources(Me.LabelX39, "LabelX39")
        '
        '
        '
        Me.LabelX39.BackgroundStyle.Class = ""
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Name = "LabelX39"
        '
        'LabelX40
        '
        resources.ApplyResources(Me.LabelX40, "LabelX40")
        '
        '
        '
        Me.LabelX40.BackgroundStyle.Class = ""
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Name = "LabelX40"
        '
        'LabelX41
        '
        resources.ApplyResources(Me.LabelX41, "LabelX41")
        '
        '
        '
        Me.LabelX41.BackgroundStyle.Class = ""
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Name = "LabelX41"
        '
        'LabelX42
        '
        resources.ApplyResources(Me.LabelX42, "LabelX42")
        '
        '
        '
        Me.LabelX42.BackgroundStyle.Class = ""
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Name = "LabelX42"
        '
        'LabelX43
        '
        resources.ApplyResources(Me.LabelX43, "LabelX43")
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Name = "LabelX43"
        '
        'LabelX44
        '
        resources.ApplyResources(Me.LabelX44, "LabelX44")
        '
        '
        '
        Me.LabelX44.BackgroundStyle.Class = ""
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Name = "LabelX44"
        '
        'LabelX45
        '
        resources.ApplyResources(Me.LabelX45, "LabelX45")
        '
        '
        '
        Me.LabelX45.BackgroundStyle.Class = ""
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Name = "LabelX45"
        '
        'LabelX46
        '
        resources.ApplyResources(Me.LabelX46, "LabelX46")
        '
        '
        '
        Me.LabelX46.BackgroundStyle.Class = ""
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Name = "LabelX46"
        '
        'LabelX47
        '
        resources.ApplyResources(Me.LabelX47, "LabelX47")
        '
        '
        '
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Name = "LabelX47"
        '
        'MrdTopTB
        '
        resources.ApplyResources(Me.MrdTopTB, "MrdTopTB")
        '
        '
        '
        Me.MrdTopTB.Border.Class = "TextBoxBorder"
        Me.MrdTopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MrdTopTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("MrdTopTB.ButtonCustom.DisplayPosition"), Integer)
        Me.MrdTopTB.ButtonCustom.Image = CType(resources.GetObject("MrdTopTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.MrdTopTB.ButtonCustom.Text = resources.GetString("MrdTopTB.ButtonCustom.Text")
        Me.MrdTopTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("MrdTopTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.MrdTopTB.ButtonCustom2.Image = CType(resources.GetObject("MrdTopTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.MrdTopTB.ButtonCustom2.Text = resources.GetString("MrdTopTB.ButtonCustom2.Text")
        Me.MrdTopTB.Name = "MrdTopTB"
        '
        'Msd2topTB
        '
        resources.ApplyResources(Me.Msd2topTB, "Msd2topTB")
        '
        '
        '
        Me.Msd2topTB.Border.Class = "TextBoxBorder"
        Me.Msd2topTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Msd2topTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("Msd2topTB.ButtonCustom.DisplayPosition"), Integer)
        Me.Msd2topTB.ButtonCustom.Image = CType(resources.GetObject("Msd2topTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.Msd2topTB.ButtonCustom.Text = resources.GetString("Msd2topTB.ButtonCustom.Text")
        Me.Msd2topTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("Msd2topTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.Msd2topTB.ButtonCustom2.Image = CType(resources.GetObject("Msd2topTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.Msd2topTB.ButtonCustom2.Text = resources.GetString("Msd2topTB.ButtonCustom2.Text")
        Me.Msd2topTB.Name = "Msd2topTB"
        '
        'DettagliRibaltamento
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupPanel4)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DettagliRibaltamento"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NRTOPLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents M0dtopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MsdtopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents NRBASELBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents M0dbaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MsdbaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents VRBASELBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX54 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX56 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents VrdmbaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Vsd2TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents VRTOPLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents VrdmtopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents VsdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RBASELBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MRdBaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Msd2BaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RTOPLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MrdTopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Msd2topTB As DevComponents.DotNetBar.Controls.TextBoxX
End Class
