<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipologiaRinforzo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipologiaRinforzo))
        Me.SaveEditRinfBT = New DevComponents.DotNetBar.ButtonX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dfTB = New System.Windows.Forms.TextBox()
        Me.TB_nsRete = New System.Windows.Forms.TextBox()
        Me.nsTB = New System.Windows.Forms.TextBox()
        Me.DMagliaTB = New System.Windows.Forms.TextBox()
        Me.tfTB = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.AnTB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EfTB = New System.Windows.Forms.TextBox()
        Me.epsuTB = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.fTTB = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MatRCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.TipMaltaCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProdCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.EsposCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveEditRinfBT
        '
        resources.ApplyResources(Me.SaveEditRinfBT, "SaveEditRinfBT")
        Me.SaveEditRinfBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SaveEditRinfBT.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.SaveEditRinfBT.Name = "SaveEditRinfBT"
        Me.SaveEditRinfBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.dfTB)
        Me.GroupBox3.Controls.Add(Me.TB_nsRete)
        Me.GroupBox3.Controls.Add(Me.nsTB)
        Me.GroupBox3.Controls.Add(Me.DMagliaTB)
        Me.GroupBox3.Controls.Add(Me.tfTB)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.AnTB)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'dfTB
        '
        resources.ApplyResources(Me.dfTB, "dfTB")
        Me.dfTB.Name = "dfTB"
        '
        'TB_nsRete
        '
        resources.ApplyResources(Me.TB_nsRete, "TB_nsRete")
        Me.TB_nsRete.Name = "TB_nsRete"
        '
        'nsTB
        '
        resources.ApplyResources(Me.nsTB, "nsTB")
        Me.nsTB.Name = "nsTB"
        '
        'DMagliaTB
        '
        resources.ApplyResources(Me.DMagliaTB, "DMagliaTB")
        Me.DMagliaTB.Name = "DMagliaTB"
        Me.DMagliaTB.TabStop = False
        '
        'tfTB
        '
        resources.ApplyResources(Me.tfTB, "tfTB")
        Me.tfTB.Name = "tfTB"
        Me.tfTB.TabStop = False
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'AnTB
        '
        resources.ApplyResources(Me.AnTB, "AnTB")
        Me.AnTB.Name = "AnTB"
        Me.AnTB.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.EfTB)
        Me.GroupBox2.Controls.Add(Me.epsuTB)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.fTTB)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'EfTB
        '
        resources.ApplyResources(Me.EfTB, "EfTB")
        Me.EfTB.Name = "EfTB"
        Me.EfTB.TabStop = False
        '
        'epsuTB
        '
        resources.ApplyResources(Me.epsuTB, "epsuTB")
        Me.epsuTB.Name = "epsuTB"
        Me.epsuTB.TabStop = False
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'fTTB
        '
        resources.ApplyResources(Me.fTTB, "fTTB")
        Me.fTTB.Name = "fTTB"
        Me.fTTB.TabStop = False
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'MatRCB
        '
        resources.ApplyResources(Me.MatRCB, "MatRCB")
        Me.MatRCB.DisplayMember = "Text"
        Me.MatRCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MatRCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MatRCB.FormattingEnabled = True
        Me.MatRCB.Name = "MatRCB"
        Me.MatRCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'TipMaltaCB
        '
        resources.ApplyResources(Me.TipMaltaCB, "TipMaltaCB")
        Me.TipMaltaCB.DisplayMember = "Text"
        Me.TipMaltaCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TipMaltaCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipMaltaCB.FormattingEnabled = True
        Me.TipMaltaCB.Name = "TipMaltaCB"
        Me.TipMaltaCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.ProdCB)
        Me.GroupBox1.Controls.Add(Me.MatRCB)
        Me.GroupBox1.Controls.Add(Me.EsposCB)
        Me.GroupBox1.Controls.Add(Me.TipMaltaCB)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ProdCB
        '
        resources.ApplyResources(Me.ProdCB, "ProdCB")
        Me.ProdCB.DisplayMember = "Text"
        Me.ProdCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ProdCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProdCB.FormattingEnabled = True
        Me.ProdCB.Name = "ProdCB"
        Me.ProdCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'EsposCB
        '
        resources.ApplyResources(Me.EsposCB, "EsposCB")
        Me.EsposCB.DisplayMember = "Text"
        Me.EsposCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.EsposCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EsposCB.FormattingEnabled = True
        Me.EsposCB.Name = "EsposCB"
        Me.EsposCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TipologiaRinforzo
        '
        Me.AcceptButton = Me.SaveEditRinfBT
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SaveEditRinfBT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipologiaRinforzo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveEditRinfBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DMagliaTB As TextBox
    Friend WithEvents AnTB As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents EfTB As TextBox
    Friend WithEvents epsuTB As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents fTTB As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents MatRCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TipMaltaCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ProdCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label1 As Label
    Friend WithEvents nsTB As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents tfTB As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents EsposCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label12 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents dfTB As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents TB_nsRete As TextBox
    Friend WithEvents Label29 As Label
End Class
