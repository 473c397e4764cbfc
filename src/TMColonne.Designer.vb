<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TMColonne
    Inherits DevComponents.DotNetBar.Office2007Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TMColonne))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NsdTB = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CarattGeomGP = New System.Windows.Forms.GroupBox()
        Me.mpediceLBL = New System.Windows.Forms.Label()
        Me.FoamSezTB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.MUC1lbl = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.MUC2lbl = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DiamLBL = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.AmCircLBL = New System.Windows.Forms.Label()
        Me.MU4lbl = New System.Windows.Forms.Label()
        Me.MU3lbl = New System.Windows.Forms.Label()
        Me.MUlbl = New System.Windows.Forms.Label()
        Me.MU2lbl = New System.Windows.Forms.Label()
        Me.rcColTB = New System.Windows.Forms.TextBox()
        Me.AmColTB = New System.Windows.Forms.TextBox()
        Me.DColLBL = New System.Windows.Forms.Label()
        Me.hwColLBL = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.bColLBL = New System.Windows.Forms.Label()
        Me.hColLBL = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DiamColTB = New System.Windows.Forms.TextBox()
        Me.bColTB = New System.Windows.Forms.TextBox()
        Me.hColTB = New System.Windows.Forms.TextBox()
        Me.DColTB = New System.Windows.Forms.TextBox()
        Me.HwColTB = New System.Windows.Forms.TextBox()
        Me.AmCircTB = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.w_TB = New System.Windows.Forms.TextBox()
        Me.G_TB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tauTB = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fdTB = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EM_TB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BalloonMr = New DevComponents.DotNetBar.BalloonTip()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LvlConCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FC_TB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SaveTipMurBT = New DevComponents.DotNetBar.ButtonX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MatCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.BalloonDettagli = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.CarattGeomGP.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox5, resources.GetString("GroupBox5.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox5, resources.GetString("GroupBox5.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox5, resources.GetString("GroupBox5.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox5, resources.GetString("GroupBox5.BalloonText1"))
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.CarattGeomGP)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox7, resources.GetString("GroupBox7.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox7, resources.GetString("GroupBox7.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox7, resources.GetString("GroupBox7.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox7, resources.GetString("GroupBox7.BalloonText1"))
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.NsdTB)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label41, resources.GetString("Label41.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label41, resources.GetString("Label41.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label41, resources.GetString("Label41.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label41, resources.GetString("Label41.BalloonText1"))
        Me.Label41.Name = "Label41"
        '
        'NsdTB
        '
        resources.ApplyResources(Me.NsdTB, "NsdTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.NsdTB, resources.GetString("NsdTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.NsdTB, resources.GetString("NsdTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.NsdTB, resources.GetString("NsdTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.NsdTB, resources.GetString("NsdTB.BalloonText1"))
        Me.NsdTB.Name = "NsdTB"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label32, resources.GetString("Label32.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label32, resources.GetString("Label32.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label32, resources.GetString("Label32.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label32, resources.GetString("Label32.BalloonText1"))
        Me.Label32.Name = "Label32"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label42, resources.GetString("Label42.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label42, resources.GetString("Label42.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label42, resources.GetString("Label42.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label42, resources.GetString("Label42.BalloonText1"))
        Me.Label42.Name = "Label42"
        '
        'CarattGeomGP
        '
        resources.ApplyResources(Me.CarattGeomGP, "CarattGeomGP")
        Me.BalloonDettagli.SetBalloonCaption(Me.CarattGeomGP, resources.GetString("CarattGeomGP.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.CarattGeomGP, resources.GetString("CarattGeomGP.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.CarattGeomGP, resources.GetString("CarattGeomGP.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.CarattGeomGP, resources.GetString("CarattGeomGP.BalloonText1"))
        Me.CarattGeomGP.Controls.Add(Me.mpediceLBL)
        Me.CarattGeomGP.Controls.Add(Me.FoamSezTB)
        Me.CarattGeomGP.Controls.Add(Me.MUC1lbl)
        Me.CarattGeomGP.Controls.Add(Me.Label28)
        Me.CarattGeomGP.Controls.Add(Me.MUC2lbl)
        Me.CarattGeomGP.Controls.Add(Me.Label24)
        Me.CarattGeomGP.Controls.Add(Me.Label25)
        Me.CarattGeomGP.Controls.Add(Me.DiamLBL)
        Me.CarattGeomGP.Controls.Add(Me.Label29)
        Me.CarattGeomGP.Controls.Add(Me.AmCircLBL)
        Me.CarattGeomGP.Controls.Add(Me.MU4lbl)
        Me.CarattGeomGP.Controls.Add(Me.MU3lbl)
        Me.CarattGeomGP.Controls.Add(Me.MUlbl)
        Me.CarattGeomGP.Controls.Add(Me.MU2lbl)
        Me.CarattGeomGP.Controls.Add(Me.rcColTB)
        Me.CarattGeomGP.Controls.Add(Me.AmColTB)
        Me.CarattGeomGP.Controls.Add(Me.DColLBL)
        Me.CarattGeomGP.Controls.Add(Me.hwColLBL)
        Me.CarattGeomGP.Controls.Add(Me.Label19)
        Me.CarattGeomGP.Controls.Add(Me.bColLBL)
        Me.CarattGeomGP.Controls.Add(Me.hColLBL)
        Me.CarattGeomGP.Controls.Add(Me.Label27)
        Me.CarattGeomGP.Controls.Add(Me.Label23)
        Me.CarattGeomGP.Controls.Add(Me.DiamColTB)
        Me.CarattGeomGP.Controls.Add(Me.bColTB)
        Me.CarattGeomGP.Controls.Add(Me.hColTB)
        Me.CarattGeomGP.Controls.Add(Me.DColTB)
        Me.CarattGeomGP.Controls.Add(Me.HwColTB)
        Me.CarattGeomGP.Controls.Add(Me.AmCircTB)
        Me.CarattGeomGP.Name = "CarattGeomGP"
        Me.CarattGeomGP.TabStop = False
        '
        'mpediceLBL
        '
        resources.ApplyResources(Me.mpediceLBL, "mpediceLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.mpediceLBL, resources.GetString("mpediceLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.mpediceLBL, resources.GetString("mpediceLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.mpediceLBL, resources.GetString("mpediceLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.mpediceLBL, resources.GetString("mpediceLBL.BalloonText1"))
        Me.mpediceLBL.Name = "mpediceLBL"
        '
        'FoamSezTB
        '
        resources.ApplyResources(Me.FoamSezTB, "FoamSezTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.FoamSezTB, resources.GetString("FoamSezTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.FoamSezTB, resources.GetString("FoamSezTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.FoamSezTB, resources.GetString("FoamSezTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.FoamSezTB, resources.GetString("FoamSezTB.BalloonText1"))
        Me.FoamSezTB.DisplayMember = "Text"
        Me.FoamSezTB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FoamSezTB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FoamSezTB.FormattingEnabled = True
        Me.FoamSezTB.Name = "FoamSezTB"
        Me.FoamSezTB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'MUC1lbl
        '
        resources.ApplyResources(Me.MUC1lbl, "MUC1lbl")
        Me.BalloonDettagli.SetBalloonCaption(Me.MUC1lbl, resources.GetString("MUC1lbl.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MUC1lbl, resources.GetString("MUC1lbl.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MUC1lbl, resources.GetString("MUC1lbl.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MUC1lbl, resources.GetString("MUC1lbl.BalloonText1"))
        Me.MUC1lbl.Name = "MUC1lbl"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label28, resources.GetString("Label28.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label28, resources.GetString("Label28.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label28, resources.GetString("Label28.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label28, resources.GetString("Label28.BalloonText1"))
        Me.Label28.Name = "Label28"
        '
        'MUC2lbl
        '
        resources.ApplyResources(Me.MUC2lbl, "MUC2lbl")
        Me.BalloonDettagli.SetBalloonCaption(Me.MUC2lbl, resources.GetString("MUC2lbl.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MUC2lbl, resources.GetString("MUC2lbl.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MUC2lbl, resources.GetString("MUC2lbl.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MUC2lbl, resources.GetString("MUC2lbl.BalloonText1"))
        Me.MUC2lbl.Name = "MUC2lbl"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText1"))
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText1"))
        Me.Label25.Name = "Label25"
        '
        'DiamLBL
        '
        resources.ApplyResources(Me.DiamLBL, "DiamLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.DiamLBL, resources.GetString("DiamLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.DiamLBL, resources.GetString("DiamLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.DiamLBL, resources.GetString("DiamLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.DiamLBL, resources.GetString("DiamLBL.BalloonText1"))
        Me.DiamLBL.Name = "DiamLBL"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label29, resources.GetString("Label29.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label29, resources.GetString("Label29.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label29, resources.GetString("Label29.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label29, resources.GetString("Label29.BalloonText1"))
        Me.Label29.Name = "Label29"
        '
        'AmCircLBL
        '
        resources.ApplyResources(Me.AmCircLBL, "AmCircLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.AmCircLBL, resources.GetString("AmCircLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.AmCircLBL, resources.GetString("AmCircLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.AmCircLBL, resources.GetString("AmCircLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.AmCircLBL, resources.GetString("AmCircLBL.BalloonText1"))
        Me.AmCircLBL.Name = "AmCircLBL"
        '
        'MU4lbl
        '
        resources.ApplyResources(Me.MU4lbl, "MU4lbl")
        Me.BalloonDettagli.SetBalloonCaption(Me.MU4lbl, resources.GetString("MU4lbl.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MU4lbl, resources.GetString("MU4lbl.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MU4lbl, resources.GetString("MU4lbl.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MU4lbl, resources.GetString("MU4lbl.BalloonText1"))
        Me.MU4lbl.Name = "MU4lbl"
        '
        'MU3lbl
        '
        resources.ApplyResources(Me.MU3lbl, "MU3lbl")
        Me.BalloonDettagli.SetBalloonCaption(Me.MU3lbl, resources.GetString("MU3lbl.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MU3lbl, resources.GetString("MU3lbl.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MU3lbl, resources.GetString("MU3lbl.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MU3lbl, resources.GetString("MU3lbl.BalloonText1"))
        Me.MU3lbl.Name = "MU3lbl"
        '
        'MUlbl
        '
        resources.ApplyResources(Me.MUlbl, "MUlbl")
        Me.BalloonDettagli.SetBalloonCaption(Me.MUlbl, resources.GetString("MUlbl.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MUlbl, resources.GetString("MUlbl.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MUlbl, resources.GetString("MUlbl.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MUlbl, resources.GetString("MUlbl.BalloonText1"))
        Me.MUlbl.Name = "MUlbl"
        '
        'MU2lbl
        '
        resources.ApplyResources(Me.MU2lbl, "MU2lbl")
        Me.BalloonDettagli.SetBalloonCaption(Me.MU2lbl, resources.GetString("MU2lbl.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MU2lbl, resources.GetString("MU2lbl.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MU2lbl, resources.GetString("MU2lbl.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MU2lbl, resources.GetString("MU2lbl.BalloonText1"))
        Me.MU2lbl.Name = "MU2lbl"
        '
        'rcColTB
        '
        resources.ApplyResources(Me.rcColTB, "rcColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.rcColTB, resources.GetString("rcColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.rcColTB, resources.GetString("rcColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.rcColTB, resources.GetString("rcColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.rcColTB, resources.GetString("rcColTB.BalloonText1"))
        Me.rcColTB.Name = "rcColTB"
        '
        'AmColTB
        '
        resources.ApplyResources(Me.AmColTB, "AmColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.AmColTB, resources.GetString("AmColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.AmColTB, resources.GetString("AmColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.AmColTB, resources.GetString("AmColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.AmColTB, resources.GetString("AmColTB.BalloonText1"))
        Me.AmColTB.Name = "AmColTB"
        Me.AmColTB.TabStop = False
        '
        'DColLBL
        '
        resources.ApplyResources(Me.DColLBL, "DColLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.DColLBL, resources.GetString("DColLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.DColLBL, resources.GetString("DColLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.DColLBL, resources.GetString("DColLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.DColLBL, resources.GetString("DColLBL.BalloonText1"))
        Me.DColLBL.Name = "DColLBL"
        '
        'hwColLBL
        '
        resources.ApplyResources(Me.hwColLBL, "hwColLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.hwColLBL, resources.GetString("hwColLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.hwColLBL, resources.GetString("hwColLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.hwColLBL, resources.GetString("hwColLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.hwColLBL, resources.GetString("hwColLBL.BalloonText1"))
        Me.hwColLBL.Name = "hwColLBL"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label19, resources.GetString("Label19.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label19, resources.GetString("Label19.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label19, resources.GetString("Label19.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label19, resources.GetString("Label19.BalloonText1"))
        Me.Label19.Name = "Label19"
        '
        'bColLBL
        '
        resources.ApplyResources(Me.bColLBL, "bColLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.bColLBL, resources.GetString("bColLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.bColLBL, resources.GetString("bColLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.bColLBL, resources.GetString("bColLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.bColLBL, resources.GetString("bColLBL.BalloonText1"))
        Me.bColLBL.Name = "bColLBL"
        '
        'hColLBL
        '
        resources.ApplyResources(Me.hColLBL, "hColLBL")
        Me.BalloonDettagli.SetBalloonCaption(Me.hColLBL, resources.GetString("hColLBL.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.hColLBL, resources.GetString("hColLBL.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.hColLBL, resources.GetString("hColLBL.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.hColLBL, resources.GetString("hColLBL.BalloonText1"))
        Me.hColLBL.Name = "hColLBL"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label27, resources.GetString("Label27.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label27, resources.GetString("Label27.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label27, resources.GetString("Label27.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label27, resources.GetString("Label27.BalloonText1"))
        Me.Label27.Name = "Label27"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label23, resources.GetString("Label23.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label23, resources.GetString("Label23.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label23, resources.GetString("Label23.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label23, resources.GetString("Label23.BalloonText1"))
        Me.Label23.Name = "Label23"
        '
        'DiamColTB
        '
        resources.ApplyResources(Me.DiamColTB, "DiamColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.DiamColTB, resources.GetString("DiamColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.DiamColTB, resources.GetString("DiamColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.DiamColTB, resources.GetString("DiamColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.DiamColTB, resources.GetString("DiamColTB.BalloonText1"))
        Me.DiamColTB.Name = "DiamColTB"
        '
        'bColTB
        '
        resources.ApplyResources(Me.bColTB, "bColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.bColTB, resources.GetString("bColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.bColTB, resources.GetString("bColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.bColTB, resources.GetString("bColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.bColTB, resources.GetString("bColTB.BalloonText1"))
        Me.bColTB.Name = "bColTB"
        '
        'hColTB
        '
        resources.ApplyResources(Me.hColTB, "hColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.hColTB, resources.GetString("hColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.hColTB, resources.GetString("hColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.hColTB, resources.GetString("hColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.hColTB, resources.GetString("hColTB.BalloonText1"))
        Me.hColTB.Name = "hColTB"
        '
        'DColTB
        '
        resources.ApplyResources(Me.DColTB, "DColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.DColTB, resources.GetString("DColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.DColTB, resources.GetString("DColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.DColTB, resources.GetString("DColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.DColTB, resources.GetString("DColTB.BalloonText1"))
        Me.DColTB.Name = "DColTB"
        Me.DColTB.TabStop = False
        '
        'HwColTB
        '
        resources.ApplyResources(Me.HwColTB, "HwColTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.HwColTB, resources.GetString("HwColTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.HwColTB, resources.GetString("HwColTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.HwColTB, resources.GetString("HwColTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.HwColTB, resources.GetString("HwColTB.BalloonText1"))
        Me.HwColTB.Name = "HwColTB"
        '
        'AmCircTB
        '
        resources.ApplyResources(Me.AmCircTB, "AmCircTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.AmCircTB, resources.GetString("AmCircTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.AmCircTB, resources.GetString("AmCircTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.AmCircTB, resources.GetString("AmCircTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.AmCircTB, resources.GetString("AmCircTB.BalloonText1"))
        Me.AmCircTB.Name = "AmCircTB"
        Me.AmCircTB.TabStop = False
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label60, resources.GetString("Label60.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label60, resources.GetString("Label60.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label60, resources.GetString("Label60.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label60, resources.GetString("Label60.BalloonText1"))
        Me.Label60.Name = "Label60"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label61, resources.GetString("Label61.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label61, resources.GetString("Label61.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label61, resources.GetString("Label61.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label61, resources.GetString("Label61.BalloonText1"))
        Me.Label61.Name = "Label61"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label57, resources.GetString("Label57.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label57, resources.GetString("Label57.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label57, resources.GetString("Label57.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label57, resources.GetString("Label57.BalloonText1"))
        Me.Label57.Name = "Label57"
        '
        'w_TB
        '
        resources.ApplyResources(Me.w_TB, "w_TB")
        Me.BalloonDettagli.SetBalloonCaption(Me.w_TB, resources.GetString("w_TB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.w_TB, resources.GetString("w_TB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.w_TB, resources.GetString("w_TB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.w_TB, resources.GetString("w_TB.BalloonText1"))
        Me.w_TB.Name = "w_TB"
        '
        'G_TB
        '
        resources.ApplyResources(Me.G_TB, "G_TB")
        Me.BalloonDettagli.SetBalloonCaption(Me.G_TB, resources.GetString("G_TB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.G_TB, resources.GetString("G_TB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.G_TB, resources.GetString("G_TB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.G_TB, resources.GetString("G_TB.BalloonText1"))
        Me.G_TB.Name = "G_TB"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText1"))
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText1"))
        Me.Label10.Name = "Label10"
        '
        'tauTB
        '
        resources.ApplyResources(Me.tauTB, "tauTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.tauTB, resources.GetString("tauTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.tauTB, resources.GetString("tauTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.tauTB, resources.GetString("tauTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.tauTB, resources.GetString("tauTB.BalloonText1"))
        Me.tauTB.Name = "tauTB"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText1"))
        Me.Label11.Name = "Label11"
        '
        'fdTB
        '
        resources.ApplyResources(Me.fdTB, "fdTB")
        Me.BalloonDettagli.SetBalloonCaption(Me.fdTB, resources.GetString("fdTB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.fdTB, resources.GetString("fdTB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.fdTB, resources.GetString("fdTB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.fdTB, resources.GetString("fdTB.BalloonText1"))
        Me.fdTB.Name = "fdTB"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText1"))
        Me.Label12.Name = "Label12"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText1"))
        Me.Label2.Name = "Label2"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText1"))
        Me.Label8.Name = "Label8"
        '
        'EM_TB
        '
        resources.ApplyResources(Me.EM_TB, "EM_TB")
        Me.BalloonDettagli.SetBalloonCaption(Me.EM_TB, resources.GetString("EM_TB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.EM_TB, resources.GetString("EM_TB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.EM_TB, resources.GetString("EM_TB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.EM_TB, resources.GetString("EM_TB.BalloonText1"))
        Me.EM_TB.Name = "EM_TB"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText1"))
        Me.Label1.Name = "Label1"
        '
        'BalloonMr
        '
        Me.BalloonMr.InitialDelay = 50
        Me.BalloonMr.ShowAlways = True
        Me.BalloonMr.ShowCloseButton = False
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.BalloonDettagli.SetBalloonCaption(Me.PictureBox1, resources.GetString("PictureBox1.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.PictureBox1, resources.GetString("PictureBox1.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.PictureBox1, resources.GetString("PictureBox1.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.PictureBox1, resources.GetString("PictureBox1.BalloonText1"))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'LvlConCB
        '
        resources.ApplyResources(Me.LvlConCB, "LvlConCB")
        Me.BalloonDettagli.SetBalloonCaption(Me.LvlConCB, resources.GetString("LvlConCB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.LvlConCB, resources.GetString("LvlConCB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.LvlConCB, resources.GetString("LvlConCB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.LvlConCB, resources.GetString("LvlConCB.BalloonText1"))
        Me.LvlConCB.DisplayMember = "Text"
        Me.LvlConCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LvlConCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LvlConCB.FormattingEnabled = True
        Me.LvlConCB.Name = "LvlConCB"
        Me.LvlConCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox3, resources.GetString("GroupBox3.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox3, resources.GetString("GroupBox3.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox3, resources.GetString("GroupBox3.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox3, resources.GetString("GroupBox3.BalloonText1"))
        Me.GroupBox3.Controls.Add(Me.LvlConCB)
        Me.GroupBox3.Controls.Add(Me.FC_TB)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'FC_TB
        '
        resources.ApplyResources(Me.FC_TB, "FC_TB")
        Me.BalloonDettagli.SetBalloonCaption(Me.FC_TB, resources.GetString("FC_TB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.FC_TB, resources.GetString("FC_TB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.FC_TB, resources.GetString("FC_TB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.FC_TB, resources.GetString("FC_TB.BalloonText1"))
        Me.FC_TB.Name = "FC_TB"
        Me.FC_TB.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText1"))
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText1"))
        Me.Label6.Name = "Label6"
        '
        'SaveTipMurBT
        '
        resources.ApplyResources(Me.SaveTipMurBT, "SaveTipMurBT")
        Me.SaveTipMurBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonMr.SetBalloonCaption(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonText1"))
        Me.SaveTipMurBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SaveTipMurBT.Name = "SaveTipMurBT"
        Me.SaveTipMurBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText1"))
        Me.Label3.Name = "Label3"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText1"))
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText1"))
        Me.Label16.Name = "Label16"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText1"))
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText1"))
        Me.Label4.Name = "Label4"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox1, resources.GetString("GroupBox1.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox1, resources.GetString("GroupBox1.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox1, resources.GetString("GroupBox1.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox1, resources.GetString("GroupBox1.BalloonText1"))
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.w_TB)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.G_TB)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.EM_TB)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.tauTB)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.fdTB)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox2, resources.GetString("GroupBox2.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox2, resources.GetString("GroupBox2.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox2, resources.GetString("GroupBox2.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox2, resources.GetString("GroupBox2.BalloonText1"))
        Me.GroupBox2.Controls.Add(Me.MatCB)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'MatCB
        '
        resources.ApplyResources(Me.MatCB, "MatCB")
        Me.BalloonDettagli.SetBalloonCaption(Me.MatCB, resources.GetString("MatCB.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.MatCB, resources.GetString("MatCB.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.MatCB, resources.GetString("MatCB.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.MatCB, resources.GetString("MatCB.BalloonText1"))
        Me.MatCB.DisplayMember = "Text"
        Me.MatCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MatCB.FormattingEnabled = True
        Me.MatCB.Name = "MatCB"
        Me.MatCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.BalloonDettagli.SetBalloonCaption(Me.Label13, resources.GetString("Label13.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.Label13, resources.GetString("Label13.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.Label13, resources.GetString("Label13.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.Label13, resources.GetString("Label13.BalloonText1"))
        Me.Label13.Name = "Label13"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'BalloonDettagli
        '
        Me.BalloonDettagli.DefaultBalloonWidth = 150
        Me.BalloonDettagli.InitialDelay = 50
        '
        'TMColonne
        '
        Me.AcceptButton = Me.SaveTipMurBT
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BalloonMr.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me, resources.GetString("$this.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me, resources.GetString("$this.BalloonText1"))
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.SaveTipMurBT)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TMColonne"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.CarattGeomGP.ResumeLayout(False)
        Me.CarattGeomGP.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents NsdTB As System.Windows.Forms.TextBox
    Friend WithEvents CarattGeomGP As System.Windows.Forms.GroupBox
    Friend WithEvents MU4lbl As System.Windows.Forms.Label
    Friend WithEvents MU3lbl As System.Windows.Forms.Label
    Friend WithEvents MU2lbl As System.Windows.Forms.Label
    Friend WithEvents DColTB As System.Windows.Forms.TextBox
    Friend WithEvents hColTB As System.Windows.Forms.TextBox
    Friend WithEvents bColTB As System.Windows.Forms.TextBox
    Friend WithEvents DColLBL As System.Windows.Forms.Label
    Friend WithEvents bColLBL As System.Windows.Forms.Label
    Friend WithEvents hColLBL As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents w_TB As System.Windows.Forms.TextBox
    Friend WithEvents G_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tauTB As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents fdTB As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EM_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BalloonMr As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LvlConCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FC_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SaveTipMurBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BalloonDettagli As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FoamSezTB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents AmColTB As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents rcColTB As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents MUlbl As System.Windows.Forms.Label
    Friend WithEvents HwColTB As System.Windows.Forms.TextBox
    Friend WithEvents hwColLBL As System.Windows.Forms.Label
    Friend WithEvents mpediceLBL As System.Windows.Forms.Label
    Friend WithEvents MUC1lbl As System.Windows.Forms.Label
    Friend WithEvents MUC2lbl As System.Windows.Forms.Label
    Friend WithEvents AmCircTB As System.Windows.Forms.TextBox
    Friend WithEvents DiamColTB As System.Windows.Forms.TextBox
    Friend WithEvents DiamLBL As System.Windows.Forms.Label
    Friend WithEvents AmCircLBL As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MatCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
