<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MFColonne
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MFColonne))
        Me.PeSpecTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ResTagTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ModTraTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MatLB = New DevComponents.DotNetBar.LabelX()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.BalloonDist = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ConfLBL = New System.Windows.Forms.Label()
        Me.DetailsConfBT = New DevComponents.DotNetBar.ButtonX()
        Me.ConfBT = New DevComponents.DotNetBar.ButtonX()
        Me.GenRelazioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PannelloN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColonnaN2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelezionaMuraturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaratteristicheRinforzoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllaAggiornamentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ModElTB = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LogoPB = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AnTB = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DMagliaTB = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.MaltaTB = New System.Windows.Forms.TextBox()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.SelRinfBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ProdTB = New System.Windows.Forms.TextBox()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BalloonFlessioneVerticale = New DevComponents.DotNetBar.BalloonTip()
        Me.BalloonPasso = New DevComponents.DotNetBar.BalloonTip()
        Me.BalloonAngInc = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupPanel9.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.LogoPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        'PeSpecTB
        resources.ApplyResources(Me.PeSpecTB, "PeSpecTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.PeSpecTB, resources.GetString("PeSpecTB.BalloonText3"))
        Me.PeSpecTB.Border.Class = "TextBoxBorder"
        Me.PeSpecTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PeSpecTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("PeSpecTB.ButtonCustom.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.PeSpecTB.ButtonCustom.Image = CType(resources.GetObject("PeSpecTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.PeSpecTB.ButtonCustom.Text = resources.GetString("PeSpecTB.ButtonCustom.Text")
        Me.PeSpecTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("PeSpecTB.ButtonCustom2.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.PeSpecTB.ButtonCustom2.Image = CType(resources.GetObject("PeSpecTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.PeSpecTB.ButtonCustom2.Text = resources.GetString("PeSpecTB.ButtonCustom2.Text")
        Me.PeSpecTB.Name = "PeSpecTB"
        Me.PeSpecTB.TabStop = False
        'ResTagTB
        resources.ApplyResources(Me.ResTagTB, "ResTagTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ResTagTB, resources.GetString("ResTagTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ResTagTB, resources.GetString("ResTagTB.BalloonText3"))
        Me.ResTagTB.Border.Class = "TextBoxBorder"
        Me.ResTagTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResTagTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("ResTagTB.ButtonCustom.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ResTagTB.ButtonCustom.Image = CType(resources.GetObject("ResTagTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ResTagTB.ButtonCustom.Text = resources.GetString("ResTagTB.ButtonCustom.Text")
        Me.ResTagTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("ResTagTB.ButtonCustom2.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ResTagTB.ButtonCustom2.Image = CType(resources.GetObject("ResTagTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ResTagTB.ButtonCustom2.Text = resources.GetString("ResTagTB.ButtonCustom2.Text")
        Me.ResTagTB.Name = "ResTagTB"
        Me.ResTagTB.TabStop = False
        'ModTraTB
        resources.ApplyResources(Me.ModTraTB, "ModTraTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ModTraTB, resources.GetString("ModTraTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ModTraTB, resources.GetString("ModTraTB.BalloonText3"))
        Me.ModTraTB.Border.Class = "TextBoxBorder"
        Me.ModTraTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModTraTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("ModTraTB.ButtonCustom.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ModTraTB.ButtonCustom.Image = CType(resources.GetObject("ModTraTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ModTraTB.ButtonCustom.Text = resources.GetString("ModTraTB.ButtonCustom.Text")
        Me.ModTraTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("ModTraTB.ButtonCustom2.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ModTraTB.ButtonCustom2.Image = CType(resources.GetObject("ModTraTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ModTraTB.ButtonCustom2.Text = resources.GetString("ModTraTB.ButtonCustom2.Text")
        Me.ModTraTB.Name = "ModTraTB"
        Me.ModTraTB.TabStop = False
        'MatLB
        resources.ApplyResources(Me.MatLB, "MatLB")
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
        'SalvaConNomeToolStripMenuItem
        resources.ApplyResources(Me.SalvaConNomeToolStripMenuItem, "SalvaConNomeToolStripMenuItem")
        Me.SalvaConNomeToolStripMenuItem.Name = "SalvaConNomeToolStripMenuItem"
        'StyleManager1
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        'BalloonDist
        Me.BalloonDist.DefaultBalloonWidth = 150
        Me.BalloonDist.InitialDelay = 100
        Me.BalloonDist.ShowCloseButton = False
        'GroupPanel9
        resources.ApplyResources(Me.GroupPanel9, "GroupPanel9")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel9, resources.GetString("GroupPanel9.BalloonText3"))
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.ConfLBL)
        Me.GroupPanel9.Controls.Add(Me.DetailsConfBT)
        Me.GroupPanel9.Controls.Add(Me.ConfBT)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel9.StyleMouseDown.Class = ""
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.StyleMouseOver.Class = ""
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ConfLBL
        resources.ApplyResources(Me.ConfLBL, "ConfLBL")
        Me.BalloonDist.SetBalloonCaption(Me.ConfLBL, resources.GetString("ConfLBL.BalloonCaption"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ConfLBL, resources.GetString("ConfLBL.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ConfLBL, resources.GetString("ConfLBL.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ConfLBL, resources.GetString("ConfLBL.BalloonCaption3"))
        Me.BalloonPasso.SetBalloonText(Me.ConfLBL, resources.GetString("ConfLBL.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ConfLBL, resources.GetString("ConfLBL.BalloonText1"))
        Me.BalloonDist.SetBalloonText(Me.ConfLBL, resources.GetString("ConfLBL.BalloonText2"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ConfLBL, resources.GetString("ConfLBL.BalloonText3"))
        Me.ConfLBL.Name = "ConfLBL"
        'DetailsConfBT
        resources.ApplyResources(Me.DetailsConfBT, "DetailsConfBT")
        Me.DetailsConfBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.DetailsConfBT, resources.GetString("DetailsConfBT.BalloonText3"))
        Me.DetailsConfBT.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DetailsConfBT.Name = "DetailsConfBT"
        Me.DetailsConfBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        'ConfBT
        resources.ApplyResources(Me.ConfBT, "ConfBT")
        Me.ConfBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDist.SetBalloonCaption(Me.ConfBT, resources.GetString("ConfBT.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.ConfBT, resources.GetString("ConfBT.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ConfBT, resources.GetString("ConfBT.BalloonCaption2"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ConfBT, resources.GetString("ConfBT.BalloonCaption3"))
        Me.BalloonAngInc.SetBalloonText(Me.ConfBT, resources.GetString("ConfBT.BalloonText"))
        Me.BalloonPasso.SetBalloonText(Me.ConfBT, resources.GetString("ConfBT.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ConfBT, resources.GetString("ConfBT.BalloonText2"))
        Me.BalloonDist.SetBalloonText(Me.ConfBT, resources.GetString("ConfBT.BalloonText3"))
        Me.ConfBT.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ConfBT.Name = "ConfBT"
        Me.ConfBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        'GenRelazioneBT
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
        Me.GenRelazioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.GenRelazioneBT.Name = "GenRelazioneBT"
        Me.GenRelazioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        'MenuStrip1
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
        'FileToolStripMenuItem
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovToolStripMenuItem, Me.ApriToolStripMenuItem, Me.FileDiEsempioToolStripMenuItem, Me.SalvaConNomeToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        'NuovToolStripMenuItem
        resources.ApplyResources(Me.NuovToolStripMenuItem, "NuovToolStripMenuItem")
        Me.NuovToolStripMenuItem.Name = "NuovToolStripMenuItem"
        'ApriToolStripMenuItem
        resources.ApplyResources(Me.ApriToolStripMenuItem, "ApriToolStripMenuItem")
        Me.ApriToolStripMenuItem.Name = "ApriToolStripMenuItem"
        'FileDiEsempioToolStripMenuItem
        resources.ApplyResources(Me.FileDiEsempioToolStripMenuItem, "FileDiEsempioToolStripMenuItem")
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PannelloN1ToolStripMenuItem, Me.ColonnaN2ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        'PannelloN1ToolStripMenuItem
        resources.ApplyResources(Me.PannelloN1ToolStripMenuItem, "PannelloN1ToolStripMenuItem")
        Me.PannelloN1ToolStripMenuItem.Name = "PannelloN1ToolStripMenuItem"
        'ColonnaN2ToolStripMenuItem
        resources.ApplyResources(Me.ColonnaN2ToolStripMenuItem, "ColonnaN2ToolStripMenuItem")
        Me.ColonnaN2ToolStripMenuItem.Name = "ColonnaN2ToolStripMenuItem"
        'EsciToolStripMenuItem
        resources.ApplyResources(Me.EsciToolStripMenuItem, "EsciToolStripMenuItem")
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        'ModificaToolStripMenuItem
        resources.ApplyResources(Me.ModificaToolStripMenuItem, "ModificaToolStripMenuItem")
        Me.ModificaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelezionaMuraturaToolStripMenuItem, Me.CaratteristicheRinforzoToolStripMenuItem})
        Me.ModificaToolStripMenuItem.Name = "ModificaToolStripMenuItem"
        'SelezionaMuraturaToolStripMenuItem
        resources.ApplyResources(Me.SelezionaMuraturaToolStripMenuItem, "SelezionaMuraturaToolStripMenuItem")
        Me.SelezionaMuraturaToolStripMenuItem.Name = "SelezionaMuraturaToolStripMenuItem"
        'CaratteristicheRinforzoToolStripMenuItem
        resources.ApplyResources(Me.CaratteristicheRinforzoToolStripMenuItem, "CaratteristicheRinforzoToolStripMenuItem")
        Me.CaratteristicheRinforzoToolStripMenuItem.Name = "CaratteristicheRinforzoToolStripMenuItem"
        'ToolStripMenuItem1
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiServizioToolStripMenuItem, Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem, Me.ControllaAggiornamentiToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        'TerminiDiServizioToolStripMenuItem
        resources.ApplyResources(Me.TerminiDiServizioToolStripMenuItem, "TerminiDiServizioToolStripMenuItem")
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        'InformazioniSuVelvodorMasnoryAppToolStripMenuItem
        resources.ApplyResources(Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem, "InformazioniSuVelvodorMasnoryAppToolStripMenuItem")
        Me.InformazioniSuVelvodorMasnoryAppToolStripMenuItem.Name = "InformazioniSuVelvodorMasnoryAppToolStripMenuItem"
        'ControllaAggiornamentiToolStripMenuItem
        resources.ApplyResources(Me.ControllaAggiornamentiToolStripMenuItem, "ControllaAggiornamentiToolStripMenuItem")
        Me.ControllaAggiornamentiToolStripMenuItem.Name = "ControllaAggiornamentiToolStripMenuItem"
        'GroupPanel2
        resources.ApplyResources(Me.GroupPanel2, "GroupPanel2")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel2, resources.GetString("GroupPanel2.BalloonText3"))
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
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ModElTB
        resources.ApplyResources(Me.ModElTB, "ModElTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ModElTB, resources.GetString("ModElTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ModElTB, resources.GetString("ModElTB.BalloonText3"))
        Me.ModElTB.Border.Class = "TextBoxBorder"
        Me.ModElTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModElTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("ModElTB.ButtonCustom.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ModElTB.ButtonCustom.Image = CType(resources.GetObject("ModElTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ModElTB.ButtonCustom.Text = resources.GetString("ModElTB.ButtonCustom.Text")
        Me.ModElTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("ModElTB.ButtonCustom2.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ModElTB.ButtonCustom2.Image = CType(resources.GetObject("ModElTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ModElTB.ButtonCustom2.Text = resources.GetString("ModElTB.ButtonCustom2.Text")
        Me.ModElTB.Name = "ModElTB"
        Me.ModElTB.TabStop = False
        'LabelX1
        resources.ApplyResources(Me.LabelX1, "LabelX1")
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
        'ResCompTB
        resources.ApplyResources(Me.ResCompTB, "ResCompTB")
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption"))
        Me.BalloonDist.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption1"))
        Me.BalloonAngInc.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption2"))
        Me.BalloonPasso.SetBalloonCaption(Me.ResCompTB, resources.GetString("ResCompTB.BalloonCaption3"))
        Me.BalloonDist.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText"))
        Me.BalloonAngInc.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText1"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.ResCompTB, resources.GetString("ResCompTB.BalloonText3"))
        Me.ResCompTB.Border.Class = "TextBoxBorder"
        Me.ResCompTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResCompTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("ResCompTB.ButtonCustom.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ResCompTB.ButtonCustom.Image = CType(resources.GetObject("ResCompTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.ResCompTB.ButtonCustom.Text = resources.GetString("ResCompTB.ButtonCustom.Text")
        Me.ResCompTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("ResCompTB.ButtonCustom2.DisplayPosition"), DevComponents.DotNetBar.eButtonDisplayPosition)
        Me.ResCompTB.ButtonCustom2.Image = CType(resources.GetObject("ResCompTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ResCompTB.ButtonCustom2.Text = resources.GetString("ResCompTB.ButtonCustom2.Text")
        Me.ResCompTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ResCompTB.Name = "ResCompTB"
        Me.ResCompTB.TabStop = False
        'TipModBTX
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
        Me.TipModBTX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.TipModBTX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TipModBTX.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Bar
        Me.TipModBTX.Name = "TipModBTX"
        Me.TipModBTX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        'Label7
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
        'Label9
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
        'Label11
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
        'Label2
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
        'Label5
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
        'Label12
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
        'Label3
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
        'Label10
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
        'Label6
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
        'Label8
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
        'Label4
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
        'Label1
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
        'Label47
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
        'LogoPB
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
        'Label33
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
        'AnTB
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
        'Label39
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
        'Label37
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
        'Label35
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
        'DMagliaTB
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
        'Label34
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
        'MaltaTB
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
        'LabelX3
        resources.ApplyResources(Me.LabelX3, "LabelX3")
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
        'LabelX2
        resources.ApplyResources(Me.LabelX2, "LabelX2")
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
        'SelRinfBT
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
        Me.SelRinfBT.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.SelRinfBT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelRinfBT.Name = "SelRinfBT"
        Me.SelRinfBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        'GroupPanel6
        resources.ApplyResources(Me.GroupPanel6, "GroupPanel6")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel6, resources.GetString("GroupPanel6.BalloonText3"))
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
        Me.GroupPanel6.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel6.StyleMouseDown.Class = ""
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.StyleMouseOver.Class = ""
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ProdTB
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
        'GroupPanel3
        resources.ApplyResources(Me.GroupPanel3, "GroupPanel3")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel3, resources.GetString("GroupPanel3.BalloonText3"))
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.LabelX3)
        Me.GroupPanel3.Controls.Add(Me.LabelX2)
        Me.GroupPanel3.Controls.Add(Me.SelRinfBT)
        Me.GroupPanel3.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel3.Controls.Add(Me.MaltaTB)
        Me.GroupPanel3.Controls.Add(Me.ProdTB)
        Me.GroupPanel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TitleImagePosition = DevComponents.DotNetBar.eTitleImagePosition.Center
        'GroupPanel1
        resources.ApplyResources(Me.GroupPanel1, "GroupPanel1")
        Me.BalloonDist.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption"))
        Me.BalloonPasso.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption1"))
        Me.BalloonFlessioneVerticale.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption2"))
        Me.BalloonAngInc.SetBalloonCaption(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonCaption3"))
        Me.BalloonFlessioneVerticale.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText"))
        Me.BalloonDist.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText1"))
        Me.BalloonAngInc.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText2"))
        Me.BalloonPasso.SetBalloonText(Me.GroupPanel1, resources.GetString("GroupPanel1.BalloonText3"))
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GenRelazioneBT)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'BalloonFlessioneVerticale
        Me.BalloonFlessioneVerticale.DefaultBalloonWidth = 150
        Me.BalloonFlessioneVerticale.ShowCloseButton = False
        'BalloonPasso
        Me.BalloonPasso.DefaultBalloonWidth = 150
        Me.BalloonPasso.InitialDelay = 100
        Me.BalloonPasso.ShowCloseButton = False
        'BalloonAngInc
        Me.BalloonAngInc.DefaultBalloonWidth = 150
        Me.BalloonAngInc.InitialDelay = 100
        Me.BalloonAngInc.ShowCloseButton = False
        'MFColonne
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
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel9)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.LogoPB)
        Me.Controls.Add(Me.GroupPanel3)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MFColonne"
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        CType(Me.LogoPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PeSpecTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ResTagTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ModTraTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MatLB As DevComponents.DotNetBar.LabelX
    Friend WithEvents SalvaConNomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents BalloonDist As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonFlessioneVerticale As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonPasso As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonAngInc As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DetailsConfBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ConfBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ConfLBL As System.Windows.Forms.Label
    Friend WithEvents GenRelazioneBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PannelloN1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileDiEsempioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuovToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ModificaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelezionaMuraturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaratteristicheRinforzoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminiDiServizioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniSuVelvodorMasnoryAppToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ModElTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ResCompTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TipModBTX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LogoPB As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents AnTB As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents DMagliaTB As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents MaltaTB As System.Windows.Forms.TextBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SelRinfBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ProdTB As System.Windows.Forms.TextBox
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ColonnaN2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllaAggiornamentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
