<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SelRinfBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label33 As Label
    Friend WithEvents AnTB As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents ProdTB As TextBox
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label25 As Label
    Friend WithEvents EfTB As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents fTTB As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents epsuTB As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents PeSpecTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ResTagTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ModTraTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MatLB As DevComponents.DotNetBar.LabelX
    Friend WithEvents DetailsRibBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RibBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ModElTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ResCompTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TipModBTX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents Label47 As Label
    Friend WithEvents BalloonDist As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonFlessioneVerticale As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonPasso As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonAngInc As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents GenRelazioneBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RibSemLBL As Label
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LogoPB As PictureBox
    Friend WithEvents CaratteristicheRinforzoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TerminiDiServizioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformazioniSuVelvodorMasnoryAppToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelezionaMuraturaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModificaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuovToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileDiEsempioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PannelloN1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalvaConNomeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label37 As Label
    Friend WithEvents DMagliaTB As TextBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaltaTB As TextBox
    Friend WithEvents TaglioBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TaglioLBL As Label
    Friend WithEvents DetailsTaglioBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DetailsPF As DevComponents.DotNetBar.ButtonX
    Friend WithEvents VerPF As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PFLBL As Label
    Friend WithEvents ControlloAggiornamentiToolStripMenuItem As ToolStripMenuItem
End Class
