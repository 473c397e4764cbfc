Imports System.IO
Imports System.Net
Imports Microsoft.Office.Interop

Public Class MFColonne

    ''' <summary>
    ''' The form's Closed handler ends the whole application, so this form acts as the main window
    ''' while it is open.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' GenRelazioneBT_Click has no Handles clause, so this is the only place its handler is
        ' wired; removing this line leaves the report button inert.
        AddHandler GenRelazioneBT.Click, AddressOf GenRelazioneBT_Click
    End Sub

    ''' <summary>
    ''' Opens the masonry input window; ConfBT_Click and the save command rely on that window having
    ''' changed this button's text to the localized edit word.
    ''' </summary>
    Private Sub TipModBTX_Click(sender As Object, e As EventArgs) Handles TipModBTX.Click
        TMColonne.Show()
    End Sub

    ''' <summary>
    ''' Opens the reinforcement input window, which plays the same role for SelRinfBT as TMColonne
    ''' does for TipModBTX.
    ''' </summary>
    Private Sub SelRinfBT_Click(sender As Object, e As EventArgs) Handles SelRinfBT.Click
        TRColonneC.Show()

    End Sub

    ''' <summary>
    ''' Closing this form, either directly or through the update check, shuts down any Word instance
    ''' and then exits the application.
    ''' </summary>
    Private Sub MFColonne_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Try
            ' oWord is only quit when openWord says this program started it; errors from Quit or
            ' from closing processes are swallowed so the flag reset and exit below still run.
            If openWord = True Then
                oWord.Quit()
                oWord = Nothing
            End If
            ' Asks every running process named WORD to close its main window, including ones not
            ' started through oWord.
            Dim proc As Process() = Process.GetProcessesByName("WORD")

            Dim p As Process
            For Each p In proc
                p.CloseMainWindow()
            Next
        Catch ex As Exception

        End Try
        ' Cleared before exiting so any code that checks oColonne during shutdown sees the column
        ' form as closed.
        oColonne = False
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Runs the confinement check: it reads section, masonry and reinforcement data from module
    ''' globals, computes the unconfined and confined resistances, stores every intermediate value
    ''' in globals for the report, and shows a pass or fail label.
    ''' </summary>
    Private Sub ConfBT_Click(sender As Object, e As EventArgs) Handles ConfBT.Click
        Dim Modifica As String
        Dim ConfermaSoddisfatta As String
        Dim ConfermaNonSoddisfatta As String

        Try

            ' If lang matches none of the three codes, the three labels stay unassigned and the
            ' edit-word comparison below cannot match a real button text.
            If lang = "it-IT" Then
                Modifica = "Modifica"
                ConfermaSoddisfatta = "VERIFICA SODDISFATTA"
                ConfermaNonSoddisfatta = "VERIFICA NON SODDISFATTA"
            ElseIf lang = "en-EN" Then
                Modifica = "Edit"
                ConfermaSoddisfatta = "VERIFICATION SATISFIED"
                ConfermaNonSoddisfatta = "VERIFICATION NOT SATISFIED"

            ElseIf lang = "es-ES" Then
                Modifica = "Editar"
                ConfermaSoddisfatta = "VERIFICACIÓN CONFORME"
                ConfermaNonSoddisfatta = "VERIFICACIÓN NO CONFORME"
            End If
            ' Both input windows must have been confirmed, which sets the two buttons' text to the
            ' localized edit word; otherwise a warning is shown and nothing is computed.
            If TipModBTX.Text = Modifica And SelRinfBT.Text = Modifica Then
                Dim b, hcol, Amcol, DCol, rcCol, fmd, w, NSD, Nrmd As Double
                Dim NrmCd, kcol As Double
                Dim n As Integer
                Dim delta, epsuColl, eta, tf, Ef As Double
                Dim romat, kmat, epsudrid, fl, fleff, kh, k, fmcd As Double
                ' oRettSez selects the rectangular formulas; any other value takes the circular
                ' branch below, which reads different globals.
                If oRettSez = True Then
                    Dim etam = 1.5
                    'Variabili inglesi
                    b = bCol_Global
                    ' NSD is read from the same global that the pass or fail test below compares
                    ' against.
                    hcol = hCol_Global
                    Amcol = AmCol_Global
                    DCol = DCol_Global
                    rcCol = rcCol_Global
                    fmd = fmdCol_Global
                    w = wCol_Global
                    NSD = NsdCol_Global
                    'Variabili italiane
                    Nrmd = (Amcol * fmd) / 1000
                    ' n, delta and kcol are fixed here rather than read from the input windows, so
                    ' changing the reinforcement layer count in the UI does not affect this
                    ' branch.
                    n = 1
                    delta = 15
                    kcol = 15
                    epsuColl = epsu_Global
                    eta = eta_Global
                    tf = tf_Global
                    Ef = Ef_Global
                    ' For example n 1, delta 15 and DCol 354 give romat = 60 / 354 ≈ 0.1695.
                    romat = (4 * n * delta) / DCol
                    ' The corner radius rcCol reduces both sides by 2·rcCol, e.g. b = h = 250,
                    ' rcCol = 30 and Amcol = 62500 give kh = 1 − (190² + 190²) / 187500 ≈ 0.615.
                    kh = 1 - ((b - 2 * rcCol) ^ 2 + (hcol - 2 * rcCol) ^ 2) / (3 * Amcol)
                    ' Uses kcol / fmd, e.g. romat 0.1695 and fmd 2 give 1.81 · (0.1695 · 7.5)² ≈
                    ' 2.92.
                    kmat = 1.81 * (romat * (kcol / fmd)) ^ 2
                    ' The strain is capped at 0.004: if kmat · eta · epsu / 1.5 came to 0.006,
                    ' 0.004 would be used instead.
                    epsudrid = Math.Min(kmat * eta * (epsuColl / etam), 0.004)
                    ' Dividing by DCol makes fl shrink as the section grows, e.g. tf 0.05, Ef
                    ' 70000, epsudrid 0.004 and DCol 354 give 28 / 354 ≈ 0.079.
                    fl = 2 * n * tf * Ef * epsudrid / DCol
                    ' Only in this rectangular branch is the confining pressure reduced by the
                    ' shape factor kh.
                    fleff = kh * fl
                    'Variabili italiane k e fmcd
                    k = w / 10
                    ' The square-root term raises the design strength, e.g. fmd 2, fleff 0.5 and k
                    ' 1.8 give 2 · (1 + 1.8 · 0.5) = 3.8.
                    fmcd = fmd * (1 + k * (fleff / fmd) ^ 0.5)
                    ' Same kN conversion as Nrmd, so Amcol 62500 and fmcd 3.8 give 237.5.
                    NrmCd = (Amcol * fmcd) / 1000

                    ' These globals are read back by the report callback in GenRelazioneBT_Click,
                    ' so the report always reflects the last successful check.
                    NrmcdCol_Global = NrmCd
                    NrmdCol_Global = Nrmd
                    kh_Global = kh
                    romat_Global = romat
                    kmat_Global = kmat
                    epsudrid_Global = epsudrid
                    fl_Global = fl
                    fleff_Global = fleff
                    k_Global = k
                    fmcd_Global = fmcd
                    ' A NaN resistance, which zero inputs can produce, compares false here and is
                    ' reported as not satisfied.
                    If NrmcdCol_Global >= NsdCol_Global Then
                        ConfLBL.Text = ConfermaSoddisfatta
                        ConfLBL.ForeColor = Color.Green
                        ConfLBL.Visible = True
                        ' The two messages differ in length, so each is placed at its own x
                        ' offset: 28 for the shorter text and 14 for the longer one.
                        ConfLBL.Location = New Point(28, 52)
                    Else
                        ConfLBL.Text = ConfermaNonSoddisfatta
                        ConfLBL.ForeColor = Color.Red
                        ConfLBL.Visible = True
                        ConfLBL.Location = New Point(14, 52)
                    End If
                    ' Diagnostic trace to the console only; it does not affect the UI or the
                    ' stored values.
                    Console.WriteLine("---- CONTROLLO DATI -----")
                    Console.WriteLine("b: " & b)
                    Console.WriteLine("h: " & hcol)
                    Console.WriteLine("rc: " & rcCol)
                    Console.WriteLine("Am: " & Amcol)
                    Console.WriteLine("gm: " & w)
                    Console.WriteLine("fmd: " & fmd)
                    Console.WriteLine("---- INIZIO VERIFICA -----")
                    Console.WriteLine("---- COLONNA NON RINFORZATA -----")
                    Console.WriteLine("Nrmd: " & Nrmd)
                    Console.WriteLine("Nsd: " & NSD)
                    Console.WriteLine("---- COLONNA RINFORZATA -----")
                    Console.WriteLine("romat: " & romat)
                    Console.WriteLine("kH: " & kh)
                    Console.WriteLine("kmat: " & kmat)
                    Console.WriteLine("epsudrid:" & epsudrid)
                    Console.WriteLine("fl :" & fl)
                    Console.WriteLine("fleff :" & fleff)
                    Console.WriteLine("kprimo: " & k)
                    Console.WriteLine("fmcd: " & fmcd)
                    Console.WriteLine("Nsd: " & NSD)
                    Console.WriteLine("Nrmcd: " & NrmCd)
                Else
                    ' The circular branch stores its two resistances in separate CCol globals and
                    ' never writes kh_Global, which keeps its previous value.
                    Dim etam = 1.5
                    'Variabili inglesi
                    Dim D As Double
                    D = DiamCol_Global
                    Dim Amc As Double
                    Amc = AmCCol_Global
                    Dim fmdC As Double
                    fmdC = fmdCol_Global
                    Dim wc As Double
                    wc = wCol_Global
                    Dim NSD2 As Double
                    NSD2 = NsdCol_Global
                    'Variabili italiane
                    Dim NRmd2 As Double
                    ' Uses the circular area AmCCol_Global with the same kN conversion as the
                    ' rectangular case.
                    NRmd2 = (Amc * fmdC) / 1000
                    Dim n2, Asw, delta2, epsuColl2 As Double
                    Dim nsw2, eta2, romat2, kmat2, epsudrid2, fl2, fleff2 As Double
                    Dim tf2, Ef2 As Double
                    n2 = 1
                    Asw = tmat_Global
                    delta2 = 15
                    epsuColl2 = epsu_Global
                    eta2 = eta_Global
                    tf2 = tf_Global
                    Ef2 = Ef_Global
                    ' Here romat depends on Asw, taken from tmat_Global, rather than on a fixed
                    ' count and delta, e.g. Asw 30 and D 400 give 0.3.
                    romat2 = (4 * Asw) / D
                    nsw2 = 1
                    ' delta2 (15) takes the place of kcol in the same expression form as the
                    ' rectangular case.
                    kmat2 = 1.81 * (romat2 * (delta2 / fmdC)) ^ 2
                    epsudrid2 = Math.Min(kmat2 * eta2 * (epsuColl2 / etam), 0.004)
                    fl2 = (2 * n2 * tf2 * Ef2 * epsudrid2) / D
                    ' nsw2 is fixed at 1, so fleff2 always equals fl2: a circular section gets no
                    ' shape reduction.
                    fleff2 = nsw2 * fl2
                    Dim kprimo As Double
                    kprimo = wc / 10
                    Dim fmcd2 As Double
                    fmcd2 = fmdC * (1 + kprimo * (fleff2 / fmdC) ^ 0.5)
                    Dim NrmCd2 As Double
                    NrmCd2 = (Amc * fmcd2) / 1000
                    ' The report reads these CCol globals, not the rectangular ones, when oRettSez
                    ' is false.
                    NrmcdCCol_Global = NrmCd2
                    NRmdCCol_Global = NRmd2
                    romat_Global = romat2
                    kmat_Global = kmat2
                    epsudrid_Global = epsudrid2
                    fl_Global = fl2
                    fleff_Global = fleff2
                    k_Global = kprimo
                    fmcd_Global = fmcd2
                    ' The comparison uses NsdCol_Global, the same design load as the rectangular
                    ' branch.
                    If NrmcdCCol_Global >= NsdCol_Global Then
                        ConfLBL.Text = ConfermaSoddisfatta
                        ConfLBL.ForeColor = Color.Green
                        ConfLBL.Visible = True
                        ConfLBL.Location = New Point(28, 52)
                    Else
                        ConfLBL.Text = ConfermaNonSoddisfatta
                        ConfLBL.ForeColor = Color.Red
                        ConfLBL.Visible = True
                        ConfLBL.Location = New Point(14, 52)
                    End If
                    Console.WriteLine("---- CONTROLLO DATI -----")
                    Console.WriteLine("D: " & D)
                    Console.WriteLine("gm: " & wc)
                    Console.WriteLine("fmd: " & fmdC)
                    Console.WriteLine("---- INIZIO VERIFICA -----")
                    Console.WriteLine("---- COLONNA NON RINFORZATA -----")
                    Console.WriteLine("Nrmd: " & NRmd2)
                    Console.WriteLine("Nsd: " & NSD2)
                    Console.WriteLine("---- COLONNA RINFORZATA -----")
                    Console.WriteLine("romat: " & romat2)
                    ' Printed under the kH label, but the value is the fixed factor nsw2.
                    Console.WriteLine("kH: " & nsw2)
                    Console.WriteLine("kmat: " & kmat2)
                    Console.WriteLine("epsudrid:" & epsudrid2)
                    Console.WriteLine("fl :" & fl2)
                    Console.WriteLine("fleff :" & fleff2)
                    Console.WriteLine("kprimo: " & kprimo)
                    Console.WriteLine("fmcd: " & fmcd2)
                    Console.WriteLine("Nsd: " & NSD2)
                    Console.WriteLine("Nrmcd: " & NrmCd2)
                End If

                ' The details button and the report button are only enabled after a check has
                ' finished without an exception.
                DetailsConfBT.Visible = True
                GenRelazioneBT.Enabled = True
            Else
                ' The two MessageBoxEx settings are applied before each Show in this form.
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.EnableGlass = False
                If lang = "it-IT" Then
                    MessageBoxEx.Show("Inserire prima le caratteristiche della muratura e del rinforzo.", "ATTENZIONE")

                ElseIf lang = "en-EN" Then
                    MessageBoxEx.Show("Insert the characteristics of the masonry and strengtheming system first.", "ATTENTION")
                ElseIf lang = "es-ES" Then
                    MessageBoxEx.Show("Introduzca primero las características de la mampostería y el refuerzo.", "ATENCIÓN")
                End If

            End If
        Catch ex As Exception

            ' Double division by zero yields Infinity or NaN rather than throwing, so zero inputs
            ' usually end in a not-satisfied label rather than in this message.
            If lang = "it-IT" Then
                MessageBoxEx.Show("Impossibile eseguire la verifica. Controllare i dati immessi.", "ATTENZIONE")

            ElseIf lang = "en-EN" Then
                MessageBoxEx.Show("Unable to perform verification. Check input data.", "ATTENTION")
            ElseIf lang = "es-ES" Then
                MessageBoxEx.Show("No se puede realizar la verificación. Compruebe los datos de entrada.", "ATENCIÓN")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds a report titled in the current language; the data block comes from the text boxes,
    ''' and the lambda passed to Relazione.Genera adds the check section.
    ''' </summary>
    Private Sub GenRelazioneBT_Click(sender As Object, e As EventArgs)
        Dim titolo As String

        If lang = "it-IT" Then
            titolo = "GaldaRel - Relazione di calcolo: colonna in muratura confinata"
        ElseIf lang = "en-EN" Then
            titolo = "GaldaRel - Calculation report: confined masonry column"
        ElseIf lang = "es-ES" Then
            titolo = "GaldaRel - Informe de cálculo: columna de mampostería confinada"
        End If

        ' Reads the texts currently on this form, so the data block matches what is displayed
        ' rather than the globals.
        Dim dati = Relazione.Dati(ResCompTB.Text, ResTagTB.Text, ModElTB.Text, ModTraTB.Text, PeSpecTB.Text,
                                  ProdTB.Text, MaltaTB.Text, AnTB.Text, DMagliaTB.Text)

        ' The figures of the confinement details window, for the section type chosen.
        Relazione.Genera(titolo, dati,
            Sub()
                ' ConfLBL is only visible after ConfBT_Click has run and is hidden again by the
                ' New command, so a report made before any check omits this section.
                If ConfLBL.Visible Then
                    Relazione.Intestazione("Verifica di confinamento", "Confinement check", "Verificación de confinamiento")
                    Relazione.Valore("Nsd", NsdCol_Global, "kN")
                    ' oRettSez is read when the report is generated, so it must still match the
                    ' section type used by the last check; kh is only listed for rectangular
                    ' sections.
                    If oRettSez = True Then
                        Relazione.Valore("Nrmcd", NrmcdCol_Global, "kN")
                        Relazione.Valore("Nrmd", NrmdCol_Global, "kN")
                        Relazione.Valore("kh", kh_Global, "", "N3")
                    Else
                        Relazione.Valore("Nrmcd", NrmcdCCol_Global, "kN")
                        Relazione.Valore("Nrmd", NRmdCCol_Global, "kN")
                    End If
                    Relazione.Valore("ρmat", romat_Global, "", "N4")
                    Relazione.Valore("kmat", kmat_Global, "", "N4")
                    Relazione.Valore("εu,rid", epsudrid_Global, "", "N5")
                    Relazione.Valore("fl", fl_Global, "N/mm²", "N3")
                    Relazione.Valore("fl,eff", fleff_Global, "N/mm²", "N3")
                    Relazione.Valore("k'", k_Global, "", "N2")
                    Relazione.Valore("fmcd", fmcd_Global, "N/mm²", "N3")
                    Relazione.Scrivi(ConfLBL.Text)
                End If
            End Sub)
    End Sub

    ''' <summary>
    ''' Available only after a successful check, since ConfBT_Click is what makes this button
    ''' visible.
    ''' </summary>
    Private Sub DetailsConfBT_Click(sender As Object, e As EventArgs) Handles DetailsConfBT.Click
        DettagliConfinamentoColonna.Show()
    End Sub

    ' Showing the window again after Exit, which clears oColonne, runs this again.
    Private Sub MFColonne_Load(sender As Object, e As EventArgs) Handles Me.Load, Me.VisibleChanged
        ' Also fires when the form is hidden, because Handles includes VisibleChanged.
        oColonne = True
    End Sub

    ''' <summary>
    ''' Resets the form for a new calculation: it clears the displayed data, puts the placeholder
    ''' texts back on both buttons and closes the two input windows.
    ''' </summary>
    Private Sub NuovToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovToolStripMenuItem.Click
        Dim selM As String
        Dim selR As String
        Try
            If lang = "it-IT" Then
                selM = "Seleziona muratura"
                selR = "Seleziona rinforzo"
            ElseIf lang = "en-EN" Then
                selM = "Set..."
                selR = "Select..."
            ElseIf lang = "es-ES" Then
                selM = "Set..."
                selR = "Selecciona..."
            End If
            ' Each of the three blocks has its own Try, so a failure in one does not skip the
            ' closing of the input windows.
            ResCompTB.Text = ""
            ResTagTB.Text = ""
            ModElTB.Text = ""
            ModTraTB.Text = ""
            PeSpecTB.Text = ""
            ' Replacing the edit word with the placeholder is what blocks ConfBT_Click and the
            ' save command until the masonry data is entered again.
            TipModBTX.Text = selM

            ProdTB.Text = ""
            MaltaTB.Text = ""
            AnTB.Text = ""
            DMagliaTB.Text = ""
            SelRinfBT.Text = selR

            ConfLBL.Visible = False
            DetailsConfBT.Visible = False
        Catch ex As Exception

        End Try
        ' Closing the input windows discards their contents; they are reopened from TipModBTX and
        ' SelRinfBT.
        Try
            TMColonne.Close()
        Catch ex As Exception

        End Try
        Try
            TRColonneC.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves the input windows' fields as one text line each, in a fixed order of 20 lines that
    ''' ApriToolStripMenuItem_Click reads back by index.
    ''' </summary>
    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        Dim strPath As String
        Dim Modifica As String

        Try
            If lang = "it-IT" Then
                strPath = "\Minoza\Velvodor Stone\Salvataggi"
                Modifica = "Modifica"
            ElseIf lang = "en-EN" Then
                strPath = "\Minoza\Velvodor Stone\Saved files"
                Modifica = "Edit"
            ElseIf lang = "es-ES" Then
                strPath = "\Minoza\Velvodor Stone\Archivos"
                Modifica = "Editar"
            End If
            ' Creates the per-language save folder under the user's Documents folder, so the
            ' dialog below always opens in an existing directory.
            If System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & strPath) = False Then

                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & strPath)
            End If
            ' Saving is allowed only when both input windows have been confirmed, the same
            ' condition ConfBT_Click uses.
            If TipModBTX.Text = Modifica And SelRinfBT.Text = Modifica Then
                Dim salvataggioConf As SaveFileDialog = New SaveFileDialog()
                salvataggioConf.Filter = "File di configurazione|*.velvodor"
                salvataggioConf.Title = "Salva configurazione"
                salvataggioConf.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & strPath
                ' Canceling the dialog writes nothing and shows no message.
                If salvataggioConf.ShowDialog() = DialogResult.OK _
                    AndAlso salvataggioConf.FileName <> "" Then
                    Dim nFileSalvataggio As String = System.IO.Path.GetFullPath(salvataggioConf.FileName)
                    Console.WriteLine(nFileSalvataggio)
                    Dim fileSalv As StreamWriter
                    ' Any existing file at this path is overwritten.
                    fileSalv = New StreamWriter(nFileSalvataggio)
                    fileSalv.WriteLine(TMColonne.LvlConCB.SelectedItem)
                    fileSalv.WriteLine(TMColonne.fdTB.Text)
                    fileSalv.WriteLine(TMColonne.tauTB.Text)
                    fileSalv.WriteLine(TMColonne.EM_TB.Text)
                    fileSalv.WriteLine(TMColonne.G_TB.Text)
                    fileSalv.WriteLine(TMColonne.w_TB.Text)
                    fileSalv.WriteLine(TMColonne.FoamSezTB.SelectedItem)
                    fileSalv.WriteLine(TMColonne.HwColTB.Text)
                    fileSalv.WriteLine(TMColonne.bColTB.Text)
                    fileSalv.WriteLine(TMColonne.DiamColTB.Text)
                    fileSalv.WriteLine(TMColonne.hColTB.Text)
                    fileSalv.WriteLine(TMColonne.AmCircTB.Text)
                    fileSalv.WriteLine(TMColonne.DColTB.Text)
                    fileSalv.WriteLine(TMColonne.AmColTB.Text)
                    fileSalv.WriteLine(TMColonne.rcColTB.Text)
                    fileSalv.WriteLine(TMColonne.NsdTB.Text)
                    fileSalv.WriteLine(TRColonneC.MatRCB.SelectedItem)
                    fileSalv.WriteLine(TRColonneC.ProdCB.SelectedItem)
                    fileSalv.WriteLine(TRColonneC.nsTB.Text)
                    fileSalv.WriteLine(TRColonneC.tmatTB.Text)
                    fileSalv.Close()
                End If
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                If lang = "it-IT" Then
                    MessageBoxEx.Show("Inserire prima le caratteristiche della muratura e del rinforzo.", "ATTENZIONE")

                ElseIf lang = "en-EN" Then
                    MessageBoxEx.Show("Insert the characteristics of the masonry and strengtheming system first.", "ATTENTION")
                ElseIf lang = "es-ES" Then
                    MessageBoxEx.Show("Introduzca primero las características de la mampostería y el refuerzo.", "ATENCIÓN")
                End If
            End If
        Catch ex As Exception
            If lang = "it-IT" Then
                MessageBoxEx.Show("Impossibile salvare il file.", "ATTENZIONE")
            ElseIf lang = "en-EN" Then
                MessageBoxEx.Show("Unable to save the file.", "ATTENTION")
            ElseIf lang = "es-ES" Then
                MessageBoxEx.Show("No se puede guardar el archivo.", "ATENCIÓN")
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Loads a file written by the save command: it reads all lines, assigns them by fixed index to
    ''' the two input windows, then presses each window's save button so its own handler processes
    ''' them.
    ''' </summary>
    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Dim line As String
        Dim strings As String()
        Dim linee As Integer
        Dim percorso As String
        Dim Modifica As String
        Try
            If lang = "it-IT" Then
                percorso = "\Minoza\Velvodor Stone\Salvataggi"
                Modifica = "Modifica"
            ElseIf lang = "en-EN" Then
                percorso = "\Minoza\Velvodor Stone\Saved files"
                Modifica = "Edit"
            ElseIf lang = "es-ES" Then
                percorso = "\Minoza\Velvodor Stone\Archivos"
                Modifica = "Editar"
            End If
            ' Ensures the per-language folder exists so the dialog can start there.
            If System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & percorso) = False Then

                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & percorso)

            End If


            strings = Nothing
            line = ""
            Dim loadingConf As OpenFileDialog = New OpenFileDialog()
            loadingConf.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & percorso
            If loadingConf.ShowDialog() = DialogResult.OK _
                            AndAlso loadingConf.FileName <> "" Then
                Dim nFileSalvataggio As String = System.IO.Path.GetFullPath(loadingConf.FileName)
                ' The windows are shown before their fields are set, and before PerformClick is
                ' called on their save buttons, because PerformClick only raises Click on a button
                ' that can be selected.
                TMColonne.Show()
                TRColonneC.Show()
                Dim sr As StreamReader
                sr = New StreamReader(nFileSalvataggio)
                ' Each line grows the array by one slot, so an N-line file yields indices 0 to
                ' N−1.
                While sr.Peek <> -1
                    line = sr.ReadLine
                    ReDim Preserve strings(linee)
                    strings(linee) = line
                    linee += 1
                End While
                sr.Close()
                ' For an empty file, strings is still Nothing, UBound throws, and the catch
                ' reports an invalid file.
                Dim maxLine As Integer = UBound(strings)
                linee = 0
                ' Diagnostic echo of the file contents to the console.
                Do While linee <= maxLine
                    Console.WriteLine(strings(linee))
                    linee = linee + 1
                Loop
                ' A file shorter than 20 lines throws at the first missing index and lands in the
                ' catch, while the fields already assigned keep their new values.
                TMColonne.LvlConCB.SelectedItem = strings(0)
                TMColonne.fdTB.Text = strings(1)
                TMColonne.tauTB.Text = strings(2)
                TMColonne.EM_TB.Text = strings(3)
                TMColonne.G_TB.Text = strings(4)
                TMColonne.w_TB.Text = strings(5)
                TMColonne.FoamSezTB.SelectedItem = strings(6)
                TMColonne.HwColTB.Text = strings(7)
                TMColonne.bColTB.Text = strings(8)
                TMColonne.DiamColTB.Text = strings(9)
                TMColonne.hColTB.Text = strings(10)
                TMColonne.AmCircTB.Text = strings(11)
                TMColonne.DColTB.Text = strings(12)
                TMColonne.AmColTB.Text = strings(13)
                TMColonne.rcColTB.Text = strings(14)
                TMColonne.NsdTB.Text = strings(15)
                TRColonneC.MatRCB.SelectedItem = strings(16)
                TRColonneC.ProdCB.SelectedItem = strings(17)
                TRColonneC.nsTB.Text = strings(18)
                TRColonneC.tmatTB.Text = strings(19)
                ' Confirms both windows in order: the masonry one first, then the reinforcement
                ' one.
                TMColonne.SaveTipMurBT.PerformClick()
                TRColonneC.SaveEditRinfBT.PerformClick()

            End If
        Catch ex As Exception
            ' Any failure, whether reading the file, indexing a line or running the save handlers,
            ' produces this single invalid-file message.
            If lang = "it-IT" Then
                MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf lang = "en-EN" Then
                MessageBox.Show("The selected file is not valid", "ATTENTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "es-ES" Then
                MessageBox.Show("El archivo seleccionado no es válido", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    Private Sub InformazioniSuVelvodorMasnoryAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuVelvodorMasnoryAppToolStripMenuItem.Click
        InfoOSA.Show()
    End Sub

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click
        ToS.Show()
    End Sub

    ''' <summary>
    ''' Returns to the splash screen instead of closing, so the Closed handler and its
    ''' Application.Exit are not triggered.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        Me.Hide()
        ' This must follow Me.Hide: hiding raises VisibleChanged, whose handler sets oColonne to
        ' True, and swapping the two lines would leave the flag True.
        oColonne = False
        SplashForm.Show()
        ' Each window is closed in its own Try, so a failure closing the first still lets the
        ' second close.
        Try
            TRColonneC.Close()
        Catch ex As Exception

        End Try
        Try
            TMColonne.Close()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Routed through the button so the menu and the button share one code path.
    ''' </summary>
    Private Sub SelezionaMuraturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelezionaMuraturaToolStripMenuItem.Click
        TipModBTX.PerformClick()
    End Sub

    ''' <summary>
    ''' Routed through the button so the menu and the button share one code path.
    ''' </summary>
    Private Sub CaratteristicheRinforzoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaratteristicheRinforzoToolStripMenuItem.Click
        SelRinfBT.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads a fixed circular example: it fills the masonry window's controls from a parallel value
    ''' list, confirms that window, then does the same for the reinforcement window.
    ''' </summary>
    Private Sub PannelloN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PannelloN1ToolStripMenuItem.Click
        Try
            Dim lvl As String
            Dim shape As String
            Dim materiale As String
            If lang = "it-IT" Then
                lvl = "LC3"
                shape = "Circolare"
                materiale = "Vetro"
            ElseIf lang = "en-EN" Then
                lvl = "KL3"
                shape = "Circular"
                materiale = "Glass"
            ElseIf lang = "es-ES" Then
                lvl = "NC3"
                shape = "Circular"
                materiale = "Vidrio"
            End If
            Dim namesControlTipoMuratura As Array

            Dim namesControlTipoRinforzo As Array

            ' The controls are listed in the same order as the save-file lines, and the value list
            ' below is matched to them by position.
            namesControlTipoMuratura = New Object() _
                {TMColonne.LvlConCB, TMColonne.fdTB, TMColonne.tauTB, TMColonne.EM_TB, TMColonne.G_TB,
                TMColonne.w_TB, TMColonne.FoamSezTB, TMColonne.HwColTB, TMColonne.bColTB,
                 TMColonne.DiamColTB, TMColonne.hColTB, TMColonne.AmCircTB, TMColonne.DColTB, TMColonne.AmColTB, TMColonne.rcColTB, TMColonne.NsdTB}
            namesControlTipoRinforzo = New Object() _
                {TRColonneC.MatRCB, TRColonneC.ProdCB, TRColonneC.nsTB, TRColonneC.tmatTB}
            ' Sixteen values for sixteen controls, where the n-th value goes to the n-th control;
            ' adding a control without adding a value makes the loop throw an index error.
            Dim inputsTipoMuratura As Array = New Object() {lvl, 4.17, 0.06, 2000, 1200, 17, shape, 3000, 250, 400,
                250, 125664, 354, 62500, 30, 600}
            Dim inputsTipoRinforzo As Array = New Object() {materiale, "VELVODOR MESH GLASS 320", 1, 30}

            ' The window is shown before filling, so the save button's PerformClick below can
            ' raise Click.
            TMColonne.Show()
            Dim i As Integer

            i = 0
            ' inputs is typed Object, so .Text is resolved at run time on each control.
            For Each inputs As Object In namesControlTipoMuratura
                inputs.Text = inputsTipoMuratura(i).ToString
                i += 1
            Next

            ' The masonry window is confirmed before the reinforcement window is filled.
            TMColonne.SaveTipMurBT.PerformClick()

            ' The counter restarts so the reinforcement values are read from index 0.
            i = 0
            TRColonneC.Show()

            For Each inputs1 As Object In namesControlTipoRinforzo
                inputs1.Text = inputsTipoRinforzo(i).ToString
                i += 1
            Next

            ' After both confirmations, the user can run the check with ConfBT.
            TRColonneC.SaveEditRinfBT.PerformClick()
        Catch ex As Exception
            ' Any failure while filling or confirming the windows ends here; controls filled
            ' before the failure keep their values.
            If lang = "it-IT" Then
                MessageBox.Show("Impossibile caricare il file di esempio.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf lang = "en-EN" Then
                MessageBox.Show("Unable to load the example file.", "ATTENTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "es-ES" Then
                MessageBox.Show("No se puede cargar el archivo de ejemplo.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same procedure as the circular example, but with a rectangular section and different values.
    ''' </summary>
    Private Sub ColonnaN2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColonnaN2ToolStripMenuItem.Click
        Try
            Dim lvl, shape, materiale As String
            If lang = "it-IT" Then
                lvl = "LC2"
                shape = "Rettangolare"
                materiale = "Vetro"
            ElseIf lang = "en-EN" Then
                lvl = "KL2"
                shape = "Rectangular"
                materiale = "Glass"
            ElseIf lang = "es-ES" Then
                lvl = "NC2"
                shape = "Rectangular"
                materiale = "Vidrio"
            End If
            Dim namesControlTipoMuratura As Array

            Dim namesControlTipoRinforzo As Array

            namesControlTipoMuratura = New Object() _
                {TMColonne.LvlConCB, TMColonne.fdTB, TMColonne.tauTB, TMColonne.EM_TB, TMColonne.G_TB,
                TMColonne.w_TB, TMColonne.FoamSezTB, TMColonne.HwColTB, TMColonne.bColTB,
                 TMColonne.DiamColTB, TMColonne.hColTB, TMColonne.AmCircTB, TMColonne.DColTB, TMColonne.AmColTB, TMColonne.rcColTB, TMColonne.NsdTB}
            namesControlTipoRinforzo = New Object() _
                {TRColonneC.MatRCB, TRColonneC.ProdCB, TRColonneC.nsTB, TRColonneC.tmatTB}
            ' The two empty strings clear the controls at positions 10 and 12, which the circular
            ' example fills.
            Dim inputsTipoMuratura As Array = New Object() {lvl, 2.67, 0.06, 1250, 416.67, 18, shape, 3000, 250, "",
                250, "", 354, 62500, 30, 200}
            Dim inputsTipoRinforzo As Array = New Object() {materiale, "VELVODOR MESH GLASS 250", 1, 30}
            TMColonne.Show()

            Dim i As Integer

            i = 0
            For Each inputs As Object In namesControlTipoMuratura
                inputs.Text = inputsTipoMuratura(i).ToString
                i += 1
            Next

            TMColonne.SaveTipMurBT.PerformClick()
            i = 0
            TRColonneC.Show()

            For Each inputs1 As Object In namesControlTipoRinforzo
                inputs1.Text = inputsTipoRinforzo(i).ToString
                i += 1
            Next

            TRColonneC.SaveEditRinfBT.PerformClick()
        Catch ex As Exception
            If lang = "it-IT" Then
                MessageBox.Show("Impossibile caricare il file di esempio.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf lang = "en-EN" Then
                MessageBox.Show("Unable to load the example file.", "ATTENTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "es-ES" Then
                MessageBox.Show("No se puede cargar el archivo de ejemplo.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Compares an online version string with the local one and offers to start the matching
    ''' installer.
    ''' </summary>
    Private Sub ControllaAggiornamentiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControllaAggiornamentiToolStripMenuItem.Click
        Try
            Dim updatelink As New WebClient

            Dim url As String
            If lang = "it-IT" Then
                url = "https://updates.example/stone/version.txt"

            ElseIf lang = "en-EN" Then
                url = "https://updates.example/stone_en/version.txt"

            ElseIf lang = "es-ES" Then
                url = "https://updates.example/stone_es/version.txt"

            End If
            ' A network failure throws here and is reported by the catch as a request to connect
            ' to the internet.
            Dim updatedVersion As String = updatelink.DownloadString(url)

            Dim localVersion As String
            ' The local version is read from a file beside the executable; a missing file also
            ' ends in the connection message.
            localVersion = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\bin\system\version.txt")
            Console.WriteLine("UpdatedVersion: " & updatedVersion)
            Console.WriteLine("LocalVersion: " & localVersion)
            Dim msg As String
            Dim ttl As String
            Dim setuplink As String
            If lang = "it-IT" Then
                msg = "E' disponibile una nuova versione del software. Vuoi aggiornare ora?"
                ttl = "Aggiornamento software"
                setuplink = "https://updates.example/stone/GaldaRel_Setup_v"

            ElseIf lang = "en-EN" Then
                msg = "A new software version is available. Would you like to update now?"
                ttl = "Software Update"
                setuplink = "https://updates.example/stone_en/GaldaRel_Setup_en_v"

            ElseIf lang = "es-ES" Then
                msg = "Hay una nueva versión de software disponible. ¿Quieres ponerte al día ahora?"
                ttl = "Actualización del software"
                setuplink = "https://updates.example/stone_es/GaldaRel_Setup_es_v"

            End If
            ' Version compares fields numerically, so 1.4 is older than 1.10, which a plain string
            ' comparison would get wrong; text that does not parse as a version also ends in the
            ' catch.
            If New Version(localVersion) < New Version(updatedVersion) Then
                If MessageBox.Show(msg, ttl, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    ' The downloaded text is trimmed before being joined into the installer file
                    ' name, so a trailing line break does not end up in the link.
                    Process.Start(setuplink & updatedVersion.Trim() & ".exe")
                    ' Closing this form raises its Closed handler, which ends the application so
                    ' the installer can run.
                    Me.Close()
                End If

            Else
                If lang = "it-IT" Then
                    MessageBox.Show("Il tuo software è aggiornato.")

                ElseIf lang = "en-EN" Then
                    MessageBox.Show("Your software is up to date.")

                ElseIf lang = "es-ES" Then
                    MessageBox.Show("Su software está actualizado.")

                End If
            End If
        Catch ex As Exception
            ' Every failure in this method, not only network errors, shows this connection
            ' message.
            If lang = "it-IT" Then
                MsgBox("Connettersi a internet per verificare la disponibilità di nuovi aggiornamenti.")

            ElseIf lang = "en-EN" Then
                MsgBox("Connect to the Internet to check for new updates.")

            ElseIf lang = "es-ES" Then
                MsgBox("Conectarse a Internet para buscar nuevas actualizaciones")

            End If
        End Try
    End Sub
End Class
