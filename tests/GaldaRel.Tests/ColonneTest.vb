Imports GaldaRel.My
Imports GaldaRel.VariabiliGlobali

''' <summary>The columns window (MFColonne) and its dialogs, driven through the program's own forms.</summary>
<TestFixture>
Public Class ColonneTest
    ''' <summary>
    ''' Every test works on the program's default MFColonne instance, so state left by one test is
    ''' seen by the next unless Apri and Esci reset it.
    ''' </summary>
    Private ReadOnly Property Finestra As MFColonne
        Get
            Return MyProject.Forms.MFColonne
        End Get
    End Property

    ''' <summary>
    ''' New comes after Show and clears fields, results and captions (see NuovoSvuotaLaFinestra), so
    ''' each test starts from an empty window.
    ''' </summary>
    <SetUp>
    Public Sub Apri()
        Finestra.Show()
        Finestra.NuovToolStripMenuItem.PerformClick()
    End Sub

    <TearDown>
    Public Sub Esci()
        ' Exit runs through Clicca so any modal window it opens is answered; exit also shows the
        ' splash, which is closed here.
        Clicca(Sub() Finestra.EsciToolStripMenuItem.PerformClick())
        MyProject.Forms.SplashForm.Close()
    End Sub

    <Test>
    Public Sub Colonna1CircolareCalcolataAMano()
        ' Loads the sample circular column; ConfBT then runs the confinement check and fills the
        ' shared globals asserted below.
        Finestra.PannelloN1ToolStripMenuItem.PerformClick()
        Finestra.ConfBT.PerformClick()

        ' Nrmd = Am·fmd = 125664·4.17; ρ = 4·tmat/D = 0.3, εu,rid capped at 0.004,
        ' fl = 2·tf·Ef·εu,rid/D = 0.2160, fmcd = fmd·(1 + w/10·√(fl/fmd)) = 5.7835.
        Assert.That(oRettSez, [Is].False)
        ' Worked: 125664 mm² · 4.17 N/mm² = 524019 N, shown in kN; the confined capacity keeps the
        ' same ratio, 726.78/524.019 = 5.7835/4.17 ≈ 1.387.
        Assert.That(NRmdCCol_Global, [Is].EqualTo(524.019).Within(0.001))
        Assert.That(romat_Global, [Is].EqualTo(0.3).Within(0.000001))
        Assert.That(epsudrid_Global, [Is].EqualTo(0.004))
        Assert.That(fl_Global, [Is].EqualTo(0.21603).Within(0.00001))
        Assert.That(fmcd_Global, [Is].EqualTo(5.7835).Within(0.0001))
        Assert.That(NrmcdCCol_Global, [Is].EqualTo(726.78).Within(0.01))
        ' A capacity of 726.78 kN against the 600 kN demand shown in the details test gives the
        ' conforming verdict and enables the report button.
        Assert.That(Finestra.ConfLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        Assert.That(Finestra.GenRelazioneBT.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub Colonna2RettangolareCalcolataAMano()
        ' Loads the sample square column, 250 × 250 mm with a 30 mm corner radius, the values the
        ' save test writes to file.
        Finestra.ColonnaN2ToolStripMenuItem.PerformClick()
        Finestra.ConfBT.PerformClick()

        ' kh = 1 − ((b − 2rc)² + (h − 2rc)²)/(3·Am) = 0.6149, ρ = 4·15/D, fleff = kh·fl.
        Assert.That(oRettSez, [Is].True)
        ' Worked: Am = 250² = 62500 mm², times 2.67 N/mm² gives 166875 N = 166.875 kN.
        Assert.That(NrmdCol_Global, [Is].EqualTo(166.875).Within(0.001))
        ' kh = 1 − 2·(250 − 60)²/(3·62500) = 1 − 72200/187500 = 0.614933.
        Assert.That(kh_Global, [Is].EqualTo(0.614933).Within(0.000001))
        ' D is the 354 mm diagonal of the 250 mm square, so 60/354 = 0.169492.
        Assert.That(romat_Global, [Is].EqualTo(0.169492).Within(0.000001))
        Assert.That(fleff_Global, [Is].EqualTo(0.150107).Within(0.000001))
        Assert.That(NrmcdCol_Global, [Is].EqualTo(238.10).Within(0.01))
        Assert.That(Finestra.ConfLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
    End Sub

    <Test>
    Public Sub DettagliMostranoIlConfinamento()
        Finestra.PannelloN1ToolStripMenuItem.PerformClick()
        Finestra.ConfBT.PerformClick()
        ' The details window reads the results of the check just run, so ConfBT must be clicked
        ' first.
        Finestra.DetailsConfBT.PerformClick()

        Dim dettagli = MyProject.Forms.DettagliConfinamentoColonna
        ' Values use the comma separator, one decimal for forces and three for fmcd; kh shows "-"
        ' for this circular section.
        Assert.That({dettagli.NsdTB.Text, dettagli.NrmcdTB.Text, dettagli.NrmdTB.Text, dettagli.khTB.Text, dettagli.fmcdTB.Text},
                    [Is].EqualTo({"600,0", "726,8", "524,0", "-", "5,784"}))
        Assert.That(dettagli.EsitoLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        Assert.That(dettagli.EsitoLBL.ForeColor, [Is].EqualTo(Drawing.Color.Green))
        dettagli.Close()
    End Sub

    <Test>
    Public Sub DiagonaleEAreaSeguonoLaSezione()
        Finestra.TipModBTX.PerformClick()
        Dim muratura = MyProject.Forms.TMColonne
        muratura.hColTB.Text = "300"
        muratura.bColTB.Text = "400"
        ' Diagonal √(300² + 400²) = 500 and area 300·400 = 120000, printed with a dot as thousands
        ' separator.
        Assert.That({muratura.DColTB.Text, muratura.AmColTB.Text}, [Is].EqualTo({"500", "120.000"}))

        ' Choosing the circular section shows the diameter and hides the width; π·(200/2)² =
        ' 31415.9 is shown as 31.416.
        muratura.FoamSezTB.SelectedItem = "Circular"
        muratura.DiamColTB.Text = "200"
        Assert.That(muratura.AmCircTB.Text, [Is].EqualTo("31.416"))
        Assert.That(muratura.DiamColTB.Visible And Not muratura.bColTB.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub RaggioDelloSpigoloSottoI20mmRifiutato()
        Finestra.TipModBTX.PerformClick()
        Dim muratura = MyProject.Forms.TMColonne
        muratura.rcColTB.Text = "15"
        ' The radius is checked on ValidateChildren, not while typing; Clicca answers the warning
        ' box.
        Dim messaggi = Clicca(Sub() muratura.ValidateChildren())
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: El radio de redondeo de las esquinas no puede ser inferior a 20 mm."}))
        ' The rejected radius is cleared, and 20 mm then passes with no message, so the limit is
        ' inclusive.
        Assert.That(muratura.rcColTB.Text, [Is].Empty)

        muratura.rcColTB.Text = "20"
        Assert.That(Clicca(Sub() muratura.ValidateChildren()), [Is].Empty)
    End Sub

    <Test>
    Public Sub CampoVuotoAvvisaEVerificaSenzaDatiAvvisa()
        Dim prima = Clicca(Sub() Finestra.ConfBT.PerformClick())
        Assert.That(prima, [Is].EqualTo({"ATENCIÓN: Introduzca primero las características de la mampostería y el refuerzo."}))

        ' The masonry saved, the reinforcement not chosen: the check still warns.
        Finestra.PannelloN1ToolStripMenuItem.PerformClick()
        MyProject.Forms.TRColonneC.Close()
        Assert.That(Clicca(Sub() Finestra.ConfBT.PerformClick()), [Is].EqualTo(prima))
        Assert.That(Finestra.ConfLBL.Visible, [Is].False)

        Finestra.SelezionaMuraturaToolStripMenuItem.PerformClick()
        Dim muratura = MyProject.Forms.TMColonne
        muratura.DiamColTB.Text = ""
        ' An empty field warns and moves the focus to it, so the user lands on the blank.
        Dim messaggi = Clicca(Sub() muratura.SaveTipMurBT.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: Completa los espacios en blanco."}))
        Assert.That(muratura.ActiveControl, [Is].SameAs(muratura.DiamColTB))
        ' A single space gets past the blank check but fails the save, giving the second,
        ' different warning.
        muratura.DiamColTB.Text = " "
        Dim errore = Clicca(Sub() muratura.SaveTipMurBT.PerformClick())
        Assert.That(errore, [Is].EqualTo({"ATENCIÓN: No se pueden guardar los datos. Compruebe los datos de entrada."}))

        Dim rinforzo = MyProject.Forms.TRColonneC
        Finestra.SelRinfBT.PerformClick()
        rinforzo.tmatTB.Text = ""
        Assert.That(Clicca(Sub() rinforzo.SaveEditRinfBT.PerformClick()), [Is].EqualTo({"ATENCIÓN: Completa los espacios en blanco."}))
        ' With nsTB at 40000 and tmatTB at 30 the save fails with the same data warning, and the
        ' main window keeps its unselected caption.
        rinforzo.nsTB.Text = "40000"
        rinforzo.tmatTB.Text = "30"
        Assert.That(Clicca(Sub() rinforzo.SaveEditRinfBT.PerformClick()), [Is].EqualTo(errore))
        Assert.That(Finestra.SelRinfBT.Text, [Is].EqualTo("Selecciona..."))

        ' Exit closes the reinforcement window too.
        Clicca(Sub() Finestra.EsciToolStripMenuItem.PerformClick())
        Assert.That(rinforzo.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub MuraturaInItalianoConIlPuntoDecimale()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' lang and the thread culture are shared by all tests, which expect Spanish texts and
        ' comma decimals, so both are restored in Finally.
        lang = "it-IT"
        ' en-US uses a point as decimal separator, so the value must still be written and read
        ' back with it.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim parete = MyProject.Forms.TipologiaMuratura
        Dim colonna = MyProject.Forms.TMColonne
        Try
            parete.Show()
            colonna.Show()
            Assert.That(parete.MatCB.Items, [Is].EqualTo({"Tufo", "Mattoni", "Macco"}))
            Assert.That(colonna.MatCB.Items, [Is].EqualTo({"Tufo", "Mattoni", "Macco"}))
            ' LC1 gives FC 1.35, written and read back with the decimal point.
            Assert.That(FCCol_Global, [Is].EqualTo(1.35))
        Finally
            parete.Close()
            colonna.Close()
            lang = "es-ES"
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Test>
    Public Sub SalvaConNomeEApriRipristinanoOgniCampo()
        Finestra.ColonnaN2ToolStripMenuItem.PerformClick()
        ' A unique name in the temp folder keeps runs apart; the file is deleted at the end of the
        ' test.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".velvodor")
        Clicca(Sub() Finestra.SalvaConNomeToolStripMenuItem.PerformClick(), ScegliFile(file))
        ' Saving writes one value per line in the dialogs' order, numbers in the comma format and
        ' an empty line for each blank field.
        Assert.That(IO.File.ReadAllLines(file), [Is].EqualTo({"NC2", "2,67", "0,06", "1250", "416,67", "18", "Rectangular", "3000", "250", "",
                                                            "250", "", "354", "62500", "30", "200",
                                                            "Vidrio", "VELVODOR MESH GLASS 320", "1", "30"}))

        ' New clears the window before Open, so the values asserted below come from the file
        ' alone.
        Finestra.NuovToolStripMenuItem.PerformClick()
        Clicca(Sub() Finestra.ApriToolStripMenuItem.PerformClick(), ScegliFile(file))

        Dim muratura = MyProject.Forms.TMColonne
        Assert.That({muratura.LvlConCB.SelectedItem, muratura.G_TB.Text, muratura.FoamSezTB.SelectedItem, muratura.hColTB.Text,
                     muratura.AmColTB.Text, muratura.rcColTB.Text, muratura.NsdTB.Text},
                    [Is].EqualTo({"NC2", "416,67", "Rectangular", "250", "62500", "30", "200"}))
        Assert.That({MyProject.Forms.TRColonneC.nsTB.Text, MyProject.Forms.TRColonneC.tmatTB.Text}, [Is].EqualTo({"1", "30"}))
        Assert.That({GCol_Global, AmCol_Global, rcCol_Global, NsdCol_Global, tmat_Global}, [Is].EqualTo({416.67, 62500, 30, 200, 30}))
        Assert.That({Finestra.TipModBTX.Text, Finestra.SelRinfBT.Text}, [Is].EqualTo({"Editar", "Editar"}))

        ' The exclusive FileStream makes the rewrite fail; SovrascriviFile answers both the file
        ' dialog and the replace question, so the failure warning is the last message.
        Using bloccato As New IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
            Dim messaggi = Clicca(Sub() Finestra.SalvaConNomeToolStripMenuItem.PerformClick(), SovrascriviFile(file))
            Assert.That(messaggi.Last(), [Is].EqualTo("ATENCIÓN: No se puede guardar el archivo."))
        End Using
        IO.File.Delete(file)
    End Sub

    <Test>
    Public Sub NuovoSvuotaLaFinestra()
        Finestra.PannelloN1ToolStripMenuItem.PerformClick()
        Finestra.ConfBT.PerformClick()
        Finestra.NuovToolStripMenuItem.PerformClick()

        ' New after a completed check clears the input boxes and hides the verdict and details
        ' button.
        Assert.That({Finestra.ResCompTB.Text, Finestra.PeSpecTB.Text, Finestra.ProdTB.Text, Finestra.AnTB.Text}, [Is].All.Empty)
        Assert.That({Finestra.TipModBTX.Text, Finestra.SelRinfBT.Text}, [Is].EqualTo({"Set...", "Selecciona..."}))
        Assert.That(Finestra.ConfLBL.Visible Or Finestra.DetailsConfBT.Visible, [Is].False)
    End Sub
End Class
