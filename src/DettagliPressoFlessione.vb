''' <summary>
''' Read-only view of the combined bending check held in VariabiliGlobali; nothing is written back.
''' </summary>
Public Class DettagliPressoFlessione

    Private Sub DettagliPressoFlessione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MedTB.Text = Med_Global.ToString("N1")
        MrdTB.Text = Mrd_Global.ToString("N1")
        yn0TB.Text = yn0_Global.ToString("N1")
        Mrd0TB.Text = Mrd0_Global.ToString("N1")
        ynTB.Text = yn_Global.ToString("N1")

        ' Same rule as VerPF_Click: Mrd0 is shown but takes no part in the verdict.
        Esito.Mostra(EsitoLBL, Mrd_Global >= Med_Global)
    End Sub

End Class
