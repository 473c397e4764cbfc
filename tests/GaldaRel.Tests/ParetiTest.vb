Imports GaldaRel.My
Imports GaldaRel.VariabiliGlobali

''' <summary>The walls window (MainForm) and its dialogs, driven through the program's own forms.</summary>
<TestFixture>
Public Class ParetiTest
    ''' <summary>
    ''' The walls window is the program's default MainForm instance, shared by every test; Apri and
    ''' Esci reset it around each one.
    ''' </summary>
    Private ReadOnly Property Finestra As MainForm
        Get
            Return MyProject.Forms.MainForm
        End Get
    End Property

    <SetUp>
    Public Sub Apri()
        ' New after Show gives each test empty fields, hidden verdicts and unset dialogs.
        Finestra.Show()
        Finestra.NuovToolStripMenuItem.PerformClick()
    End Sub

    <TearDown>
    Public Sub Esci()
        ' Exit is answered through Clicca and brings back the splash, which is closed here.
        Clicca(Sub() Finestra.EsciToolStripMenuItem.PerformClick())
        MyProject.Forms.SplashForm.Close()
    End Sub

    ''' <summary>
    ''' Loads the sample wall whose values the save test lists: fm 2, tw 400, Lw 1000, Ned 60, Nsd
    ''' 110 at the top and 290 at the base, df 1350.
    ''' </summary>
    Private Sub Esempio()
        Finestra.PannelloN1ToolStripMenuItem.PerformClick()
    End Sub

    <Test>
    Public Sub EsempioDaLeTreVerificheCalcolateAMano()
        Esempio()
        ' The three checks run in turn, each filling its own globals and verdict label.
        Finestra.TaglioBT.PerformClick()
        Finestra.VerPF.PerformClick()
        Finestra.RibBT.PerformClick()

        ' Shear: tau0·Lw·tw·√(1 + σ0/(1.5·tau0)) = 54.87 kN, mesh 29.80 kN, crushing 0.25·fm·tw·df = 270 kN.
        Assert.That(Vt_Global, [Is].EqualTo(54.869).Within(0.001))
        Assert.That(Vtf_Global, [Is].EqualTo(29.802).Within(0.001))
        ' Crushing worked: 0.25 · 2 · 400 · 1350 = 270000 N = 270 kN.
        Assert.That(Vtc_Global, [Is].EqualTo(270).Within(0.001))
        ' 84.670 matches Vt + Vtf = 54.869 + 29.802 within the tolerance, lies below the 270 kN
        ' crushing limit and is set against Ved 25 kN.
        Assert.That(Vtr_Global, [Is].EqualTo(84.670).Within(0.001))
        Assert.That(Finestra.TaglioLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        ' Combined bending: yn0 = 2N/(tw·fm)·εm/(2εm − εk) = 87.5 mm; Mrd = 60.15 kNm against Med 60.
        Assert.That(yn0_Global, [Is].EqualTo(87.5).Within(0.001))
        ' 2·60000/(400·2) = 150 mm before the strain factor, which therefore equals 87.5/150 ≈
        ' 0.583.
        Assert.That(Mrd0_Global, [Is].EqualTo(27.729).Within(0.001))
        ' 60.154 kNm is only just above Med 60, so small changes to the formulas flip this
        ' verdict.
        Assert.That(Mrd_Global, [Is].EqualTo(60.154).Within(0.001))
        Assert.That(Finestra.PFLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        ' Overturning: M0 = N·tw/2, mesh area tf·Lw = 59.7 mm². When the mesh reaches its strain
        ' limit the masonry force balances N and the mesh force: Fm2 = 290 + 43.21 kN.
        Assert.That(M0dtop_Global, [Is].EqualTo(22).Within(0.001))
        Assert.That(M0dbase_Global, [Is].EqualTo(58).Within(0.001))
        Assert.That({yn1_global, M1d_global, Mrd1_global}, [Is].EqualTo({260.677, 37.780, 47.890}).Within(0.001))
        Assert.That(em1_global, [Is].EqualTo(0.0074841).Within(0.0000001))
        Assert.That({yn2_global, M2d_global, Mrd2_global}, [Is].EqualTo({280.005, 42.628, 50.314}).Within(0.001))
        Assert.That(em2_global, [Is].EqualTo(0.0014999).Within(0.0000001))
        Assert.That(Mrdtop_Global, [Is].EqualTo(30.499).Within(0.001))
        ' The base resistance equals the second case, Mrd2 = 50.314.
        Assert.That(Mrdbase_Global, [Is].EqualTo(50.314).Within(0.001))
        Assert.That(Vrdmtop_Global, [Is].EqualTo(56.084).Within(0.001))
        ' Set against Vsd 27 kN, shown as Vsd2 in the details window.
        Assert.That(Vrdmbase_Global, [Is].EqualTo(106.775).Within(0.001))
        Assert.That(Finestra.RibSemLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        ' FC 1.0 follows from the sample's NC3 knowledge level; NC2 gives 1.20, as
        ' DatiDellaMuraturaVannoAllaFinestra shows.
        Assert.That(FC_Global, [Is].EqualTo(1.0))
        Assert.That(Finestra.GenRelazioneBT.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub CarichiAltiPassanoAllAltroRamo()
        Esempio()
        ' The sample masonry is edited and saved before the checks run again, since they read the
        ' saved globals.
        Finestra.TipModBTX.PerformClick()
        Dim muratura = MyProject.Forms.TipologiaMuratura
        ' Only Ned and the top axial load change; every other value stays the sample's.
        muratura.NedTB.Text = "500"
        muratura.NsdtopTB.Text = "290"
        muratura.SaveTipMurBT.PerformClick()
        Finestra.VerPF.PerformClick()
        Finestra.RibBT.PerformClick()

        ' Ned 500 kN keeps the mesh strain under tau_dt; the two branches meet at tau_dt, 111.64 kNm.
        Assert.That(Mrd_Global, [Is].EqualTo(104.231).Within(0.001))
        ' The base's axial load at the top too: the top takes the mesh-tension case, as the base does.
        Assert.That({Mrdtop_Global, Vrdmtop_Global}, [Is].EqualTo({50.314, 106.775}).Within(0.001))
    End Sub

    <Test>
    Public Sub FinestreDiDettaglioMostranoIRisultati()
        Esempio()
        Finestra.TaglioBT.PerformClick()
        Finestra.VerPF.PerformClick()
        Finestra.RibBT.PerformClick()

        ' Each details button opens its window filled from the results just computed, rounded to
        ' one decimal with a comma.
        Finestra.DetailsTaglioBT.PerformClick()
        Dim taglio = MyProject.Forms.DettagliTaglio
        Assert.That({taglio.VedTB.Text, taglio.VtrTB.Text, taglio.VtTB.Text, taglio.VtfTB.Text, taglio.VtcTB.Text},
                    [Is].EqualTo({"25,0", "84,7", "54,9", "29,8", "270,0"}))
        Assert.That(taglio.EsitoLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        Assert.That(taglio.EsitoLBL.ForeColor, [Is].EqualTo(Drawing.Color.Green))

        Finestra.DetailsPF.PerformClick()
        Dim pf = MyProject.Forms.DettagliPressoFlessione
        Assert.That({pf.MedTB.Text, pf.MrdTB.Text, pf.yn0TB.Text, pf.Mrd0TB.Text}, [Is].EqualTo({"60,0", "60,2", "87,5", "27,7"}))
        Assert.That(pf.EsitoLBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))

        Finestra.DetailsRibBT.PerformClick()
        Dim rib = MyProject.Forms.DettagliRibaltamento
        ' Vsd 27 against the base resistance 106.8 gives the green verdict.
        Assert.That({rib.VrdmbaseTB.Text, rib.Vsd2TB.Text}, [Is].EqualTo({"106,8", "27,0"}))
        Assert.That(rib.VRBASELBL.Text, [Is].EqualTo("VERIFICACIÓN CONFORME"))
        Assert.That(rib.VRBASELBL.ForeColor, [Is].EqualTo(Drawing.Color.Green))
        ' The detail windows are default instances, closed so they do not stay open into later
        ' tests.
        For Each f As Form In {taglio, pf, rib}
            f.Close()
        Next
    End Sub

    <Test>
    Public Sub VerificaSenzaDatiAvvisa()
        ' Both clicks run inside one Clicca, so the two warnings come back in click order.
        Dim messaggi = Clicca(Sub()
                                  Finestra.TaglioBT.PerformClick()
                                  Finestra.VerPF.PerformClick()
                              End Sub)
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: Introduzca primero las características de la mampostería y el refuerzo.",
                                            "ATENCIÓN: Introduzca primero las características de la mampostería y el refuerzo."}))
        ' Neither verdict label appears when the check stops at the warning.
        Assert.That(Finestra.TaglioLBL.Visible Or Finestra.PFLBL.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub CampoVuotoDellaMuraturaAvvisaEPrendeIlFuoco()
        Esempio()
        Finestra.TipModBTX.PerformClick()
        Dim muratura = MyProject.Forms.TipologiaMuratura
        ' An empty field warns, takes the focus and keeps the dialog open.
        muratura.AltezzPannTB.Text = ""
        Dim messaggi = Clicca(Sub() muratura.SaveTipMurBT.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: Completa los espacios en blanco."}))
        Assert.That(muratura.ActiveControl, [Is].SameAs(muratura.AltezzPannTB))
        Assert.That(muratura.Visible, [Is].True)

        ' A space does not count as blank, so it passes that check and fails the save with the
        ' data warning instead.
        muratura.AltezzPannTB.Text = " "
        messaggi = Clicca(Sub() muratura.SaveTipMurBT.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: No se pueden guardar los datos. Compruebe los datos de entrada."}))
        Assert.That(muratura.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub DatiDellaMuraturaVannoAllaFinestra()
        Finestra.SelezionaMuraturaToolStripMenuItem.PerformClick()
        Dim muratura = MyProject.Forms.TipologiaMuratura
        ' Choosing NC2 sets FC to 1.20 at once, before any save.
        muratura.LvlConCB.SelectedItem = "NC2"
        Assert.That(muratura.FC_TB.Text, [Is].EqualTo("1,20"))
        ' valori and campi pair by index, so both arrays must keep the same length and order.
        Dim valori = {"2,5", "0,1", "1500", "500", "18", "300", "2000", "3000", "50", "20", "30", "40", "60", "10", "12", "15"}
        Dim campi = {muratura.fdTB, muratura.tauTB, muratura.EM_TB, muratura.G_TB, muratura.w_TB, muratura.SpessPannTB,
                     muratura.AltezzPannTB, muratura.LungPannTB, muratura.NedTB, muratura.VedTB, muratura.MedTB,
                     muratura.NsdtopTB, muratura.NsdbaseTB, muratura.MsdtopTB, muratura.MsdbaseTB, muratura.VsdTB}
        For i = 0 To campi.Length - 1
            campi(i).Text = valori(i)
        Next
        ' A valid save hides the dialog, copies the values into the globals and the main window,
        ' and enables the reinforcement menu.
        muratura.SaveTipMurBT.PerformClick()

        Assert.That(muratura.Visible, [Is].False)
        ' Texts typed with commas come back as doubles; VsdTB, the last field, feeds VsdRib_Global
        ' with 15.
        Assert.That({fm_Global, tau0_Global, tw_Global, Hw_Global, Lw_Global, VsdRib_Global, FC_Global},
                    [Is].EqualTo({2.5, 0.1, 300, 2000, 3000, 15, 1.2}))
        ' ResCompTB shows fm with two decimals.
        Assert.That(Finestra.ResCompTB.Text, [Is].EqualTo("2,50"))
        Assert.That(Finestra.TipModBTX.Text, [Is].EqualTo("Editar"))
        Assert.That(Finestra.CaratteristicheRinforzoToolStripMenuItem.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub RinforzoDaMuraturaEProdottoEdEtaDallEsposizione()
        Finestra.TipModBTX.PerformClick()
        MyProject.Forms.TipologiaMuratura.MatCB.SelectedItem = "Ladrillos"
        Finestra.SelRinfBT.PerformClick()
        Dim rinforzo = MyProject.Forms.TipologiaRinforzo
        rinforzo.MatRCB.SelectedItem = "Acero"

        Assert.That(rinforzo.ProdCB.SelectedItem, [Is].EqualTo("VELVODOR STEEL 750"))
        Assert.That({rinforzo.DMagliaTB.Text, rinforzo.AnTB.Text, rinforzo.fTTB.Text, rinforzo.EfTB.Text, rinforzo.epsuTB.Text, rinforzo.tfTB.Text},
                    [Is].EqualTo({"3x2", "82,8", "1556,48", "277090", "0,014", "0,083"}))

        ' With nsTB, TB_nsRete and dfTB still blank, saving only warns.
        Dim messaggi = Clicca(Sub() rinforzo.SaveEditRinfBT.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: Completa los espacios en blanco."}))

        rinforzo.nsTB.Text = "40000"
        rinforzo.TB_nsRete.Text = "1"
        rinforzo.dfTB.Text = "250"
        ' nsTB at 40000 fails the save and nothing reaches the main window, whose product box
        ' stays empty.
        messaggi = Clicca(Sub() rinforzo.SaveEditRinfBT.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({"ATENCIÓN: No se pueden guardar los datos. Compruebe los datos de entrada."}))
        Assert.That({Finestra.ProdTB.Text, Finestra.SelRinfBT.Text}, [Is].EqualTo({"", "Seleccionar..."}))

        rinforzo.nsTB.Text = "2"
        ' The exposure choice sets eta; Esternos gives 0.8.
        rinforzo.EsposCB.SelectedItem = "Esternos"
        rinforzo.SaveEditRinfBT.PerformClick()

        Assert.That(eta_Global, [Is].EqualTo(0.8))
        ' nl_Global takes the nsTB count, 2.
        Assert.That({fT_Global, Ef_Global, nl_Global, df_Global}, [Is].EqualTo({1556.48, 277090, 2, 250}))
        Assert.That(Finestra.ProdTB.Text, [Is].EqualTo("VELVODOR STEEL 750"))
        Assert.That(Finestra.SelRinfBT.Text, [Is].EqualTo("Editar"))

        ' Labels have no PerformClick, so Clic raises OnClick directly to open the df help window.
        Clic(rinforzo.Label28)
        Assert.That(MyProject.Forms.Infodf.TestoLBL.Text, Does.StartWith("df: altura útil de la sección, en mm"))
        MyProject.Forms.Infodf.Close()
    End Sub

    <Test>
    Public Sub EtichetteInfoApronoLaGeometria()
        Finestra.TipModBTX.PerformClick()
        ' The info label next to the height field opens the geometry help.
        Clic(MyProject.Forms.TipologiaMuratura.InfoAltezz)
        Dim info = MyProject.Forms.InfoGeCTaglio
        Assert.That(info.Visible, [Is].True)
        Assert.That(info.TestoLBL.Text, Does.Contain("Hw: altura del panel de mampostería, en mm."))
        info.Close()
    End Sub

    <Test>
    Public Sub SalvaConNomeEApriRipristinanoOgniCampo()
        Esempio()
        ' Temp file with a unique name, deleted once the test ends.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".velvodor")
        Clicca(Sub() Finestra.SalvaConNomeToolStripMenuItem.PerformClick(), ScegliFile(file))
        ' One value per line: the masonry fields in dialog order, then material, product, nsTB,
        ' TB_nsRete and df.
        Assert.That(IO.File.ReadAllLines(file), [Is].EqualTo({"NC3", "2", "0,096", "2000", "1200", "18", "400", "1000", "1000", "60",
                                                            "25", "60", "110", "290", "22,3", "33,2", "27",
                                                            "Vidrio", "VELVODOR MESH GLASS 320", "2", "1", "1350"}))

        ' New, then Open, so the values asserted come only from the file.
        Finestra.NuovToolStripMenuItem.PerformClick()
        Clicca(Sub() Finestra.ApriToolStripMenuItem.PerformClick(), ScegliFile(file))

        Dim muratura = MyProject.Forms.TipologiaMuratura
        Dim rinforzo = MyProject.Forms.TipologiaRinforzo
        Assert.That({muratura.LvlConCB.SelectedItem, muratura.fdTB.Text, muratura.LungPannTB.Text, muratura.MsdbaseTB.Text, muratura.VsdTB.Text},
                    [Is].EqualTo({"NC3", "2", "1000", "33,2", "27"}))
        Assert.That({rinforzo.MatRCB.SelectedItem, rinforzo.ProdCB.SelectedItem, rinforzo.nsTB.Text, rinforzo.TB_nsRete.Text, rinforzo.dfTB.Text},
                    [Is].EqualTo({"Vidrio", "VELVODOR MESH GLASS 320", "2", "1", "1350"}))
        Assert.That({Msdbase_Global, VsdRib_Global, df_Global, nsrete_Global}, [Is].EqualTo({33.2, 27, 1350, 1}))
        Assert.That({Finestra.TipModBTX.Text, Finestra.SelRinfBT.Text}, [Is].EqualTo({"Editar", "Editar"}))

        ' The exclusive FileStream blocks the rewrite, so after the file dialog and the replace
        ' question are answered the save ends on the failure warning.
        Using bloccato As New IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
            Dim messaggi = Clicca(Sub() Finestra.SalvaConNomeToolStripMenuItem.PerformClick(), SovrascriviFile(file))
            Assert.That(messaggi.Last(), [Is].EqualTo("ATENCIÓN: No se puede guardar el archivo."))
        End Using
        IO.File.Delete(file)
    End Sub

    <Test>
    Public Sub NuovoSvuotaLaFinestra()
        Esempio()
        ' A check is run first so that New has a visible verdict to hide.
        Finestra.TaglioBT.PerformClick()
        Finestra.NuovToolStripMenuItem.PerformClick()

        Assert.That({Finestra.ResCompTB.Text, Finestra.PeSpecTB.Text, Finestra.ProdTB.Text, Finestra.EfTB.Text, Finestra.DMagliaTB.Text},
                    [Is].All.Empty)
        ' This window's reset captions are "Set.." and "Seleccionar...", not the columns window's
        ' texts.
        Assert.That({Finestra.TipModBTX.Text, Finestra.SelRinfBT.Text}, [Is].EqualTo({"Set..", "Seleccionar..."}))
        Assert.That(Finestra.TaglioLBL.Visible Or Finestra.DetailsTaglioBT.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub EsciTornaAllaSchermataIniziale()
        ' Exit hides the walls window, without ending the program, and shows the splash again.
        Clicca(Sub() Finestra.EsciToolStripMenuItem.PerformClick())
        Assert.That(Finestra.Visible, [Is].False)
        Assert.That(MyProject.Forms.SplashForm.Visible, [Is].True)

        ' Back in through the walls button, the dialogs still save.
        MyProject.Forms.SplashForm.ParBT.PerformClick()
        Esempio()
        Assert.That(Finestra.Visible, [Is].True)
        Assert.That(Finestra.SelRinfBT.Text, [Is].EqualTo("Editar"))
    End Sub

    <Test>
    Public Sub FiltroDeiDecimali()
        Dim casella As New TextBox
        ' tasto feeds one key to chkSepDec.pv with casella as the target and reports the key as
        ' passed on or discarded.
        Dim tasto = Function(c As Char)
                        Dim e As New KeyPressEventArgs(c)
                        chkSepDec.pv(e, casella)
                        Return If(e.Handled, "scartato", e.KeyChar.ToString())
                    End Function
        ' On an empty box digits and backspace pass, a point is turned into the comma separator,
        ' and letters are discarded.
        Assert.That({tasto("7"c), tasto(ChrW(8)), tasto("."c), tasto("a"c)}, [Is].EqualTo({"7", ChrW(8).ToString(), ",", "scartato"}))
        ' Once the text holds a comma, any further separator, typed as comma or point, is
        ' discarded, so a number gets at most one.
        casella.Text = "2,5"
        Assert.That({tasto(","c), tasto("."c)}, [Is].EqualTo({"scartato", "scartato"}))
    End Sub
End Class
