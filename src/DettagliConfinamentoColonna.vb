''' <summary>
''' Read-only view of the column confinement check held in VariabiliGlobali, for the section type
''' chosen (oRettSez); nothing is written back.
''' </summary>
Public Class DettagliConfinamentoColonna

    Private Sub DettagliConfinamentoColonna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NsdTB.Text = NsdCol_Global.ToString("N1")

        If oRettSez = True Then
            NrmcdTB.Text = NrmcdCol_Global.ToString("N1")
            NrmdTB.Text = NrmdCol_Global.ToString("N1")
            khTB.Text = kh_Global.ToString("N3")
            Esito.Mostra(EsitoLBL, NrmcdCol_Global >= NsdCol_Global)
        Else
            ' kh belongs to the rectangular section only.
            NrmcdTB.Text = NrmcdCCol_Global.ToString("N1")
            NrmdTB.Text = NRmdCCol_Global.ToString("N1")
            khTB.Text = "-"
            Esito.Mostra(EsitoLBL, NrmcdCCol_Global >= NsdCol_Global)
        End If

        romatTB.Text = romat_Global.ToString("N4")
        kmatTB.Text = kmat_Global.ToString("N4")
        epsudridTB.Text = epsudrid_Global.ToString("N5")
        flTB.Text = fl_Global.ToString("N3")
        fleffTB.Text = fleff_Global.ToString("N3")
        kTB.Text = k_Global.ToString("N2")
        fmcdTB.Text = fmcd_Global.ToString("N3")
    End Sub

End Class
