' Runs the strengthened masonry wall checks from the main window. Two buttons open the masonry and
' reinforcement input windows. The shear and combined bending buttons run only when both of those
' buttons show the localized edit caption. They then read inputs from module-level *_Global
' variables, write their results back to other globals, and show a green or red verdict label. The
' report button reads those same globals and labels, so it reflects whichever checks were run
' last. Closing the form shuts down Word and exits the application.
Partial Public Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

    '****GENERA TIPOLOGIA MURATURA***'

    Private Sub TipModBTX_Click(sender As Object, e As EventArgs) Handles TipModBTX.Click
        ' Opens the masonry input window; both checks below compare this button's caption with the
        ' localized edit word before calculating.
        TipologiaMuratura.Show()
    End Sub

    '****SELECT RINFORZO BT***'
    Private Sub SelRinfBT_Click(sender As Object, e As EventArgs) Handles SelRinfBT.Click
        TipologiaRinforzo.Show()
    End Sub

    ''' <summary>
    ''' Failures while shutting down Word are caught and ignored, so oPareti is still cleared and
    ''' the application still exits.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        Try

            If (openWord = True) Then
                ' oWord is only touched when openWord is set, so a session that was never opened
                ' is not quit.
                oWord.Quit()
                oWord = Nothing
            End If

            Dim proc() As Process
            proc = Process.GetProcessesByName("WORD")
            ' CloseMainWindow only sends a close request to each process named WORD; it does not
            ' kill the process, and unsaved documents can keep it open.
            For Each p As Process In proc
                p.CloseMainWindow()
            Next

        Catch ex As Exception
        End Try


        oPareti = False


        ' Application.Exit closes every open form, including the input windows opened above.
        Application.Exit()

    End Sub


    Private Sub TaglioBT_Click(sender As Object, e As EventArgs) Handles TaglioBT.Click


        Dim modifica As String
        Dim esitoOK As String
        Dim esitoKO As String

        ' Only these three language codes set the captions; the guard below compares button text
        ' against whichever edit word was chosen.
        If (lang = "it-IT") Then
            modifica = "Modifica"
            esitoOK = "VERIFICA SODDISFATTA"
            esitoKO = "VERIFICA NON SODDISFATTA"
        ElseIf (lang = "en-EN") Then
            modifica = "Edit"
            esitoOK = "VERIFICATION SATISFIED"
            esitoKO = "VERIFICATION NOT SATISFIED"
        ElseIf (lang = "es-ES") Then
            modifica = "Editar"
            esitoOK = "VERIFICACIÓN CONFORME"
            esitoKO = "VERIFICACIÓN NO CONFORME"
        End If

        ' The check runs only when both input buttons show the edit caption, so the globals read
        ' below have been filled in.
        If (TipModBTX.Text = modifica And SelRinfBT.Text = modifica) Then

            Dim Lw As Double
            Dim Hw As Double
            Dim tw As Double
            Lw = Lw_Global
            Hw = Hw_Global
            tw = tw_Global


            Dim fm As Double = fm_Global
            Dim Lmin As Double
            Dim tau0 As Double
            tau0 = tau0_Global
            Dim EM As Double = EM_Global
            Dim G As Double = G_Global
            ' The shorter of wall length and height is the length used for the reinforcement
            ' contribution VtF.
            Lmin = Math.Min(Lw, Hw)



            Dim NED As Double
            ' Axial load spread over the wall cross-section: Ned_Global × 1000 / (Lw × tw). For
            ' example, 100 with Lw = 1000 and tw = 300 gives 100000 / 300000 ≈ 0.333.
            NED = Ned_Global * 1000 / (Lw * tw)


            Dim C1 As Double
            Dim lamdin As Double
            C1 = 1.5
            ' With C1 = 1.5 the factor 1.5·tau0/C1 equals tau0. For example, with Lw = 1000, tw =
            ' 300, tau0 = 0.1 and NED = 0.333, this is 30000 × √(1 + 0.333 / 0.15) ≈ 30000 ×
            ' 1.795, and dividing by 1000 gives about 53.9.
            lamdin = ((Lw * tw * (1.5 * tau0 / C1)) * Math.Sqrt(1 + (NED / (1.5 * tau0)))) / 1000


            Dim C2_tr As Double
            Dim C2_sp As Double
            Dim fdd As Double
            Dim hinf As Double
            Dim BETA2 As Double
            Dim tf As Double
            Dim n1 As Integer
            Dim Ac As Double
            Dim th As Integer
            n1 = nl_Global
            th = 1
            C2_tr = 1.5
            C2_sp = 1.5
            Ac = An_Global / 1000
            fdd = df_Global
            BETA2 = 0.8
            ' Total reinforcement thickness is the per-layer thickness times the layer count
            ' nsrete_Global.
            tf = tf_Global * nsrete_Global
            hinf = Ef_Global

            'Determinazione tau_dt
            Dim Eta_g As Double
            Eta_g = eta_Global
            Dim fdt As Double
            Dim epsdt As Double
            Dim epsdt5 As Double
            Dim tau0dt As Double
            ' The two 1.5 factors cancel, so tau_dt = eta × 0.7 × fT / Ef. For example, fT = 1000,
            ' Ef = 70000 and eta = 0.95 give 700 / 70000 = 0.01, then 0.015 after × 1.5, then
            ' 0.0095 after × 0.95 / 1.5.
            fdt = fT_Global * 0.7
            tau0dt = fdt
            epsdt = tau0dt / Ef_Global
            epsdt5 = epsdt * C2_sp
            Dim tau_dt As Double
            tau_dt = (Eta_g * epsdt5) / C2_tr

            Dim VtF As Double
            ' Below two layers the formula uses th = 1 together with an extra 0.3 factor, so one
            ' layer contributes 0.5 × 0.3 = 0.15 times the base product. From two layers up, n1
            ' multiplies the product directly, giving 0.5 × 2 = 1 for two layers.
            If (n1 < 2) Then
                VtF = 0.5 * th * tf * Lmin * BETA2 * hinf * tau_dt * 0.3 / 1000
            Else
                VtF = 0.5 * n1 * tf * Lmin * BETA2 * hinf * tau_dt / 1000
            End If

            Dim VtC As Double
            ' Upper bound on shear from the masonry: 0.25 × fm × tw × fdd / 1000, where fdd comes
            ' from df_Global.
            VtC = 0.25 * fm * tw * fdd / 1000
            Dim Vt As Double
            ' Resistance is the sum of the masonry and reinforcement parts, capped by VtC.
            Vt = Math.Min(VtF + lamdin, VtC)
            ' All four values are kept separately because the report prints each one.
            Vt_Global = lamdin
            Vtf_Global = VtF
            Vtc_Global = VtC

            Vtr_Global = Vt


            ' Resistance equal to the demand Ved_Global counts as satisfied.
            If (Vtr_Global >= Ved_Global) Then
                Me.TaglioLBL.Visible = True
                Me.TaglioLBL.Text = esitoOK
                Me.TaglioLBL.ForeColor = Color.Green
                ' The failing text is longer in every language, so it starts further left (x = 13
                ' instead of 29).
                TaglioLBL.Location = New Point(29, 55)
            Else
                Me.TaglioLBL.Visible = True
                Me.TaglioLBL.Text = esitoKO
                Me.TaglioLBL.ForeColor = Color.Red
                TaglioLBL.Location = New Point(13, 55)
            End If

            ' The report button is enabled only after a check has produced values.
            Me.DetailsTaglioBT.Visible = True
            Me.GenRelazioneBT.Enabled = True

        Else

            ' The warning is shown in the current language when the input buttons do not yet show
            ' the edit caption.
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            If lang = "it-IT" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Inserire prima le caratteristiche della muratura e del rinforzo.",
                                                  "ATTENZIONE")
            ElseIf (lang = "en-EN") Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Insert the characteristics of the masonry and strengtheming system first.",
                                                  "ATTENTION")
            ElseIf lang = "es-ES" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Introduzca primero las características de la mampostería y el refuerzo.",
                                                  "ATENCIÓN")
            End If
        End If

    End Sub

    Private Sub VerPF_Click(sender As Object, e As EventArgs) Handles VerPF.Click

        Dim MessageFormSatisfied As String
        Dim MessageFormNotSatisfied As String

        Dim ModifyMsg As String

        If (lang = "it-IT") Then
            MessageFormSatisfied = "VERIFICA SODDISFATTA"
            MessageFormNotSatisfied = "VERIFICA NON SODDISFATTA"
            ModifyMsg = "Modifica"
        ElseIf (lang = "en-EN") Then
            MessageFormSatisfied = "VERIFICATION SATISFIED"
            MessageFormNotSatisfied = "VERIFICATION NOT SATISFIED"
            ModifyMsg = "Edit"
        ElseIf (lang = "es-ES") Then
            MessageFormSatisfied = "VERIFICACIÓN CONFORME"
            MessageFormNotSatisfied = "VERIFICACIÓN NO CONFORME"
            ModifyMsg = "Editar"
        End If

        ' Same guard as the shear check: both input buttons must show the edit caption.
        If (TipModBTX.Text = ModifyMsg And SelRinfBT.Text = ModifyMsg) Then

            Dim n1 As Double = nl_Global


            Dim Ned As Double
            Ned = Ned_Global * 1000
            Dim tw As Double = tw_Global
            Dim Hw As Double = Hw_Global
            Dim Lw As Double = Lw_Global
            Dim EM As Double = EM_Global
            Dim fm As Double = fm_Global
            Dim chie As Double
            Dim etak As Double
            Dim etam As Double
            Dim EFt As Double
            Dim C2_tr As Double
            Dim C2_sp As Double
            Dim hinf As Double
            Dim tf As Double
            C2_tr = 1.5
            C2_sp = 1.5
            ' etak = fm / EM is a strain, and chie is its ratio to etam = 0.0035. For example, fm
            ' = 2 and EM = 1000 give etak = 0.002 and chie ≈ 0.571.
            etak = fm / EM
            etam = 0.0035
            ' Unlike the shear check, hinf here comes from df_Global, and Ef_Global is used
            ' through EFt instead.
            hinf = df_Global
            chie = etak / etam
            tf = tf_Global * nsrete_Global
            EFt = Ef_Global

            Dim Eta_g As Double
            Eta_g = eta_Global
            Dim fdt As Double
            Dim epsdt As Double
            Dim epsdt5 As Double
            Dim tau0dt As Double

            ' tau_dt is derived the same way as in the shear check, so it equals eta × 0.7 × fT /
            ' Ef.
            fdt = fT_Global * 0.7
            tau0dt = fdt
            epsdt = tau0dt / Ef_Global
            epsdt5 = epsdt * C2_sp
            Dim tau_dt As Double
            tau_dt = (Eta_g * epsdt5) / C2_tr


            'INTONACO VERIFICA FLESSIONALE
            Dim yn0 As Double

            'ROTTURA FRAGILE
            Dim Mrd0 As Double
            Dim rapportoDef As Double
            ' Neutral-axis depth without reinforcement. For example, Ned = 100000, tw = 300, fm =
            ' 2 and etak = 0.002 give 200000 / 600 × 0.0035 / 0.005 ≈ 233.3.
            yn0 = (2 * Ned) / (tw * fm) * (etam / (2 * etam - etak))
            ' Dividing by 10⁶ scales the moment into the units compared against Med_Global and
            ' printed as kNm.
            Mrd0 = (fm * (tw * yn0 / 2) * (Hw * (1 - chie) - yn0 * Math.Pow((1 - chie), 2) + chie * ((Hw / 2) - yn0 + (2 / 3) * chie * yn0))) / (Math.Pow(10, 6))


            'ROTTURA DUTTILE
            Dim yn As Double
            ' Neutral axis with reinforcement, taken as the root of a quadratic that uses the
            ' positive square root.
            yn = (Ned - EFt * n1 * tf * hinf * etam + Math.Sqrt(Math.Pow(Ned, 2) + EFt * n1 * tf * hinf * etam * ((2 - chie) * tw * hinf * fm - 2 * Ned))) / (tw * fm * (2 - chie) - EFt * n1 * tf * etam)
            Dim Mrd_gom As Double
            Dim Ngom As Double
            Dim epsf As Double
            ' Reinforcement strain grows linearly from the neutral axis: etam × (hinf − yn) / yn.
            epsf = etam / yn * (hinf - yn)
            ' Both branches share the Ngom and moment formulas. They differ only in the strain
            ' that sets rapportoDef and, in the second branch, in the recomputed yn.
            If (epsf <= tau_dt) Then
                ' The strain ratio etak over the reinforcement strain, here epsf itself.
                rapportoDef = (etak / epsf)
                Ngom = (tw * fm / 12) * ((2 * hinf * yn * rapportoDef * (2 * rapportoDef + 3)) + ((3 * Hw) * (yn * (2 + rapportoDef) - (rapportoDef * hinf))) - (2 * Math.Pow(yn, 2) * (Math.Pow(rapportoDef, 2) + 3 + (3 * rapportoDef))) - (2 * Math.Pow(rapportoDef, 2) * Math.Pow(hinf, 2)))
                ' Moment is the masonry term Ngom plus the reinforcement force tau_dt·EFt·n1·tf
                ' times a lever arm, scaled by 10⁶.
                Mrd_gom = (Ngom + tau_dt * EFt * n1 * tf * ((hinf - yn) / 12) * ((2 * yn) + (4 * hinf) - (3 * Hw))) / (Math.Pow(10, 6))


            Else
                ' In this branch, yn is recomputed with the reinforcement strain capped at tau_dt.
                rapportoDef = (etak / tau_dt)
                yn = ((2 * Ned) + (tw * rapportoDef * fm * hinf) + (EFt * n1 * tf * hinf * tau_dt)) / (tw * fm * (2 + rapportoDef) + (EFt * n1 * tf * tau_dt))
                Ngom = (tw * fm / 12) * ((2 * hinf * yn * rapportoDef * (2 * rapportoDef + 3)) + ((3 * Hw) * (yn * (2 + rapportoDef) - (rapportoDef * hinf))) - (2 * Math.Pow(yn, 2) * (Math.Pow(rapportoDef, 2) + 3 + (3 * rapportoDef))) - (2 * Math.Pow(rapportoDef, 2) * Math.Pow(hinf, 2)))
                Mrd_gom = (Ngom + tau_dt * EFt * n1 * tf * ((hinf - yn) / 12) * ((2 * yn) + (4 * hinf) - (3 * Hw))) / (Math.Pow(10, 6))

            End If

            ' Stored for the report; yn holds whichever value the chosen branch left.
            yn0_Global = yn0
            Mrd0_Global = Mrd0
            yn_Global = yn
            Mrd_Global = Mrd_gom


            Me.DetailsPF.Visible = True
            Me.GenRelazioneBT.Enabled = True


            ' As in shear, equality with the demand Med_Global counts as satisfied.
            If (Mrd_Global >= Med_Global) Then
                PFLBL.Text = MessageFormSatisfied
                PFLBL.ForeColor = Color.Green
                PFLBL.Location = New Point(29, 55)
                PFLBL.Visible = True
            Else
                PFLBL.Text = MessageFormNotSatisfied
                PFLBL.ForeColor = Color.Red
                PFLBL.Location = New Point(13, 55)
                PFLBL.Visible = True
            End If

        Else
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            If lang = "it-IT" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Inserire prima le caratteristiche della muratura e del rinforzo.",
                                                  "ATTENZIONE")
            ElseIf (lang = "en-EN") Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Insert the characteristics of the masonry and strengtheming system first.",
                                                  "ATTENTION")
            ElseIf lang = "es-ES" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Introduzca primero las características de la mampostería y el refuerzo.",
                                                  "ATENCIÓN")
            End If
        End If

    End Sub

    Private Sub GenRelazioneBT_Click(sender As Object, e As EventArgs) Handles GenRelazioneBT.Click
        Dim titolo As String

        ' The report title follows the same three language codes as the checks.
        If lang = "it-IT" Then
            titolo = "GaldaRel - Relazione di calcolo: parete in muratura rinforzata"
        ElseIf lang = "en-EN" Then
            titolo = "GaldaRel - Calculation report: strengthened masonry wall"
        ElseIf lang = "es-ES" Then
            titolo = "GaldaRel - Informe de cálculo: pared de mampostería reforzada"
        End If

        ' The masonry inputs are passed as the raw text-box strings, not parsed numbers.
        Dim dati = Relazione.Dati(ResCompTB.Text, ResTagTB.Text, ModElTB.Text, ModTraTB.Text, PeSpecTB.Text,
                                  ProdTB.Text, MaltaTB.Text, AnTB.Text, DMagliaTB.Text)
        ' The reinforcement modulus, strength and ultimate strain are appended with their units
        ' after the masonry data.
        dati.AddRange({"Ef = " & EfTB.Text & " N/mm²", "fT = " & fTTB.Text & " N/mm²", "εu = " & epsuTB.Text})

        ' Only the checks whose result label shows go into the report, with the figures of their
        ' details windows.
        Relazione.Genera(titolo, dati,
            Sub()
                ' Label visibility marks a check as run, so results never computed on this form
                ' stay out of the report.
                If TaglioLBL.Visible Then
                    Relazione.Intestazione("Verifica a taglio", "Shear check", "Verificación a cortante")
                    Relazione.Valore("Ved", Ved_Global, "kN")
                    Relazione.Valore("Vt", Vtr_Global, "kN")
                    Relazione.Valore("Vt,m", Vt_Global, "kN")
                    Relazione.Valore("Vt,f", Vtf_Global, "kN")
                    Relazione.Valore("Vt,c", Vtc_Global, "kN")
                    Relazione.Scrivi(TaglioLBL.Text)
                End If
                If PFLBL.Visible Then
                    Relazione.Intestazione("Verifica a pressoflessione", "Combined bending check", "Verificación a presoflexión")
                    Relazione.Valore("Med", Med_Global, "kNm")
                    Relazione.Valore("Mrd", Mrd_Global, "kNm")
                    Relazione.Valore("yn0", yn0_Global, "mm")
                    Relazione.Valore("Mrd0", Mrd0_Global, "kNm")
                    Relazione.Valore("yn", yn_Global, "mm")
                    Relazione.Scrivi(PFLBL.Text)
                End If
                ' The overturning label and its globals are not set anywhere on this form, but
                ' they are written in the same way when visible.
                If RibSemLBL.Visible Then
                    Relazione.Intestazione("Verifica a ribaltamento", "Overturning check", "Verificación a vuelco")
                    Relazione.Valore("Msd,top", Msdtop_Global, "kNm")
                    Relazione.Valore("Msd,base", Msdbase_Global, "kNm")
                    Relazione.Valore("M0d,top", M0dtop_Global, "kNm")
                    Relazione.Valore("M0d,base", M0dbase_Global, "kNm")
                    Relazione.Valore("Mrd,top", Mrdtop_Global, "kNm")
                    Relazione.Valore("Mrd,base", Mrdbase_Global, "kNm")
                    Relazione.Valore("Vsd", VsdRib_Global, "kN")
                    Relazione.Valore("Vrd,top", Vrdmtop_Global, "kN")
                    Relazione.Valore("Vrd,base", Vrdmbase_Global, "kN")
                    Relazione.Scrivi(RibSemLBL.Text)
                End If
            End Sub)
    End Sub
End Class
