' Runs an overturning check on a reinforced masonry wall panel and handles the form's menu and
' button events around it. RibBT_Click reads geometry, loads and material data from shared
' globals. At the base and at the top it computes the resisting moment for a masonry-crushing mode
' and for a reinforcement-tension mode, then picks one mode per section and derives a shear
' resistance from it. It writes the results back to globals and shows a pass/fail label. The
' new-project handler clears the inputs and resets the selection captions, and the save handler
' writes the selected masonry and reinforcement data to a text file only while both captions show
' the edit text.
Imports DevComponents.DotNetBar
Imports System.IO
Imports System.Globalization

Partial Public Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Gestione eventi richiesta verifica a ribaltamento
    ''' </summary>
    Private Sub RibBT_Click(sender As Object, e As EventArgs) Handles RibBT.Click

        'Calcolo momento resistente, taglio resistente, verifica excursion
        Dim esitoOK, esitoKO As String

        Try

            'Controllo lingua e definisco risultato check strutturale positivo
            If lang = "it-IT" Then
                esitoOK = "VERIFICA SODDISFATTA"
                esitoKO = "VERIFICA NON SODDISFATTA"
            ElseIf lang = "en-EN" Then
                esitoOK = "VERIFICATION SATISFIED"
                esitoKO = "VERIFICATION NOT SATISFIED"
            ElseIf lang = "es-ES" Then
                esitoOK = "VERIFICACIÓN CONFORME"
                esitoKO = "VERIFICACIÓN NO CONFORME"
            End If

            'Caricamento dati da variabili globali
            Dim fm, eta, alfaw, eps, Ef, Nsdtop, Nsdbase, M0Rtop, M0Rbase As Double
            Dim tw, Hw, Lw, w, Aa, nsRete, Af, ma, nmax As Double
            Dim gammaF, epsfk, epsfd As Double
            Dim yn1, Fm1, FF1, Mld1, Mrd1 As Double
            Dim yn2, Fm2, FF2, Mld2, Mrd2 As Double
            Dim yn1top, Fm1top, FF1top, Mld1top, Mrd1top, epsm1top As Double
            Dim yn2top, Fm2top, FF2top, Mld2top, Mrd2top, epsm2top As Double
            Dim yntop, ynbase, Fmtop, Fmbase, Mldtop, Mldbase, Mrdtop, Mrdbase As Double
            Dim rad3, kb, gammaFD, fmm, FFDD, EPSFFDD, Nmezz, Vmax, Mmax As Double
            Dim FmRif As Double
            '
            tw = tw_Global / 1000                                 'Caricamento grandezze in metri anziché millimetri
            Hw = Hw_Global / 1000
            Lw = Lw_Global / 1000
            w = w_Global
            '
            Aa = (tf_Global * nsRete_Global)                      'Calcolo area acciaio
            nsRete = nsRete_Global
            Nsdtop = Nsdtop_Global
            Nsdbase = Nsdbase_Global
            '

            'Parametri calcolo
            fm = fm_Global
            eps = 0.0035
            eta = 0.85
            alfaw = 0.7
            '
            ma = (Lw * tw * Hw * w / 9.81 * 1000)               'Calcolo massa adimensionata
            ' Moment of the axial load acting at half the thickness: with tw = 0.3 m and Nsdtop =
            ' 100, tw*1000/2 = 150 and 100*150/1000 = 15. These unreinforced moments are the lower
            ' ends of the averages that give Mrd1, Mrd2 and their top counterparts.
            M0Rtop = Nsdtop * (tw * 1000 / 2) / 1000             'Calcolo momento resistente in sommità
            M0Rbase = Nsdbase * (tw * 1000 / 2) / 1000      'Calcolo momento resistente alla base
            '
            'Calcolo gammaFD e verifiche di crisi per debonding intermedio
            '
            rad3 = Math.Sqrt(3)
            'kb = 0,031+-0,001 risultato ottenuto in modo implicito
            kb = 0.031
            '
            fmm = fm_Global * FC_Global
            ' Because fmm = fm*FC, this reduces to sqrt(3)*kb*fm^2*FC*0.04; FC_Global = 0 gives
            ' 0/0 = NaN here rather than an exception.
            gammaFD = rad3 * kb / FC_Global * fmm ^ 2 * 0.1 / 2.5
            Console.WriteLine("fmm: " & fmm)
            Console.WriteLine("kb: " & kb)
            Console.WriteLine("gammaFD: " & gammaFD)
            '
            FFDD = Math.Sqrt((2 * gammaFD * Ef_Global) / (nsRete_Global * tf_Global))
            EPSFFDD = FFDD / Ef_Global
            Console.WriteLine("ffdd: " & FFDD)
            Console.WriteLine("epsffdd: " & EPSFFDD)
            '
            nmax = ma * 9.81 / 1000
            Nmezz = nmax / 2
            Console.WriteLine("Nmezz: " & Nmezz)
            Console.WriteLine("Vmax: " & Vmax)
            Console.WriteLine("Mmax: " & Mmax)

            'Inizializzazione delle variabili
            Dim bricCR1 As Boolean = False
            Dim bricCR2 As Boolean = False

            Ef = Ef_Global
            fm = fm_Global
            eps = 0.0035
            ' Af is Aa times the wall length in millimetres, so Lw = 4 m gives Af = Aa*4000; every
            ' force formula below uses Af together with lengths in mm.
            Af = Aa * Lw * 1000
            ' Design tensile strain of the reinforcement, capped at 0.004: epsu = 0.005 gives
            ' 0.9*0.005/1.5 = 0.003, while epsu = 0.01 gives 0.006, which is capped to 0.004. It
            ' is both the fixed reinforcement strain in the tension mode and the limit that
            ' selects that mode.
            Dim epstrac As Double = Math.Min(0.9 * epsu_Global / 1.5, 0.004)
            Console.WriteLine("Af: " & Af)
            Console.WriteLine("Ef: " & Ef)

            '
            'Calcolo momento alla base (schiacciamento muratura)

            yn1 = (-(Ef * eps * Af - Nsdbase * 1000) + Math.Sqrt((Ef * eps * Af - Nsdbase * 1000) ^ 2 + 3.4 * fm * 0.7 * Lw * 1000 * Ef * eps * Af * tw * 1000)) / (1.7 * fm * 0.7 * Lw * 1000)
            ' Masonry resultant from a stress block of 0.85*fm acting over 0.7*yn1 across the wall
            ' length; dividing by 1000 brings it back to the units in which Nsd entered the
            ' equilibrium.
            Fm1 = 0.85 * fm * 0.7 * yn1 * Lw * 1000 / 1000
            ' Reinforcement strain follows the linear profile, eps*(tw-yn1)/yn1 with both lengths
            ' in mm, and is then multiplied by Ef and Af.
            FF1 = Ef * (eps / yn1) * (tw * 1000 - yn1) * Af / 1000
            ' Moments about mid-thickness in metres: the masonry resultant sits 0.35*yn1 from the
            ' compressed edge, so its arm is tw/2 - 0.35*yn1/1000, while the reinforcement on the
            ' opposite face has arm tw/2.
            Mld1 = Fm1 * (tw / 2 - 0.7 * yn1 / 2 / 1000) + FF1 * (tw / 2)
            ' The design moment lies halfway between the unreinforced and reinforced values:
            ' M0Rbase = 15 and Mld1 = 45 give 15 + 0.5*30 = 30.
            Mrd1 = M0Rbase + 0.5 * (Mld1 - M0Rbase)
            '
            'Excursion
            Dim epsm1 As Double = epstrac * yn1 / (tw * 1000 - yn1)
            '
            yn1_global = yn1
            M1d_global = Mld1
            Mrd1_global = Mrd1
            em1_global = epsm1
            '
            'Controllo innesco crisi
            If epsm1 > eps Then
                bricCR1 = True
                Console.WriteLine("SCHIACCIAMENTO CLS")
            End If
            Console.WriteLine("yn1: " & yn1)
            Console.WriteLine("Fm1: " & Fm1)
            Console.WriteLine("Ff1: " & FF1)
            Console.WriteLine("Mld1: " & Mld1)
            Console.WriteLine("Mrd1: " & Mrd1)
            Console.WriteLine("epsm1: " & epsm1)
            '
            'Calcolo momento alla base (trazione rinforzo)

            yn2 = (Af * Ef * epstrac + Nsdbase * 1000) / (0.85 * fm * 0.7 * Lw * 1000)
            ' FmRif is the crushing-case masonry force per metre of wall; the compressed depth
            ' scales it from yn1 to yn2.
            FmRif = Fm1 / Lw
            Fm2 = FmRif / yn1 * yn2 * Lw
            FF2 = Af * Ef * epstrac / 1000
            Mld2 = Fm2 * (tw / 2 - 0.7 * (yn2 / 1000) / 2) + FF2 * (tw / 2)
            Mrd2 = M0Rbase + 0.5 * (Mld2 - M0Rbase)
            '
            'Excursion
            Dim epsm2 As Double = eps * (tw * 1000 - yn2) / yn2
            '
            'Variabili globali
            yn2_global = yn2
            M2d_global = Mld2
            Mrd2_global = Mrd2
            em2_global = epsm2
            '
            'Controllo innesco crisi
            If epsm2 > epstrac Then
                bricCR2 = True
                Console.WriteLine("TRAZIONE RETE")
            End If
            Console.WriteLine("yn2: " & yn2)
            Console.WriteLine("Fm2: " & Fm2)
            Console.WriteLine("Ff2: " & FF2)
            Console.WriteLine("Mld2: " & Mld2)
            Console.WriteLine("Mrd2: " & Mrd2)
            Console.WriteLine("epsm2: " & epsm2)
            '
            'Calcolo momento in sommita' (schiacciamento muratura)

            yn1top = (-(Ef * eps * Af - Nsdtop * 1000) + Math.Sqrt((Ef * eps * Af - Nsdtop * 1000) ^ 2 + 3.4 * fm * 0.7 * Lw * 1000 * Ef * eps * Af * tw * 1000)) / (1.7 * fm * 0.7 * Lw * 1000)
            Fm1top = 0.85 * fm * 0.7 * yn1top * Lw * 1000 / 1000

            FF1top = Ef * (eps / yn1top) * (tw * 1000 - yn1top) * Af / 1000
            Mld1top = Fm1top * (tw / 2 - 0.7 * yn1top / 2 / 1000) + FF1top * (tw / 2)
            Mrd1top = M0Rtop + 0.5 * (Mld1top - M0Rtop)

            epsm1top = epstrac * yn1top / (tw * 1000 - yn1top)
            Console.WriteLine("yn1top: " & yn1top)
            Console.WriteLine("Fm1top: " & Fm1top)
            Console.WriteLine("FF1top: " & FF1top)
            Console.WriteLine("Mld1top: " & Mld1top)
            Console.WriteLine("Mrd1top: " & Mrd1top)
            Console.WriteLine("epsm1top: " & epsm1top)
            '
            'Calcolo momento in sommita' (trazione rinforzo)

            yn2top = (Af * Ef * epstrac + Nsdtop * 1000) / (0.85 * fm * 0.7 * Lw * 1000)
            ' Scales the crushing-mode force by yn2top/yn1top, the same as the base formula, where
            ' Lw cancels out.
            Fm2top = Fm1top / yn1top * yn2top
            FF2top = Af * Ef * epstrac / 1000
            Mld2top = Fm2top * (tw / 2 - 0.7 * (yn2top / 1000) / 2) + FF2top * (tw / 2)
            Mrd2top = M0Rtop + 0.5 * (Mld2top - M0Rtop)
            epsm2top = eps * (tw * 1000 - yn2top) / yn2top

            'Controllo crisi
            If epsm2top < epstrac Then
                Mrdtop = Mrd2top
                Fmtop = Fm2top
                yntop = yn2top
                Mldtop = Mld2top
                Console.WriteLine("TRAZIONE RINFORZO - SOMMITA'")
            ElseIf epsm1top < eps Then
                Mrdtop = Mrd1top
                Fmtop = Fm1top
                yntop = yn1top
                Mldtop = Mld1top
                Console.WriteLine("SCHIACCIAMENTO CLS - SOMMITA'")
            End If
            '
            If epsm1 < eps Then
                Mrdbase = Mrd1
                Fmbase = Fm1
                ynbase = yn1
                Mldbase = Mld1
                Console.WriteLine("SCHIACCIAMENTO CLS - BASE")
            ElseIf epsm2 < epstrac Then
                Mrdbase = Mrd2
                Fmbase = Fm2
                ynbase = yn2
                Mldbase = Mld2
                Console.WriteLine("TRAZIONE RINFORZO - BASE")
            End If
            '
            Dim Vrdmtop, Vrdmbase, fvdtop, fvdbase, sigmantop, sigmanbase, gammatau As Double
            Dim tau0k As Double = tau0_Global
            gammatau = 1.5
            'Calcolo sigman(sommità)
            sigmantop = Fmtop / yntop
            fvdtop = (1 / gammatau) * (tau0k + 0.4 * sigmantop)
            Vrdmtop = (yntop) * fvdtop

            'Calcolo sigman(base)
            sigmanbase = Fmbase / ynbase
            '
            fvdbase = (1 / gammatau) * (tau0k + 0.4 * sigmanbase)
            '
            Vrdmbase = (ynbase) * fvdbase

            Console.WriteLine("--- VERIFICA A TAGLIO ---")
            Console.WriteLine("-- In sommità --")
            Console.WriteLine("Fmtop: " & Fmtop)
            Console.WriteLine("yntop: " & yntop)
            Console.WriteLine("sigmantop: " & sigmantop)
            Console.WriteLine("fvdtop: " & fvdtop)
            Console.WriteLine("Vrdmtop: " & Vrdmtop)
            Console.WriteLine("-- Alla base --")
            Console.WriteLine("Fmbase: " & Fmbase)
            Console.WriteLine("ynbase: " & ynbase)
            Console.WriteLine("sigmanbase: " & sigmanbase)
            Console.WriteLine("fvdbase: " & fvdbase)
            Console.WriteLine("Vrdmbase: " & Vrdmbase)


            'Calcolo distacco di estremita'
            'Verifiche di crisi dei rinforzo
            Dim epsLim As Double = eta_Global * epsfk / gammaF

            'Controllo innesco crisi al per distacco estremità rinforzo in sommità
            Dim epsmliv As Double
            Dim Lliv As Double = tw * eps / (eps + epsfd)
            epsmliv = epsLim * (Lliv / (tw - Lliv))
            Dim FmL, TL, M0ld, Mrdliv As Double
            If epsmliv <= eps Then
                FmL = 0.85 * fm * 0.7 * Lliv
                TL = Af * Ef * epsLim
                M0ld = FmL * (tw / 1000 / 2 - 0.7 * (Lliv / 1000) / 2) + TL * (tw / 1000 / 2)
                Mrdliv = M0Rtop + 0.5 * (M0ld - M0Rtop)
            Else
                Console.WriteLine("Crisi per distacco di estremità del rinforzo sempre scongiurata")
            End If

            'Controllo innesco crisi al per distacco estremità rinforzo alla base
            Dim epsmliv2 As Double
            Dim Lliv2 As Double = tw * eps / (eps + epsfd)
            epsmliv2 = epsLim * (Lliv2 / (tw - Lliv2))
            Dim FmL2, TL2, M0ld2, Mrdliv2 As Double
            If epsmliv2 <= eps Then
                FmL2 = 0.85 * fm * 0.7 * Lliv2
                TL2 = Af * Ef * epsLim
                M0ld2 = FmL2 * (tw / 1000 / 2 - 0.7 * (Lliv2 / 1000) / 2) + TL2 * (tw / 1000 / 2)
                Mrdliv2 = M0Rbase + 0.5 * (M0ld2 - M0Rbase)
            Else
                Console.WriteLine("Crisi per distacco di estremità del rinforzo sempre scongiurata")
            End If

            'Variabili globali
            M0dtop_Global = M0Rtop
            M0dbase_Global = M0Rbase
            Mrdtop_Global = Mrdtop
            Mrdbase_Global = Mrdbase
            Vrdmtop_Global = Vrdmtop
            Vrdmbase_Global = Vrdmbase
            Mldtop_Global = Mldtop
            Mldbase_Global = Mldbase

            ' The details and report buttons are enabled only when a run gets this far; an
            ' exception earlier leaves them as they were.
            DetailsRibBT.Visible = True
            GenRelazioneBT.Enabled = True

            'Controllo stato di verifica
            Dim cont As Integer = 0
            If Mrdbase_Global >= Msdbase_Global Then
                cont += 1
            Else
                cont -= 1
            End If
            If Mrdtop_Global >= Msdtop_Global Then
                cont += 1
            Else
                cont -= 1
            End If
            If Vrdmbase_Global >= VsdRib_Global Then
                cont += 1
            Else
                cont -= 1
            End If
            If Vrdmtop_Global >= VsdRib_Global Then
                cont += 1
            Else
                cont -= 1
            End If

            If cont = 4 Then
                ' With an unrecognised lang both texts stay Nothing, which gives an empty label.
                RibSemLBL.Text = esitoOK
                RibSemLBL.ForeColor = Color.Green
                RibSemLBL.Location = New Point(29, 59)
                RibSemLBL.Visible = True
            Else
                RibSemLBL.Text = esitoKO
                RibSemLBL.ForeColor = Color.Red
                RibSemLBL.Location = New Point(13, 59)
                RibSemLBL.Visible = True
            End If

            Console.WriteLine("epsmax: " & epstrac)

        Catch ex As Exception

            ' Double division by zero does not throw, so zero inputs produce Infinity or NaN
            ' results instead of reaching this handler; with an unrecognised lang no message is
            ' shown at all.
            If lang = "it-IT" Then
                MessageBoxEx.Show("Impossibile eseguire la verifica. Controllare i dati immessi.", "ATTENZIONE")
            ElseIf lang = "en-EN" Then
                MessageBoxEx.Show("Unable to perform verification. Check input data.", "ATTENTION")
            ElseIf lang = "es-ES" Then
                MessageBoxEx.Show("No se puede realizar la verificación. Compruebe los datos de entrada.", "ATENCIÓN")
            End If
        End Try
    End Sub

    Private Sub DetailsTaglioBT_Click(sender As Object, e As EventArgs) Handles DetailsTaglioBT.Click
        DettagliTaglio.Show()
    End Sub

    ''' <summary>
    ''' Opens the overturning details form; its button becomes visible only after a check has
    ''' completed.
    ''' </summary>
    Private Sub DetailsRibBT_Click(sender As Object, e As EventArgs) Handles DetailsRibBT.Click
        DettagliRibaltamento.Show()
    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load, MyBase.VisibleChanged
        ' Exceptions here are swallowed. oPareti is set only if the lines above succeed. Showing the
        ' window again after Exit, which clears oPareti, runs this again.
        Try
            ' Asc gives the character code of the current decimal separator, where 46 is '.' and
            ' 44 is ','; SepC is set to the other one. Any other separator leaves culture and SepC
            ' unchanged.
            Sep = CShort(Asc(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator))
            If Sep = 46 Then
                culture = New CultureInfo("en-EN", True)
                SepC = 44
            ElseIf Sep = 44 Then
                culture = New CultureInfo("it-IT", True)
                SepC = 46
            End If

            oPareti = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the input boxes, hides the result widgets and puts the selection prompts back on
    ''' TipModBTX and SelRinfBT. The save handler checks those captions, so saving is refused until
    ''' both items are selected again.
    ''' </summary>
    Private Sub NuovToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovToolStripMenuItem.Click
        Dim testoMuratura As String
        Dim testoRinforzo As String
        Try

            ' With an unrecognised lang both prompts stay Nothing, which leaves the two button
            ' captions empty.
            If lang = "it-IT" Then
                testoMuratura = "Seleziona muratura"
                testoRinforzo = "Seleziona rinforzo"
            ElseIf lang = "en-EN" Then
                testoMuratura = "Set..."
                testoRinforzo = "Select..."
            ElseIf lang = "es-ES" Then
                testoMuratura = "Set.."
                testoRinforzo = "Seleccionar..."
            End If

            ResCompTB.Text = ""
            ResTagTB.Text = ""
            ModElTB.Text = ""
            ModTraTB.Text = ""
            PeSpecTB.Text = ""
            TipModBTX.Text = testoMuratura
            ProdTB.Text = ""
            MaltaTB.Text = ""
            EfTB.Text = ""
            fTTB.Text = ""
            epsuTB.Text = ""
            AnTB.Text = ""
            DMagliaTB.Text = ""
            SelRinfBT.Text = testoRinforzo
            TaglioLBL.Visible = False
            DetailsTaglioBT.Visible = False
            PFLBL.Visible = False
            DetailsPF.Visible = False
            RibSemLBL.Visible = False
            DetailsRibBT.Visible = False
        Catch ex As Exception

        End Try


        'DETTAGLI MURATURA E RINFORZO
        Try
            ' Each Close has its own Try, so a failure closing one form does not stop the other
            ' from closing.
            TipologiaMuratura.Close()
        Catch ex As Exception

        End Try

        Try
            TipologiaRinforzo.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click

        'Apre dialog per scegliere file da salvare

        Dim testoModifica As String
        Dim cartella As String
        ' With an unrecognised lang, cartella stays Nothing and CreateDirectory throws. The Catch
        ' below then reports that the file could not be saved, as it does for any I/O failure.
        Try

            ' Each language has its own save folder under My Documents; CreateDirectory also
            ' creates any missing parent folders.
            If lang = "it-IT" Then
                testoModifica = "Modifica"
                cartella = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Stone\Salvataggi"
            ElseIf lang = "en-EN" Then
                testoModifica = "Edit"
                cartella = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Stone\Saved files"
            ElseIf lang = "es-ES" Then
                testoModifica = "Editar"
                cartella = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Stone\Archivos"
            End If

            If Not IO.Directory.Exists(cartella) Then
                IO.Directory.CreateDirectory(cartella)
            End If

            ' Both captions must equal the current language's edit text. After a reset they show
            ' the selection prompts, so the error message appears here instead of the dialog.
            If TipModBTX.Text = testoModifica And SelRinfBT.Text = testoModifica Then

                Dim Save As New SaveFileDialog
                Save.Filter = "File di configurazione|*.velvodor"
                Save.Title = "Salva configurazione"
                Save.InitialDirectory = cartella

                ' Cancelling the dialog writes nothing and leaves any existing file untouched.
                If Save.ShowDialog() = DialogResult.OK Then

                    If Save.FileName <> "" Then

                        Dim percorso As String = Path.GetFullPath(Save.FileName)
                        Console.WriteLine(percorso)
                        '

                        'creo stream di scrittura
                        Dim outputFinstream As New StreamWriter(percorso)
                        '
                        'Nome muratura
                        outputFinstream.WriteLine(TipologiaMuratura.LvlConCB.SelectedItem)
                        'Caratteristiche muratura
                        outputFinstream.WriteLine(TipologiaMuratura.fdTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.tauTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.EM_TB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.G_TB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.w_TB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.SpessPannTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.AltezzPannTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.LungPannTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.NedTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.VedTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.MedTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.NsdtopTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.NsdbaseTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.MsdtopTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.MsdbaseTB.Text)
                        outputFinstream.WriteLine(TipologiaMuratura.VsdTB.Text)

                        '
                        'Proprietà rinforzo
                        outputFinstream.WriteLine(TipologiaRinforzo.MatRCB.SelectedItem)
                        outputFinstream.WriteLine(TipologiaRinforzo.ProdCB.SelectedItem)
                        outputFinstream.WriteLine(TipologiaRinforzo.nsTB.Text)
                        outputFinstream.WriteLine(TipologiaRinforzo.TB_nsRete.Text)
                        outputFinstream.WriteLine(TipologiaRinforzo.dfTB.Text)

                        'Chiudo lo stream
                        outputFinstream.Close()

                    End If
                End If

            Else

                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Inserire caratteristiche della muratura e del rinforzo.", "Errore")

            End If

        Catch ex As Exception
            ' Any exception raised while creating the folder, showing the dialog or writing the
            ' file ends up here, so the user sees a single generic message.
            If lang = "it-IT" Then
                MessageBoxEx.Show("Impossibile salvare il file.", "ATTENZIONE")
            ElseIf lang = "en-EN" Then
                MessageBoxEx.Show("Unable to save the file.", "ATTENTION")
            ElseIf lang = "es-ES" Then
                MessageBoxEx.Show("No se puede guardar el archivo.", "ATENCIÓN")
            End If
        End Try

    End Sub


End Class
