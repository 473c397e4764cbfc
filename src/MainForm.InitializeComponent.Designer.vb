Partial Public Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.SelRinfBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AnTB = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DMagliaTB = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.MaltaTB = New System.Windows.Forms.TextBox()
        Me.ProdTB = New System.Windows.Forms.TextBox()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.EfTB = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.fTTB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.epsuTB = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PeSpecTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ResTagTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ModTraTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MatLB = New DevComponents.DotNetBar.LabelX()
        Me.DetailsRibBT = New DevComponents.DotNetBar.ButtonX()
        Me.RibBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PFLBL = New System.Windows.Forms.Label()
        Me.DetailsPF = New DevComponents.DotNetBar.ButtonX()
        Me.VerPF = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TaglioLBL = New System.Windows.Forms.Label()
        Me.DetailsTaglioBT = New DevComponents.DotNetBar.ButtonX()
        Me.TaglioBT = New DevComponents.DotNetBar.ButtonX()
        Me.ModElTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ResCompTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TipModBTX = New DevComponents.DotNetBar.ButtonX()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.Label47 = New System.Windows.Forms.Label()
        Me.BalloonDist = New DevComponents.DotNetBar.BalloonTip()
        Me.GenRelazioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.RibSemLBL = New System.Windows.Forms.Label()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LogoPB = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PannelloN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelezionaMuraturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaratteristicheRinforzoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlloAggiornamentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalloonFlessioneVerticale = New DevComponents.DotNetBar.BalloonTip()
        Me.BalloonPasso = New DevComponents.DotNetBar.BalloonTip()
        Me.BalloonAngInc = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        CType(Me.LogoPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel3
        '
        resources.ApplyResources(Me.GroupPanel3, "GroupPanel3")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText3"))
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.LabelX3)
        Me.GroupPanel3.Controls.Add(Me.LabelX2)
        Me.GroupPanel3.Controls.Add(Me.SelRinfBT)
        Me.GroupPanel3.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel3.Controls.Add(Me.MaltaTB)
        Me.GroupPanel3.Controls.Add(Me.ProdTB)
        Me.GroupPanel3.Controls.Add(Me.GroupPanel4)
        Me.GroupPanel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Name = "GroupPanel3"
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        Me.GroupPanel3.TitleImagePosition = CType(1, DevComponents.DotNetBar.eTitleImagePosition)
        '
        'LabelX3
        '
        resources.ApplyResources(Me.LabelX3, "LabelX3")
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BalloonPasso.SetBalloonCaption(Me.LabelX3, resources.GetString("LabelX3.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.LabelX3, resources.GetString("LabelX3.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.LabelX3, resources.GetString("LabelX3.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.LabelX3, resources.GetString("LabelX3.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.LabelX3, resources.GetString("LabelX3.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.LabelX3, resources.GetString("LabelX3.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.LabelX3, resources.GetString("LabelX3.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.LabelX3, resources.GetString("LabelX3.BalloonText3"))
        Me.LabelX3.Name = "LabelX3"
        '
        'LabelX2
        '
        resources.ApplyResources(Me.LabelX2, "LabelX2")
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BalloonPasso.SetBalloonCaption(Me.LabelX2, resources.GetString("LabelX2.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.LabelX2, resources.GetString("LabelX2.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.LabelX2, resources.GetString("LabelX2.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.LabelX2, resources.GetString("LabelX2.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.LabelX2, resources.GetString("LabelX2.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.LabelX2, resources.GetString("LabelX2.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.LabelX2, resources.GetString("LabelX2.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.LabelX2, resources.GetString("LabelX2.BalloonText3"))
        Me.LabelX2.Name = "LabelX2"
        '
        'SelRinfBT
        '
        resources.ApplyResources(Me.SelRinfBT, "SelRinfBT")
        Me.SelRinfBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.SelRinfBT, resources.GetString("SelRinfBT.BalloonText3"))
        Me.SelRinfBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SelRinfBT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelRinfBT.Name = "SelRinfBT"
        Me.SelRinfBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'GroupPanel6
        '
        resources.ApplyResources(Me.GroupPanel6, "GroupPanel6")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText3"))
        '
        '
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.Label33)
        Me.GroupPanel6.Controls.Add(Me.AnTB)
        Me.GroupPanel6.Controls.Add(Me.Label39)
        Me.GroupPanel6.Controls.Add(Me.Label37)
        Me.GroupPanel6.Controls.Add(Me.Label35)
        Me.GroupPanel6.Controls.Add(Me.DMagliaTB)
        Me.GroupPanel6.Controls.Add(Me.Label34)
        Me.GroupPanel6.DrawTitleBox = False
        Me.GroupPanel6.Name = "GroupPanel6"
        '
        '
        '
        Me.GroupPanel6.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.BalloonDist.SetBalloonCaption(Me.Label33, resources.GetString("Label33.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label33, resources.GetString("Label33.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label33, resources.GetString("Label33.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label33, resources.GetString("Label33.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label33, resources.GetString("Label33.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label33, resources.GetString("Label33.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label33, resources.GetString("Label33.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label33, resources.GetString("Label33.BalloonText3"))
        Me.Label33.Name = "Label33"
        '
        'AnTB
        '
        resources.ApplyResources(Me.AnTB, "AnTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.AnTB, resources.GetString("AnTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.AnTB, resources.GetString("AnTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.AnTB, resources.GetString("AnTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.AnTB, resources.GetString("AnTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.AnTB, resources.GetString("AnTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.AnTB, resources.GetString("AnTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.AnTB, resources.GetString("AnTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.AnTB, resources.GetString("AnTB.BalloonText3"))
        Me.AnTB.Name = "AnTB"
        Me.AnTB.TabStop = False
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.BalloonDist.SetBalloonCaption(Me.Label39, resources.GetString("Label39.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label39, resources.GetString("Label39.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label39, resources.GetString("Label39.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label39, resources.GetString("Label39.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label39, resources.GetString("Label39.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label39, resources.GetString("Label39.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label39, resources.GetString("Label39.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label39, resources.GetString("Label39.BalloonText3"))
        Me.Label39.Name = "Label39"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.BalloonDist.SetBalloonCaption(Me.Label37, resources.GetString("Label37.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label37, resources.GetString("Label37.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label37, resources.GetString("Label37.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label37, resources.GetString("Label37.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label37, resources.GetString("Label37.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label37, resources.GetString("Label37.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label37, resources.GetString("Label37.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label37, resources.GetString("Label37.BalloonText3"))
        Me.Label37.Name = "Label37"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.BalloonDist.SetBalloonCaption(Me.Label35, resources.GetString("Label35.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label35, resources.GetString("Label35.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label35, resources.GetString("Label35.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label35, resources.GetString("Label35.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label35, resources.GetString("Label35.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label35, resources.GetString("Label35.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label35, resources.GetString("Label35.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label35, resources.GetString("Label35.BalloonText3"))
        Me.Label35.Name = "Label35"
        '
        'DMagliaTB
        '
        resources.ApplyResources(Me.DMagliaTB, "DMagliaTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.DMagliaTB, resources.GetString("DMagliaTB.BalloonText3"))
        Me.DMagliaTB.Name = "DMagliaTB"
        Me.DMagliaTB.TabStop = False
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.BalloonDist.SetBalloonCaption(Me.Label34, resources.GetString("Label34.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label34, resources.GetString("Label34.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label34, resources.GetString("Label34.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label34, resources.GetString("Label34.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label34, resources.GetString("Label34.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label34, resources.GetString("Label34.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label34, resources.GetString("Label34.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label34, resources.GetString("Label34.BalloonText3"))
        Me.Label34.Name = "Label34"
        '
        'MaltaTB
        '
        resources.ApplyResources(Me.MaltaTB, "MaltaTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.MaltaTB, resources.GetString("MaltaTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.MaltaTB, resources.GetString("MaltaTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.MaltaTB, resources.GetString("MaltaTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.MaltaTB, resources.GetString("MaltaTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.MaltaTB, resources.GetString("MaltaTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.MaltaTB, resources.GetString("MaltaTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.MaltaTB, resources.GetString("MaltaTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.MaltaTB, resources.GetString("MaltaTB.BalloonText3"))
        Me.MaltaTB.Name = "MaltaTB"
        Me.MaltaTB.TabStop = False
        '
        'ProdTB
        '
        resources.ApplyResources(Me.ProdTB, "ProdTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.ProdTB, resources.GetString("ProdTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ProdTB, resources.GetString("ProdTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.ProdTB, resources.GetString("ProdTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ProdTB, resources.GetString("ProdTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.ProdTB, resources.GetString("ProdTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ProdTB, resources.GetString("ProdTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.ProdTB, resources.GetString("ProdTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ProdTB, resources.GetString("ProdTB.BalloonText3"))
        Me.ProdTB.Name = "ProdTB"
        Me.ProdTB.TabStop = False
        '
        'GroupPanel4
        '
        resources.ApplyResources(Me.GroupPanel4, "GroupPanel4")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel4, resources.GetString("GroupPanel4.BalloonText3"))
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.Label25)
        Me.GroupPanel4.Controls.Add(Me.EfTB)
        Me.GroupPanel4.Controls.Add(Me.Label21)
        Me.GroupPanel4.Controls.Add(Me.fTTB)
        Me.GroupPanel4.Controls.Add(Me.Label15)
        Me.GroupPanel4.Controls.Add(Me.Label16)
        Me.GroupPanel4.Controls.Add(Me.Label14)
        Me.GroupPanel4.Controls.Add(Me.Label17)
        Me.GroupPanel4.Controls.Add(Me.Label24)
        Me.GroupPanel4.Controls.Add(Me.epsuTB)
        Me.GroupPanel4.Controls.Add(Me.Label20)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Name = "GroupPanel4"
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.BalloonDist.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText3"))
        Me.Label25.Name = "Label25"
        '
        'EfTB
        '
        resources.ApplyResources(Me.EfTB, "EfTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.EfTB, resources.GetString("EfTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.EfTB, resources.GetString("EfTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.EfTB, resources.GetString("EfTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.EfTB, resources.GetString("EfTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.EfTB, resources.GetString("EfTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.EfTB, resources.GetString("EfTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.EfTB, resources.GetString("EfTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.EfTB, resources.GetString("EfTB.BalloonText3"))
        Me.EfTB.Name = "EfTB"
        Me.EfTB.TabStop = False
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.BalloonDist.SetBalloonCaption(Me.Label21, resources.GetString("Label21.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label21, resources.GetString("Label21.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label21, resources.GetString("Label21.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label21, resources.GetString("Label21.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label21, resources.GetString("Label21.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label21, resources.GetString("Label21.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label21, resources.GetString("Label21.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label21, resources.GetString("Label21.BalloonText3"))
        Me.Label21.Name = "Label21"
        '
        'fTTB
        '
        resources.ApplyResources(Me.fTTB, "fTTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.fTTB, resources.GetString("fTTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.fTTB, resources.GetString("fTTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.fTTB, resources.GetString("fTTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.fTTB, resources.GetString("fTTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.fTTB, resources.GetString("fTTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.fTTB, resources.GetString("fTTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.fTTB, resources.GetString("fTTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.fTTB, resources.GetString("fTTB.BalloonText3"))
        Me.fTTB.Name = "fTTB"
        Me.fTTB.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.BalloonDist.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText3"))
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.BalloonDist.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText3"))
        Me.Label16.Name = "Label16"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.BalloonDist.SetBalloonCaption(Me.Label14, resources.GetString("Label14.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label14, resources.GetString("Label14.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label14, resources.GetString("Label14.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label14, resources.GetString("Label14.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label14, resources.GetString("Label14.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label14, resources.GetString("Label14.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label14, resources.GetString("Label14.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label14, resources.GetString("Label14.BalloonText3"))
        Me.Label14.Name = "Label14"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.BalloonDist.SetBalloonCaption(Me.Label17, resources.GetString("Label17.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label17, resources.GetString("Label17.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label17, resources.GetString("Label17.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label17, resources.GetString("Label17.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label17, resources.GetString("Label17.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label17, resources.GetString("Label17.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label17, resources.GetString("Label17.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label17, resources.GetString("Label17.BalloonText3"))
        Me.Label17.Name = "Label17"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.BalloonDist.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText3"))
        Me.Label24.Name = "Label24"
        '
        'epsuTB
        '
        resources.ApplyResources(Me.epsuTB, "epsuTB")
        Me.BalloonAngInc.SetBalloonCaption(Me.epsuTB, resources.GetString("epsuTB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.epsuTB, resources.GetString("epsuTB.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.epsuTB, resources.GetString("epsuTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.epsuTB, resources.GetString("epsuTB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.epsuTB, resources.GetString("epsuTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.epsuTB, resources.GetString("epsuTB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.epsuTB, resources.GetString("epsuTB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.epsuTB, resources.GetString("epsuTB.BalloonText3"))
        Me.epsuTB.Name = "epsuTB"
        Me.epsuTB.TabStop = False
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.BalloonDist.SetBalloonCaption(Me.Label20, resources.GetString("Label20.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label20, resources.GetString("Label20.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label20, resources.GetString("Label20.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label20, resources.GetString("Label20.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label20, resources.GetString("Label20.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label20, resources.GetString("Label20.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label20, resources.GetString("Label20.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label20, resources.GetString("Label20.BalloonText3"))
        Me.Label20.Name = "Label20"
        '
        'PeSpecTB
        '
        resources.ApplyResources(Me.PeSpecTB, "PeSpecTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText3"))
        '
        '
        '
        Me.PeSpecTB.Border.Class = "TextBoxBorder"
        Me.PeSpecTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PeSpecTB.ButtonCustom.DisplayPosition = CInt(resources.GetObject("PeSpecTB.ButtonCustom.DisplayPosition"))
        Me.PeSpecTB.ButtonCustom.Image = CType(resources.GetObject("PeSpecTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.PeSpecTB.ButtonCustom.Text = resources.GetString("PeSpecTB.ButtonCustom.Text")
        '
        '
        '
        Me.PeSpecTB.ButtonCustom2.DisplayPosition = CInt(resources.GetObject("PeSpecTB.ButtonCustom2.DisplayPosition"))
        Me.PeSpecTB.ButtonCustom2.Image = CType(resources.GetObject("PeSpecTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.PeSpecTB.ButtonCustom2.Text = resources.GetString("PeSpecTB.ButtonCustom2.Text")
        Me.PeSpecTB.Name = "PeSpecTB"
        Me.PeSpecTB.TabStop = False
        '
        'ResTagTB
        '
        resources.ApplyResources(Me.ResTagTB, "ResTagTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText3"))
        '
        '
        '
        Me.ResTagTB.Border.Class = "TextBoxBorder"
        Me.ResTagTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ResTagTB.ButtonCustom.DisplayPosition = CInt(resources.GetObject("ResTagTB.ButtonCustom.DisplayPosition"))
        Me.ResTagTB.ButtonCustom.Image = CType(resources.GetObject("ResTagTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ResTagTB.ButtonCustom.Text = resources.GetString("ResTagTB.ButtonCustom.Text")
        '
        '
        '
        Me.ResTagTB.ButtonCustom2.DisplayPosition = CInt(resources.GetObject("ResTagTB.ButtonCustom2.DisplayPosition"))
        Me.ResTagTB.ButtonCustom2.Image = CType(resources.GetObject("ResTagTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ResTagTB.ButtonCustom2.Text = resources.GetString("ResTagTB.ButtonCustom2.Text")
        Me.ResTagTB.Name = "ResTagTB"
        Me.ResTagTB.TabStop = False
        '
        'ModTraTB
        '
        resources.ApplyResources(Me.ModTraTB, "ModTraTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText3"))
        '
        '
        '
        Me.ModTraTB.Border.Class = "TextBoxBorder"
        Me.ModTraTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ModTraTB.ButtonCustom.DisplayPosition = CInt(resources.GetObject("ModTraTB.ButtonCustom.DisplayPosition"))
        Me.ModTraTB.ButtonCustom.Image = CType(resources.GetObject("ModTraTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ModTraTB.ButtonCustom.Text = resources.GetString("ModTraTB.ButtonCustom.Text")
        '
        '
        '
        Me.ModTraTB.ButtonCustom2.DisplayPosition = CInt(resources.GetObject("ModTraTB.ButtonCustom2.DisplayPosition"))
        Me.ModTraTB.ButtonCustom2.Image = CType(resources.GetObject("ModTraTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ModTraTB.ButtonCustom2.Text = resources.GetString("ModTraTB.ButtonCustom2.Text")
        Me.ModTraTB.Name = "ModTraTB"
        Me.ModTraTB.TabStop = False
        '
        'MatLB
        '
        resources.ApplyResources(Me.MatLB, "MatLB")
        '
        '
        '
        Me.MatLB.BackgroundStyle.Class = ""
        Me.MatLB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BalloonPasso.SetBalloonCaption(Me.MatLB, resources.GetString("MatLB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.MatLB, resources.GetString("MatLB.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.MatLB, resources.GetString("MatLB.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.MatLB, resources.GetString("MatLB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.MatLB, resources.GetString("MatLB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.MatLB, resources.GetString("MatLB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.MatLB, resources.GetString("MatLB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.MatLB, resources.GetString("MatLB.BalloonText3"))
        Me.MatLB.Name = "MatLB"
        '
        'DetailsRibBT
        '
        resources.ApplyResources(Me.DetailsRibBT, "DetailsRibBT")
        Me.DetailsRibBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.DetailsRibBT, resources.GetString("DetailsRibBT.BalloonText3"))
        Me.DetailsRibBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsRibBT.Name = "DetailsRibBT"
        Me.DetailsRibBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'RibBT
        '
        resources.ApplyResources(Me.RibBT, "RibBT")
        Me.RibBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.RibBT, resources.GetString("RibBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.RibBT, resources.GetString("RibBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.RibBT, resources.GetString("RibBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.RibBT, resources.GetString("RibBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.RibBT, resources.GetString("RibBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.RibBT, resources.GetString("RibBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.RibBT, resources.GetString("RibBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.RibBT, resources.GetString("RibBT.BalloonText3"))
        Me.RibBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RibBT.Name = "RibBT"
        Me.RibBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'GroupPanel5
        '
        resources.ApplyResources(Me.GroupPanel5, "GroupPanel5")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel5, resources.GetString("GroupPanel5.BalloonText3"))
        '
        '
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.GroupPanel10)
        Me.GroupPanel5.Controls.Add(Me.GroupPanel1)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Name = "GroupPanel5"
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'GroupPanel10
        '
        resources.ApplyResources(Me.GroupPanel10, "GroupPanel10")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel10, resources.GetString("GroupPanel10.BalloonText3"))
        '
        '
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.PFLBL)
        Me.GroupPanel10.Controls.Add(Me.DetailsPF)
        Me.GroupPanel10.Controls.Add(Me.VerPF)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Name = "GroupPanel10"
        '
        '
        '
        Me.GroupPanel10.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'PFLBL
        '
        resources.ApplyResources(Me.PFLBL, "PFLBL")
        Me.BalloonDist.SetBalloonCaption(Me.PFLBL, resources.GetString("PFLBL.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.PFLBL, resources.GetString("PFLBL.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.PFLBL, resources.GetString("PFLBL.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.PFLBL, resources.GetString("PFLBL.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.PFLBL, resources.GetString("PFLBL.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.PFLBL, resources.GetString("PFLBL.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.PFLBL, resources.GetString("PFLBL.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.PFLBL, resources.GetString("PFLBL.BalloonText3"))
        Me.PFLBL.Name = "PFLBL"
        '
        'DetailsPF
        '
        resources.ApplyResources(Me.DetailsPF, "DetailsPF")
        Me.DetailsPF.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.DetailsPF, resources.GetString("DetailsPF.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.DetailsPF, resources.GetString("DetailsPF.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.DetailsPF, resources.GetString("DetailsPF.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.DetailsPF, resources.GetString("DetailsPF.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.DetailsPF, resources.GetString("DetailsPF.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.DetailsPF, resources.GetString("DetailsPF.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.DetailsPF, resources.GetString("DetailsPF.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.DetailsPF, resources.GetString("DetailsPF.BalloonText3"))
        Me.DetailsPF.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsPF.Name = "DetailsPF"
        Me.DetailsPF.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'VerPF
        '
        resources.ApplyResources(Me.VerPF, "VerPF")
        Me.VerPF.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.VerPF, resources.GetString("VerPF.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.VerPF, resources.GetString("VerPF.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.VerPF, resources.GetString("VerPF.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.VerPF, resources.GetString("VerPF.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.VerPF, resources.GetString("VerPF.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.VerPF, resources.GetString("VerPF.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.VerPF, resources.GetString("VerPF.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.VerPF, resources.GetString("VerPF.BalloonText3"))
        Me.VerPF.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.VerPF.Name = "VerPF"
        Me.VerPF.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'GroupPanel1
        '
        resources.ApplyResources(Me.GroupPanel1, "GroupPanel1")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText3"))
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TaglioLBL)
        Me.GroupPanel1.Controls.Add(Me.DetailsTaglioBT)
        Me.GroupPanel1.Controls.Add(Me.TaglioBT)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Name = "GroupPanel1"
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'TaglioLBL
        '
        resources.ApplyResources(Me.TaglioLBL, "TaglioLBL")
        Me.BalloonDist.SetBalloonCaption(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.TaglioLBL, resources.GetString("TaglioLBL.BalloonText3"))
        Me.TaglioLBL.Name = "TaglioLBL"
        '
        'DetailsTaglioBT
        '
        resources.ApplyResources(Me.DetailsTaglioBT, "DetailsTaglioBT")
        Me.DetailsTaglioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.DetailsTaglioBT, resources.GetString("DetailsTaglioBT.BalloonText3"))
        Me.DetailsTaglioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsTaglioBT.Name = "DetailsTaglioBT"
        Me.DetailsTaglioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'TaglioBT
        '
        resources.ApplyResources(Me.TaglioBT, "TaglioBT")
        Me.TaglioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.TaglioBT, resources.GetString("TaglioBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.TaglioBT, resources.GetString("TaglioBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.TaglioBT, resources.GetString("TaglioBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.TaglioBT, resources.GetString("TaglioBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.TaglioBT, resources.GetString("TaglioBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.TaglioBT, resources.GetString("TaglioBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.TaglioBT, resources.GetString("TaglioBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.TaglioBT, resources.GetString("TaglioBT.BalloonText3"))
        Me.TaglioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TaglioBT.Name = "TaglioBT"
        Me.TaglioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'ModElTB
        '
        resources.ApplyResources(Me.ModElTB, "ModElTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText3"))
        '
        '
        '
        Me.ModElTB.Border.Class = "TextBoxBorder"
        Me.ModElTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ModElTB.ButtonCustom.DisplayPosition = CInt(resources.GetObject("ModElTB.ButtonCustom.DisplayPosition"))
        Me.ModElTB.ButtonCustom.Image = CType(resources.GetObject("ModElTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ModElTB.ButtonCustom.Text = resources.GetString("ModElTB.ButtonCustom.Text")
        '
        '
        '
        Me.ModElTB.ButtonCustom2.DisplayPosition = CInt(resources.GetObject("ModElTB.ButtonCustom2.DisplayPosition"))
        Me.ModElTB.ButtonCustom2.Image = CType(resources.GetObject("ModElTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ModElTB.ButtonCustom2.Text = resources.GetString("ModElTB.ButtonCustom2.Text")
        Me.ModElTB.Name = "ModElTB"
        Me.ModElTB.TabStop = False
        '
        'GroupPanel2
        '
        resources.ApplyResources(Me.GroupPanel2, "GroupPanel2")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText3"))
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.PeSpecTB)
        Me.GroupPanel2.Controls.Add(Me.ResTagTB)
        Me.GroupPanel2.Controls.Add(Me.ModTraTB)
        Me.GroupPanel2.Controls.Add(Me.MatLB)
        Me.GroupPanel2.Controls.Add(Me.ModElTB)
        Me.GroupPanel2.Controls.Add(Me.LabelX1)
        Me.GroupPanel2.Controls.Add(Me.ResCompTB)
        Me.GroupPanel2.Controls.Add(Me.TipModBTX)
        Me.GroupPanel2.Controls.Add(Me.Label7)
        Me.GroupPanel2.Controls.Add(Me.Label9)
        Me.GroupPanel2.Controls.Add(Me.Label11)
        Me.GroupPanel2.Controls.Add(Me.Label2)
        Me.GroupPanel2.Controls.Add(Me.Label5)
        Me.GroupPanel2.Controls.Add(Me.Label12)
        Me.GroupPanel2.Controls.Add(Me.Label3)
        Me.GroupPanel2.Controls.Add(Me.Label10)
        Me.GroupPanel2.Controls.Add(Me.Label6)
        Me.GroupPanel2.Controls.Add(Me.Label8)
        Me.GroupPanel2.Controls.Add(Me.Label4)
        Me.GroupPanel2.Controls.Add(Me.Label1)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Name = "GroupPanel2"
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'LabelX1
        '
        resources.ApplyResources(Me.LabelX1, "LabelX1")
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BalloonPasso.SetBalloonCaption(Me.LabelX1, resources.GetString("LabelX1.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.LabelX1, resources.GetString("LabelX1.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.LabelX1, resources.GetString("LabelX1.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.LabelX1, resources.GetString("LabelX1.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.LabelX1, resources.GetString("LabelX1.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.LabelX1, resources.GetString("LabelX1.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.LabelX1, resources.GetString("LabelX1.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.LabelX1, resources.GetString("LabelX1.BalloonText3"))
        Me.LabelX1.Name = "LabelX1"
        '
        'ResCompTB
        '
        resources.ApplyResources(Me.ResCompTB, "ResCompTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText3"))
        '
        '
        '
        Me.ResCompTB.Border.Class = "TextBoxBorder"
        Me.ResCompTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ResCompTB.ButtonCustom.DisplayPosition = CInt(resources.GetObject("ResCompTB.ButtonCustom.DisplayPosition"))
        Me.ResCompTB.ButtonCustom.Image = CType(resources.GetObject("ResCompTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ResCompTB.ButtonCustom.Text = resources.GetString("ResCompTB.ButtonCustom.Text")
        '
        '
        '
        Me.ResCompTB.ButtonCustom2.DisplayPosition = CInt(resources.GetObject("ResCompTB.ButtonCustom2.DisplayPosition"))
        Me.ResCompTB.ButtonCustom2.Image = CType(resources.GetObject("ResCompTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ResCompTB.ButtonCustom2.Text = resources.GetString("ResCompTB.ButtonCustom2.Text")
        Me.ResCompTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ResCompTB.Name = "ResCompTB"
        Me.ResCompTB.TabStop = False
        '
        'TipModBTX
        '
        resources.ApplyResources(Me.TipModBTX, "TipModBTX")
        Me.TipModBTX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TipModBTX.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BalloonDist.SetBalloonCaption(Me.TipModBTX, resources.GetString("TipModBTX.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.TipModBTX, resources.GetString("TipModBTX.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.TipModBTX, resources.GetString("TipModBTX.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.TipModBTX, resources.GetString("TipModBTX.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.TipModBTX, resources.GetString("TipModBTX.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.TipModBTX, resources.GetString("TipModBTX.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.TipModBTX, resources.GetString("TipModBTX.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.TipModBTX, resources.GetString("TipModBTX.BalloonText3"))
        Me.TipModBTX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TipModBTX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TipModBTX.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.None
        Me.TipModBTX.Name = "TipModBTX"
        Me.TipModBTX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.BalloonDist.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText3"))
        Me.Label7.Name = "Label7"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.BalloonDist.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText3"))
        Me.Label9.Name = "Label9"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.BalloonDist.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText3"))
        Me.Label11.Name = "Label11"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.BalloonDist.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText3"))
        Me.Label2.Name = "Label2"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.BalloonDist.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText3"))
        Me.Label5.Name = "Label5"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.BalloonDist.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText3"))
        Me.Label12.Name = "Label12"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.BalloonDist.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText3"))
        Me.Label3.Name = "Label3"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.BalloonDist.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText3"))
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.BalloonDist.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText3"))
        Me.Label6.Name = "Label6"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.BalloonDist.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText3"))
        Me.Label8.Name = "Label8"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.BalloonDist.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText3"))
        Me.Label4.Name = "Label4"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.BalloonDist.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText3"))
        Me.Label1.Name = "Label1"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.BalloonDist.SetBalloonCaption(Me.Label47, resources.GetString("Label47.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.Label47, resources.GetString("Label47.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.Label47, resources.GetString("Label47.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.Label47, resources.GetString("Label47.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.Label47, resources.GetString("Label47.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.Label47, resources.GetString("Label47.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.Label47, resources.GetString("Label47.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.Label47, resources.GetString("Label47.BalloonText3"))
        Me.Label47.Name = "Label47"
        '
        'BalloonDist
        '
        Me.BalloonDist.DefaultBalloonWidth = 150
        Me.BalloonDist.InitialDelay = 100
        Me.BalloonDist.ShowCloseButton = False
        '
        'GenRelazioneBT
        '
        resources.ApplyResources(Me.GenRelazioneBT, "GenRelazioneBT")
        Me.GenRelazioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.GenRelazioneBT, resources.GetString("GenRelazioneBT.BalloonText3"))
        Me.GenRelazioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.GenRelazioneBT.Name = "GenRelazioneBT"
        Me.GenRelazioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'GroupPanel9
        '
        resources.ApplyResources(Me.GroupPanel9, "GroupPanel9")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText3"))
        '
        '
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.RibSemLBL)
        Me.GroupPanel9.Controls.Add(Me.DetailsRibBT)
        Me.GroupPanel9.Controls.Add(Me.RibBT)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Name = "GroupPanel9"
        '
        '
        '
        Me.GroupPanel9.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'RibSemLBL
        '
        resources.ApplyResources(Me.RibSemLBL, "RibSemLBL")
        Me.BalloonDist.SetBalloonCaption(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.RibSemLBL, resources.GetString("RibSemLBL.BalloonText3"))
        Me.RibSemLBL.Name = "RibSemLBL"
        '
        'GroupPanel8
        '
        resources.ApplyResources(Me.GroupPanel8, "GroupPanel8")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel8, resources.GetString("GroupPanel8.BalloonText3"))
        '
        '
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.GroupPanel9)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Name = "GroupPanel8"
        '
        '
        '
        Me.GroupPanel8.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        'LogoPB
        '
        resources.ApplyResources(Me.LogoPB, "LogoPB")
        Me.BalloonDist.SetBalloonCaption(Me.LogoPB, resources.GetString("LogoPB.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.LogoPB, resources.GetString("LogoPB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.LogoPB, resources.GetString("LogoPB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.LogoPB, resources.GetString("LogoPB.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.LogoPB, resources.GetString("LogoPB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.LogoPB, resources.GetString("LogoPB.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.LogoPB, resources.GetString("LogoPB.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.LogoPB, resources.GetString("LogoPB.BalloonText3"))
        Me.LogoPB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LogoPB.Name = "LogoPB"
        Me.LogoPB.TabStop = False
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.BalloonAngInc.SetBalloonCaption(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonCaption1"))
        Me.BalloonDist.SetBalloonCaption(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonText"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.MenuStrip1, resources.GetString("MenuStrip1.BalloonText3"))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ModificaToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovToolStripMenuItem, Me.ApriToolStripMenuItem, Me.FileDiEsempioToolStripMenuItem, Me.SalvaConNomeToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        '
        'NuovToolStripMenuItem
        '
        resources.ApplyResources(Me.NuovToolStripMenuItem, "NuovToolStripMenuItem")
        Me.NuovToolStripMenuItem.Name = "NuovToolStripMenuItem"
        '
        'ApriToolStripMenuItem
        '
        resources.ApplyResources(Me.ApriToolStripMenuItem, "ApriToolStripMenuItem")
        Me.ApriToolStripMenuItem.Name = "ApriToolStripMenuItem"
        '
        'FileDiEsempioToolStripMenuItem
        '
        resources.ApplyResources(Me.FileDiEsempioToolStripMenuItem, "FileDiEsempioToolStripMenuItem")
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PannelloN1ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        '
        'PannelloN1ToolStripMenuItem
        '
        resources.ApplyResources(Me.PannelloN1ToolStripMenuItem, "PannelloN1ToolStripMenuItem")
        Me.PannelloN1ToolStripMenuItem.Name = "PannelloN1ToolStripMenuItem"
        '
        'SalvaConNomeToolStripMenuItem
        '
        resources.ApplyResources(Me.SalvaConNomeToolStripMenuItem, "SalvaConNomeToolStripMenuItem")
        Me.SalvaConNomeToolStripMenuItem.Name = "SalvaConNomeToolStripMenuItem"
        '
        'EsciToolStripMenuItem
        '
        resources.ApplyResources(Me.EsciToolStripMenuItem, "EsciToolStripMenuItem")
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        '
        'ModificaToolStripMenuItem
        '
        resources.ApplyResources(Me.ModificaToolStripMenuItem, "ModificaToolStripMenuItem")
        Me.ModificaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelezionaMuraturaToolStripMenuItem, Me.CaratteristicheRinforzoToolStripMenuItem})
        Me.ModificaToolStripMenuItem.Name = "ModificaToolStripMenuItem"
        '
        'SelezionaMuraturaToolStripMenuItem
        '
        resources.ApplyResources(Me.SelezionaMuraturaToolStripMenuItem, "SelezionaMuraturaToolStripMenuItem")
        Me.SelezionaMuraturaToolStripMenuItem.Name = "SelezionaMuraturaToolStripMenuItem"
        '
        'CaratteristicheRinforzoToolStripMenuItem
        '
        resources.ApplyResources(Me.CaratteristicheRinforzoToolStripMenuItem, "CaratteristicheRinforzoToolStripMenuItem")
        Me.CaratteristicheRinforzoToolStripMenuItem.Name = "CaratteristicheRinforzoToolStripMenuItem"
        '
        'ToolStripMenuItem1
        '
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiServizioToolStripMenuItem, Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem, Me.ControlloAggiornamentiToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'TerminiDiServizioToolStripMenuItem
        '
        resources.ApplyResources(Me.TerminiDiServizioToolStripMenuItem, "TerminiDiServizioToolStripMenuItem")
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        '
        'InformazioniSuVelvodorMasnoryAppToolStripMenuItem
        '
        resources.ApplyResources(Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem, "InformazioniSuVelvodorMasnoryAppToolStripMenuItem")
        Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem.Name = "InformazioniSuVelvodorMasnoryAppToolStripMenuItem"
        '
        'ControlloAggiornamentiToolStripMenuItem
        '
        resources.ApplyResources(Me.ControlloAggiornamentiToolStripMenuItem, "ControlloAggiornamentiToolStripMenuItem")
        Me.ControlloAggiornamentiToolStripMenuItem.Name = "ControlloAggiornamentiToolStripMenuItem"
        '
        'BalloonFlessioneVerticale
        '
        Me.BalloonFlessioneVerticale.DefaultBalloonWidth = 150
        Me.BalloonFlessioneVerticale.ShowCloseButton = False
        '
        'BalloonPasso
        '
        Me.BalloonPasso.DefaultBalloonWidth = 150
        Me.BalloonPasso.InitialDelay = 100
        Me.BalloonPasso.ShowCloseButton = False
        '
        'BalloonAngInc
        '
        Me.BalloonAngInc.DefaultBalloonWidth = 150
        Me.BalloonAngInc.InitialDelay = 100
        Me.BalloonAngInc.ShowCloseButton = False
        '
        'MainForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BalloonPasso.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption"))
        Me.BalloonAngInc.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption2"))
        Me.BalloonDist.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me, resources.GetString("$this.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me, resources.GetString("$this.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me, resources.GetString("$this.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me, resources.GetString("$this.BalloonText3"))
        Me.Controls.Add(Me.GenRelazioneBT)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel5)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.GroupPanel8)
        Me.Controls.Add(Me.LogoPB)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        CType(Me.LogoPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
