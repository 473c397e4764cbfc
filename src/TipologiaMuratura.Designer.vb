<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipologiaMuratura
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipologiaMuratura))
        Me.SaveTipMurBT = New DevComponents.DotNetBar.ButtonX()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.LungPannTB = New System.Windows.Forms.TextBox()
        Me.AltezzPannTB = New System.Windows.Forms.TextBox()
        Me.SpessPannTB = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.InfoSpess = New System.Windows.Forms.Label()
        Me.InfoAltezz = New System.Windows.Forms.Label()
        Me.InfoLunghezz = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FC_TB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.w_TB = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.G_TB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EM_TB = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tauTB = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fdTB = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NsdbaseTB = New System.Windows.Forms.TextBox()
        Me.VsdTB = New System.Windows.Forms.TextBox()
        Me.MsdbaseTB = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NsdtopTB = New System.Windows.Forms.TextBox()
        Me.MsdtopTB = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.VedTB = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.MedTB = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.NedTB = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LvlConCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BalloonDettagli = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MatCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BalloonMr = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveTipMurBT
        '
        resources.ApplyResources(Me.SaveTipMurBT, "SaveTipMurBT")
        Me.SaveTipMurBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BalloonDettagli.SetBalloonCaption(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.SaveTipMurBT, resources.GetString("SaveTipMurBT.BalloonText1"))
        Me.SaveTipMurBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SaveTipMurBT.Name = "SaveTipMurBT"
        Me.SaveTipMurBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.BalloonMr.SetBalloonCaption(Me.Label39, resources.GetString("Label39.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label39, resources.GetString("Label39.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label39, resources.GetString("Label39.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label39, resources.GetString("Label39.BalloonText1"))
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.BalloonMr.SetBalloonCaption(Me.Label38, resources.GetString("Label38.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label38, resources.GetString("Label38.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label38, resources.GetString("Label38.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label38, resources.GetString("Label38.BalloonText1"))
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.BalloonMr.SetBalloonCaption(Me.Label37, resources.GetString("Label37.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label37, resources.GetString("Label37.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label37, resources.GetString("Label37.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label37, resources.GetString("Label37.BalloonText1"))
        Me.Label37.Name = "Label37"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.BalloonMr.SetBalloonCaption(Me.Label22, resources.GetString("Label22.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label22, resources.GetString("Label22.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label22, resources.GetString("Label22.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label22, resources.GetString("Label22.BalloonText1"))
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.BalloonMr.SetBalloonCaption(Me.Label21, resources.GetString("Label21.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label21, resources.GetString("Label21.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label21, resources.GetString("Label21.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label21, resources.GetString("Label21.BalloonText1"))
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.BalloonMr.SetBalloonCaption(Me.Label20, resources.GetString("Label20.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label20, resources.GetString("Label20.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label20, resources.GetString("Label20.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label20, resources.GetString("Label20.BalloonText1"))
        Me.Label20.Name = "Label20"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'LungPannTB
        '
        resources.ApplyResources(Me.LungPannTB, "LungPannTB")
        Me.BalloonMr.SetBalloonCaption(Me.LungPannTB, resources.GetString("LungPannTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.LungPannTB, resources.GetString("LungPannTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.LungPannTB, resources.GetString("LungPannTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.LungPannTB, resources.GetString("LungPannTB.BalloonText1"))
        Me.LungPannTB.Name = "LungPannTB"
        '
        'AltezzPannTB
        '
        resources.ApplyResources(Me.AltezzPannTB, "AltezzPannTB")
        Me.BalloonMr.SetBalloonCaption(Me.AltezzPannTB, resources.GetString("AltezzPannTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.AltezzPannTB, resources.GetString("AltezzPannTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.AltezzPannTB, resources.GetString("AltezzPannTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.AltezzPannTB, resources.GetString("AltezzPannTB.BalloonText1"))
        Me.AltezzPannTB.Name = "AltezzPannTB"
        '
        'SpessPannTB
        '
        resources.ApplyResources(Me.SpessPannTB, "SpessPannTB")
        Me.BalloonMr.SetBalloonCaption(Me.SpessPannTB, resources.GetString("SpessPannTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.SpessPannTB, resources.GetString("SpessPannTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.SpessPannTB, resources.GetString("SpessPannTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.SpessPannTB, resources.GetString("SpessPannTB.BalloonText1"))
        Me.SpessPannTB.Name = "SpessPannTB"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.BalloonMr.SetBalloonCaption(Me.Label26, resources.GetString("Label26.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label26, resources.GetString("Label26.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label26, resources.GetString("Label26.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label26, resources.GetString("Label26.BalloonText1"))
        Me.Label26.Name = "Label26"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.BalloonMr.SetBalloonCaption(Me.Label17, resources.GetString("Label17.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label17, resources.GetString("Label17.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label17, resources.GetString("Label17.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label17, resources.GetString("Label17.BalloonText1"))
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.BalloonMr.SetBalloonCaption(Me.Label18, resources.GetString("Label18.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label18, resources.GetString("Label18.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label18, resources.GetString("Label18.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label18, resources.GetString("Label18.BalloonText1"))
        Me.Label18.Name = "Label18"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox6, resources.GetString("GroupBox6.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox6, resources.GetString("GroupBox6.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox6, resources.GetString("GroupBox6.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox6, resources.GetString("GroupBox6.BalloonText1"))
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.InfoSpess)
        Me.GroupBox6.Controls.Add(Me.InfoAltezz)
        Me.GroupBox6.Controls.Add(Me.InfoLunghezz)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.LungPannTB)
        Me.GroupBox6.Controls.Add(Me.AltezzPannTB)
        Me.GroupBox6.Controls.Add(Me.SpessPannTB)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.BalloonMr.SetBalloonCaption(Me.Label51, resources.GetString("Label51.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label51, resources.GetString("Label51.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label51, resources.GetString("Label51.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label51, resources.GetString("Label51.BalloonText1"))
        Me.Label51.Name = "Label51"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.BalloonMr.SetBalloonCaption(Me.Label50, resources.GetString("Label50.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label50, resources.GetString("Label50.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label50, resources.GetString("Label50.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label50, resources.GetString("Label50.BalloonText1"))
        Me.Label50.Name = "Label50"
        '
        'InfoSpess
        '
        resources.ApplyResources(Me.InfoSpess, "InfoSpess")
        Me.BalloonMr.SetBalloonCaption(Me.InfoSpess, resources.GetString("InfoSpess.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.InfoSpess, resources.GetString("InfoSpess.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.InfoSpess, resources.GetString("InfoSpess.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.InfoSpess, resources.GetString("InfoSpess.BalloonText1"))
        Me.InfoSpess.Name = "InfoSpess"
        '
        'InfoAltezz
        '
        resources.ApplyResources(Me.InfoAltezz, "InfoAltezz")
        Me.BalloonMr.SetBalloonCaption(Me.InfoAltezz, resources.GetString("InfoAltezz.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.InfoAltezz, resources.GetString("InfoAltezz.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.InfoAltezz, resources.GetString("InfoAltezz.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.InfoAltezz, resources.GetString("InfoAltezz.BalloonText1"))
        Me.InfoAltezz.Name = "InfoAltezz"
        '
        'InfoLunghezz
        '
        resources.ApplyResources(Me.InfoLunghezz, "InfoLunghezz")
        Me.BalloonMr.SetBalloonCaption(Me.InfoLunghezz, resources.GetString("InfoLunghezz.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.InfoLunghezz, resources.GetString("InfoLunghezz.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.InfoLunghezz, resources.GetString("InfoLunghezz.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.InfoLunghezz, resources.GetString("InfoLunghezz.BalloonText1"))
        Me.InfoLunghezz.Name = "InfoLunghezz"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.BalloonMr.SetBalloonCaption(Me.Label49, resources.GetString("Label49.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label49, resources.GetString("Label49.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label49, resources.GetString("Label49.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label49, resources.GetString("Label49.BalloonText1"))
        Me.Label49.Name = "Label49"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.BalloonMr.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label2, resources.GetString("Label2.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label2, resources.GetString("Label2.BalloonText1"))
        Me.Label2.Name = "Label2"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.BalloonMr.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label8, resources.GetString("Label8.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label8, resources.GetString("Label8.BalloonText1"))
        Me.Label8.Name = "Label8"
        '
        'FC_TB
        '
        resources.ApplyResources(Me.FC_TB, "FC_TB")
        Me.BalloonMr.SetBalloonCaption(Me.FC_TB, resources.GetString("FC_TB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.FC_TB, resources.GetString("FC_TB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.FC_TB, resources.GetString("FC_TB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.FC_TB, resources.GetString("FC_TB.BalloonText1"))
        Me.FC_TB.Name = "FC_TB"
        Me.FC_TB.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.BalloonMr.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label7, resources.GetString("Label7.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label7, resources.GetString("Label7.BalloonText1"))
        Me.Label7.Name = "Label7"
        '
        'w_TB
        '
        resources.ApplyResources(Me.w_TB, "w_TB")
        Me.BalloonMr.SetBalloonCaption(Me.w_TB, resources.GetString("w_TB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.w_TB, resources.GetString("w_TB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.w_TB, resources.GetString("w_TB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.w_TB, resources.GetString("w_TB.BalloonText1"))
        Me.w_TB.Name = "w_TB"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox1, resources.GetString("GroupBox1.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox1, resources.GetString("GroupBox1.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox1, resources.GetString("GroupBox1.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox1, resources.GetString("GroupBox1.BalloonText1"))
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
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.BalloonMr.SetBalloonCaption(Me.Label60, resources.GetString("Label60.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label60, resources.GetString("Label60.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label60, resources.GetString("Label60.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label60, resources.GetString("Label60.BalloonText1"))
        Me.Label60.Name = "Label60"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.BalloonMr.SetBalloonCaption(Me.Label61, resources.GetString("Label61.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label61, resources.GetString("Label61.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label61, resources.GetString("Label61.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label61, resources.GetString("Label61.BalloonText1"))
        Me.Label61.Name = "Label61"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.BalloonMr.SetBalloonCaption(Me.Label57, resources.GetString("Label57.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label57, resources.GetString("Label57.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label57, resources.GetString("Label57.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label57, resources.GetString("Label57.BalloonText1"))
        Me.Label57.Name = "Label57"
        '
        'G_TB
        '
        resources.ApplyResources(Me.G_TB, "G_TB")
        Me.BalloonMr.SetBalloonCaption(Me.G_TB, resources.GetString("G_TB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.G_TB, resources.GetString("G_TB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.G_TB, resources.GetString("G_TB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.G_TB, resources.GetString("G_TB.BalloonText1"))
        Me.G_TB.Name = "G_TB"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.BalloonMr.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label9, resources.GetString("Label9.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label9, resources.GetString("Label9.BalloonText1"))
        Me.Label9.Name = "Label9"
        '
        'EM_TB
        '
        resources.ApplyResources(Me.EM_TB, "EM_TB")
        Me.BalloonMr.SetBalloonCaption(Me.EM_TB, resources.GetString("EM_TB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.EM_TB, resources.GetString("EM_TB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.EM_TB, resources.GetString("EM_TB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.EM_TB, resources.GetString("EM_TB.BalloonText1"))
        Me.EM_TB.Name = "EM_TB"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.BalloonMr.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label10, resources.GetString("Label10.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label10, resources.GetString("Label10.BalloonText1"))
        Me.Label10.Name = "Label10"
        '
        'tauTB
        '
        resources.ApplyResources(Me.tauTB, "tauTB")
        Me.BalloonMr.SetBalloonCaption(Me.tauTB, resources.GetString("tauTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.tauTB, resources.GetString("tauTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.tauTB, resources.GetString("tauTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.tauTB, resources.GetString("tauTB.BalloonText1"))
        Me.tauTB.Name = "tauTB"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.BalloonMr.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label11, resources.GetString("Label11.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label11, resources.GetString("Label11.BalloonText1"))
        Me.Label11.Name = "Label11"
        '
        'fdTB
        '
        resources.ApplyResources(Me.fdTB, "fdTB")
        Me.BalloonMr.SetBalloonCaption(Me.fdTB, resources.GetString("fdTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.fdTB, resources.GetString("fdTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.fdTB, resources.GetString("fdTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.fdTB, resources.GetString("fdTB.BalloonText1"))
        Me.fdTB.Name = "fdTB"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.BalloonMr.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label12, resources.GetString("Label12.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label12, resources.GetString("Label12.BalloonText1"))
        Me.Label12.Name = "Label12"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.BalloonMr.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label16, resources.GetString("Label16.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label16, resources.GetString("Label16.BalloonText1"))
        Me.Label16.Name = "Label16"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.BalloonMr.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label5, resources.GetString("Label5.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label5, resources.GetString("Label5.BalloonText1"))
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.BalloonMr.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label4, resources.GetString("Label4.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label4, resources.GetString("Label4.BalloonText1"))
        Me.Label4.Name = "Label4"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.BalloonMr.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label15, resources.GetString("Label15.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label15, resources.GetString("Label15.BalloonText1"))
        Me.Label15.Name = "Label15"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.BalloonMr.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label3, resources.GetString("Label3.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label3, resources.GetString("Label3.BalloonText1"))
        Me.Label3.Name = "Label3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.BalloonMr.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label6, resources.GetString("Label6.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label6, resources.GetString("Label6.BalloonText1"))
        Me.Label6.Name = "Label6"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.BalloonMr.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label1, resources.GetString("Label1.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label1, resources.GetString("Label1.BalloonText1"))
        Me.Label1.Name = "Label1"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox5, resources.GetString("GroupBox5.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox5, resources.GetString("GroupBox5.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox5, resources.GetString("GroupBox5.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox5, resources.GetString("GroupBox5.BalloonText1"))
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox7, resources.GetString("GroupBox7.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox7, resources.GetString("GroupBox7.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox7, resources.GetString("GroupBox7.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox7, resources.GetString("GroupBox7.BalloonText1"))
        Me.GroupBox7.Controls.Add(Me.GroupBox9)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox9, resources.GetString("GroupBox9.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox9, resources.GetString("GroupBox9.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox9, resources.GetString("GroupBox9.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox9, resources.GetString("GroupBox9.BalloonText1"))
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.NsdbaseTB)
        Me.GroupBox9.Controls.Add(Me.VsdTB)
        Me.GroupBox9.Controls.Add(Me.MsdbaseTB)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.NsdtopTB)
        Me.GroupBox9.Controls.Add(Me.MsdtopTB)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.BalloonMr.SetBalloonCaption(Me.Label40, resources.GetString("Label40.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label40, resources.GetString("Label40.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label40, resources.GetString("Label40.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label40, resources.GetString("Label40.BalloonText1"))
        Me.Label40.Name = "Label40"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.BalloonMr.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label24, resources.GetString("Label24.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label24, resources.GetString("Label24.BalloonText1"))
        Me.Label24.Name = "Label24"
        '
        'NsdbaseTB
        '
        resources.ApplyResources(Me.NsdbaseTB, "NsdbaseTB")
        Me.BalloonMr.SetBalloonCaption(Me.NsdbaseTB, resources.GetString("NsdbaseTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.NsdbaseTB, resources.GetString("NsdbaseTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.NsdbaseTB, resources.GetString("NsdbaseTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.NsdbaseTB, resources.GetString("NsdbaseTB.BalloonText1"))
        Me.NsdbaseTB.Name = "NsdbaseTB"
        '
        'VsdTB
        '
        resources.ApplyResources(Me.VsdTB, "VsdTB")
        Me.BalloonMr.SetBalloonCaption(Me.VsdTB, resources.GetString("VsdTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.VsdTB, resources.GetString("VsdTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.VsdTB, resources.GetString("VsdTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.VsdTB, resources.GetString("VsdTB.BalloonText1"))
        Me.VsdTB.Name = "VsdTB"
        '
        'MsdbaseTB
        '
        resources.ApplyResources(Me.MsdbaseTB, "MsdbaseTB")
        Me.BalloonMr.SetBalloonCaption(Me.MsdbaseTB, resources.GetString("MsdbaseTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.MsdbaseTB, resources.GetString("MsdbaseTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.MsdbaseTB, resources.GetString("MsdbaseTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.MsdbaseTB, resources.GetString("MsdbaseTB.BalloonText1"))
        Me.MsdbaseTB.Name = "MsdbaseTB"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.BalloonMr.SetBalloonCaption(Me.Label36, resources.GetString("Label36.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label36, resources.GetString("Label36.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label36, resources.GetString("Label36.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label36, resources.GetString("Label36.BalloonText1"))
        Me.Label36.Name = "Label36"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.BalloonMr.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label25, resources.GetString("Label25.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label25, resources.GetString("Label25.BalloonText1"))
        Me.Label25.Name = "Label25"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.BalloonMr.SetBalloonCaption(Me.Label52, resources.GetString("Label52.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label52, resources.GetString("Label52.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label52, resources.GetString("Label52.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label52, resources.GetString("Label52.BalloonText1"))
        Me.Label52.Name = "Label52"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.BalloonMr.SetBalloonCaption(Me.Label33, resources.GetString("Label33.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label33, resources.GetString("Label33.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label33, resources.GetString("Label33.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label33, resources.GetString("Label33.BalloonText1"))
        Me.Label33.Name = "Label33"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.BalloonMr.SetBalloonCaption(Me.Label27, resources.GetString("Label27.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label27, resources.GetString("Label27.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label27, resources.GetString("Label27.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label27, resources.GetString("Label27.BalloonText1"))
        Me.Label27.Name = "Label27"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.BalloonMr.SetBalloonCaption(Me.Label48, resources.GetString("Label48.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label48, resources.GetString("Label48.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label48, resources.GetString("Label48.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label48, resources.GetString("Label48.BalloonText1"))
        Me.Label48.Name = "Label48"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.BalloonMr.SetBalloonCaption(Me.Label28, resources.GetString("Label28.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label28, resources.GetString("Label28.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label28, resources.GetString("Label28.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label28, resources.GetString("Label28.BalloonText1"))
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.BalloonMr.SetBalloonCaption(Me.Label29, resources.GetString("Label29.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label29, resources.GetString("Label29.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label29, resources.GetString("Label29.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label29, resources.GetString("Label29.BalloonText1"))
        Me.Label29.Name = "Label29"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.BalloonMr.SetBalloonCaption(Me.Label44, resources.GetString("Label44.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label44, resources.GetString("Label44.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label44, resources.GetString("Label44.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label44, resources.GetString("Label44.BalloonText1"))
        Me.Label44.Name = "Label44"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.BalloonMr.SetBalloonCaption(Me.Label23, resources.GetString("Label23.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label23, resources.GetString("Label23.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label23, resources.GetString("Label23.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label23, resources.GetString("Label23.BalloonText1"))
        Me.Label23.Name = "Label23"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.BalloonMr.SetBalloonCaption(Me.Label30, resources.GetString("Label30.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label30, resources.GetString("Label30.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label30, resources.GetString("Label30.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label30, resources.GetString("Label30.BalloonText1"))
        Me.Label30.Name = "Label30"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.BalloonMr.SetBalloonCaption(Me.Label19, resources.GetString("Label19.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label19, resources.GetString("Label19.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label19, resources.GetString("Label19.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label19, resources.GetString("Label19.BalloonText1"))
        Me.Label19.Name = "Label19"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.BalloonMr.SetBalloonCaption(Me.Label35, resources.GetString("Label35.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label35, resources.GetString("Label35.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label35, resources.GetString("Label35.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label35, resources.GetString("Label35.BalloonText1"))
        Me.Label35.Name = "Label35"
        '
        'NsdtopTB
        '
        resources.ApplyResources(Me.NsdtopTB, "NsdtopTB")
        Me.BalloonMr.SetBalloonCaption(Me.NsdtopTB, resources.GetString("NsdtopTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.NsdtopTB, resources.GetString("NsdtopTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.NsdtopTB, resources.GetString("NsdtopTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.NsdtopTB, resources.GetString("NsdtopTB.BalloonText1"))
        Me.NsdtopTB.Name = "NsdtopTB"
        '
        'MsdtopTB
        '
        resources.ApplyResources(Me.MsdtopTB, "MsdtopTB")
        Me.BalloonMr.SetBalloonCaption(Me.MsdtopTB, resources.GetString("MsdtopTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.MsdtopTB, resources.GetString("MsdtopTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.MsdtopTB, resources.GetString("MsdtopTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.MsdtopTB, resources.GetString("MsdtopTB.BalloonText1"))
        Me.MsdtopTB.Name = "MsdtopTB"
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox8, resources.GetString("GroupBox8.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox8, resources.GetString("GroupBox8.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox8, resources.GetString("GroupBox8.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox8, resources.GetString("GroupBox8.BalloonText1"))
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.VedTB)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.MedTB)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.NedTB)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.BalloonMr.SetBalloonCaption(Me.Label41, resources.GetString("Label41.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label41, resources.GetString("Label41.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label41, resources.GetString("Label41.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label41, resources.GetString("Label41.BalloonText1"))
        Me.Label41.Name = "Label41"
        '
        'VedTB
        '
        resources.ApplyResources(Me.VedTB, "VedTB")
        Me.BalloonMr.SetBalloonCaption(Me.VedTB, resources.GetString("VedTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.VedTB, resources.GetString("VedTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.VedTB, resources.GetString("VedTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.VedTB, resources.GetString("VedTB.BalloonText1"))
        Me.VedTB.Name = "VedTB"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.BalloonMr.SetBalloonCaption(Me.Label32, resources.GetString("Label32.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label32, resources.GetString("Label32.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label32, resources.GetString("Label32.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label32, resources.GetString("Label32.BalloonText1"))
        Me.Label32.Name = "Label32"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.BalloonMr.SetBalloonCaption(Me.Label46, resources.GetString("Label46.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label46, resources.GetString("Label46.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label46, resources.GetString("Label46.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label46, resources.GetString("Label46.BalloonText1"))
        Me.Label46.Name = "Label46"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.BalloonMr.SetBalloonCaption(Me.Label31, resources.GetString("Label31.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label31, resources.GetString("Label31.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label31, resources.GetString("Label31.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label31, resources.GetString("Label31.BalloonText1"))
        Me.Label31.Name = "Label31"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.BalloonMr.SetBalloonCaption(Me.Label47, resources.GetString("Label47.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label47, resources.GetString("Label47.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label47, resources.GetString("Label47.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label47, resources.GetString("Label47.BalloonText1"))
        Me.Label47.Name = "Label47"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.BalloonMr.SetBalloonCaption(Me.Label45, resources.GetString("Label45.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label45, resources.GetString("Label45.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label45, resources.GetString("Label45.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label45, resources.GetString("Label45.BalloonText1"))
        Me.Label45.Name = "Label45"
        '
        'MedTB
        '
        resources.ApplyResources(Me.MedTB, "MedTB")
        Me.BalloonMr.SetBalloonCaption(Me.MedTB, resources.GetString("MedTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.MedTB, resources.GetString("MedTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.MedTB, resources.GetString("MedTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.MedTB, resources.GetString("MedTB.BalloonText1"))
        Me.MedTB.Name = "MedTB"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.BalloonMr.SetBalloonCaption(Me.Label34, resources.GetString("Label34.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label34, resources.GetString("Label34.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label34, resources.GetString("Label34.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label34, resources.GetString("Label34.BalloonText1"))
        Me.Label34.Name = "Label34"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.BalloonMr.SetBalloonCaption(Me.Label42, resources.GetString("Label42.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label42, resources.GetString("Label42.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label42, resources.GetString("Label42.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label42, resources.GetString("Label42.BalloonText1"))
        Me.Label42.Name = "Label42"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.BalloonMr.SetBalloonCaption(Me.Label43, resources.GetString("Label43.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label43, resources.GetString("Label43.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label43, resources.GetString("Label43.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label43, resources.GetString("Label43.BalloonText1"))
        Me.Label43.Name = "Label43"
        '
        'NedTB
        '
        resources.ApplyResources(Me.NedTB, "NedTB")
        Me.BalloonMr.SetBalloonCaption(Me.NedTB, resources.GetString("NedTB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.NedTB, resources.GetString("NedTB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.NedTB, resources.GetString("NedTB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.NedTB, resources.GetString("NedTB.BalloonText1"))
        Me.NedTB.Name = "NedTB"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox3, resources.GetString("GroupBox3.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox3, resources.GetString("GroupBox3.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox3, resources.GetString("GroupBox3.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox3, resources.GetString("GroupBox3.BalloonText1"))
        Me.GroupBox3.Controls.Add(Me.LvlConCB)
        Me.GroupBox3.Controls.Add(Me.FC_TB)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'LvlConCB
        '
        resources.ApplyResources(Me.LvlConCB, "LvlConCB")
        Me.BalloonMr.SetBalloonCaption(Me.LvlConCB, resources.GetString("LvlConCB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.LvlConCB, resources.GetString("LvlConCB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.LvlConCB, resources.GetString("LvlConCB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.LvlConCB, resources.GetString("LvlConCB.BalloonText1"))
        Me.LvlConCB.DisplayMember = "Text"
        Me.LvlConCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LvlConCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LvlConCB.FormattingEnabled = True
        Me.LvlConCB.Name = "LvlConCB"
        Me.LvlConCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.BalloonMr.SetBalloonCaption(Me.PictureBox1, resources.GetString("PictureBox1.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.PictureBox1, resources.GetString("PictureBox1.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.PictureBox1, resources.GetString("PictureBox1.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.PictureBox1, resources.GetString("PictureBox1.BalloonText1"))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'BalloonDettagli
        '
        Me.BalloonDettagli.DefaultBalloonWidth = 150
        Me.BalloonDettagli.InitialDelay = 50
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.BalloonMr.SetBalloonCaption(Me.GroupBox2, resources.GetString("GroupBox2.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.GroupBox2, resources.GetString("GroupBox2.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me.GroupBox2, resources.GetString("GroupBox2.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me.GroupBox2, resources.GetString("GroupBox2.BalloonText1"))
        Me.GroupBox2.Controls.Add(Me.MatCB)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'MatCB
        '
        resources.ApplyResources(Me.MatCB, "MatCB")
        Me.BalloonMr.SetBalloonCaption(Me.MatCB, resources.GetString("MatCB.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.MatCB, resources.GetString("MatCB.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.MatCB, resources.GetString("MatCB.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.MatCB, resources.GetString("MatCB.BalloonText1"))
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
        Me.BalloonMr.SetBalloonCaption(Me.Label13, resources.GetString("Label13.BalloonCaption"))
        Me.BalloonDettagli.SetBalloonCaption(Me.Label13, resources.GetString("Label13.BalloonCaption1"))
        Me.BalloonDettagli.SetBalloonText(Me.Label13, resources.GetString("Label13.BalloonText"))
        Me.BalloonMr.SetBalloonText(Me.Label13, resources.GetString("Label13.BalloonText1"))
        Me.Label13.Name = "Label13"
        '
        'BalloonMr
        '
        Me.BalloonMr.InitialDelay = 50
        Me.BalloonMr.ShowAlways = True
        Me.BalloonMr.ShowCloseButton = False
        '
        'TipologiaMuratura
        '
        Me.AcceptButton = Me.SaveTipMurBT
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BalloonDettagli.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption"))
        Me.BalloonMr.SetBalloonCaption(Me, resources.GetString("$this.BalloonCaption1"))
        Me.BalloonMr.SetBalloonText(Me, resources.GetString("$this.BalloonText"))
        Me.BalloonDettagli.SetBalloonText(Me, resources.GetString("$this.BalloonText1"))
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SaveTipMurBT)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipologiaMuratura"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveTipMurBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents LungPannTB As TextBox
    Friend WithEvents AltezzPannTB As TextBox
    Friend WithEvents SpessPannTB As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents FC_TB As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents w_TB As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents G_TB As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents EM_TB As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents tauTB As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents fdTB As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents InfoSpess As Label
    Friend WithEvents InfoAltezz As Label
    Friend WithEvents InfoLunghezz As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents NedTB As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Label45 As Label
    Friend WithEvents VedTB As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label24 As Label
    Friend WithEvents MsdbaseTB As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents MedTB As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents MsdtopTB As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents BalloonDettagli As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonMr As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Label40 As Label
    Friend WithEvents NsdbaseTB As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents NsdtopTB As TextBox
    Friend WithEvents LvlConCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents VsdTB As TextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents MatCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label13 As Label
End Class
