''' <summary>
''' Read-only view of the shear check held in VariabiliGlobali; nothing is written back.
''' </summary>
Public Class DettagliTaglio

    Private Sub DettagliTaglio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VedTB.Text = Ved_Global.ToString("N1")
        VtrTB.Text = Vtr_Global.ToString("N1")
        VtTB.Text = Vt_Global.ToString("N1")
        VtfTB.Text = Vtf_Global.ToString("N1")
        VtcTB.Text = Vtc_Global.ToString("N1")

        ' Same rule as TaglioBT_Click: the reinforced resistance against the acting shear.
        Esito.Mostra(EsitoLBL, Vtr_Global >= Ved_Global)
    End Sub

End Class
