' Collects a masonry panel's material parameters, geometry and acting forces, and hands them to
' the rest of the program through the shared VariabiliGlobali module and MainForm. On load the
' form fills its combo boxes in the language held in lang and selects the first knowledge level.
' That selection fires LvlConCB_SelectedIndexChanged, which writes the matching confidence factor
' into FC_TB and VariabiliGlobali.FC_Global. The save button checks that all sixteen input boxes
' are filled and converts each one into a global. It then copies five material values onto
' MainForm, hides the earlier result controls there and hides this form.
Imports DevComponents.DotNetBar

Public Class TipologiaMuratura
    ''' <summary>
    ''' Form-level numeric state; in the code shown only FC is assigned, by SelectRes from FC_TB.
    ''' </summary>
    Dim w, tau0, EM, G, FC, fd As Double

    ''' <summary>
    ''' Re-reads the confidence factor from FC_TB into FC. A text that cannot be converted is
    ''' swallowed by the empty Catch, so FC keeps its previous value. No return value is assigned.
    ''' </summary>
    Private Function SelectRes()
        'Carico I Parametri Per Il Calcolo 
        Try


            FC = Convert.ToDouble(FC_TB.Text)

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Maps the chosen knowledge level to a confidence factor and publishes it. The three labels
    ''' must match, per language, the items Load added, because SelectedItem is compared with them
    ''' as strings.
    ''' </summary>
    Private Sub LvlconCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LvlConCB.SelectedIndexChanged
        Dim Li1, Li2, Li3 As String

        'Condizione Per La Selezione Della Lingua
        If lang = "it-IT" Then
            Li1 = "LC1"
            Li2 = "LC2"
            Li3 = "LC3"

        ElseIf lang = "en-EN" Then
            Li1 = "KL1"
            Li2 = "KL2"
            Li3 = "KL3"

        ElseIf lang = "es-ES" Then
            Li1 = "NC1"
            Li2 = "NC2"
            Li3 = "NC3"

        End If

        Dim CoF As Double


        ' Example: with lang "en-EN" and "KL2" selected, CoF is 1.2, FC_TB shows "1.20" and
        ' FC_Global becomes 1.2. Every level enables the same five material boxes; only the factor
        ' differs.
        If LvlConCB.SelectedItem = Li1 Then

            CoF = 1.35

            FC_TB.Text = CoF.ToString("N2")


            fdTB.Enabled = True
            tauTB.Enabled = True
            EM_TB.Enabled = True
            G_TB.Enabled = True
            w_TB.Enabled = True

        ElseIf LvlConCB.SelectedItem = Li2 Then

            CoF = 1.2

            FC_TB.Text = CoF.ToString("N2")

            fdTB.Enabled = True
            tauTB.Enabled = True
            EM_TB.Enabled = True
            G_TB.Enabled = True
            w_TB.Enabled = True

        ElseIf LvlConCB.SelectedItem = Li3 Then

            CoF = 1.0

            FC_TB.Text = CoF.ToString("N2")

            fdTB.Enabled = True
            tauTB.Enabled = True
            EM_TB.Enabled = True
            G_TB.Enabled = True
            w_TB.Enabled = True

        End If


        VariabiliGlobali.FC_Global = Convert.ToDouble(FC_TB.Text)

        Try
            SelectRes()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds the language-dependent lists. Materiali and the level labels stay Nothing unless lang
    ''' is one of the three handled codes.
    ''' </summary>
    Private Sub TipologiaMuratura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Li1, Li2, Li3, AskMr As String
        Dim Materiali As Array

        If lang = "es-ES" Then
            Materiali = New String(2) {"Tufo", "Ladrillos", "Calcarenita"}

        ElseIf lang = "en-EN" Then
            Materiali = New String(2) {"Tuff", "Bricks", "Macco"}

        ElseIf lang = "it-IT" Then
            Materiali = New String(2) {"Tufo", "Mattoni", "Macco"}

        End If

        'Condizione Per La Selezione Della Lingua
        If lang = "it-IT" Then
            Li1 = "LC1"
            Li2 = "LC2"
            Li3 = "LC3"
            AskMr = "Clicca per maggori dettagli."

        ElseIf lang = "en-EN" Then
            Li1 = "KL1"
            Li2 = "KL2"
            Li3 = "KL3"
            AskMr = "Clicca for more details."

        ElseIf lang = "es-ES" Then
            Li1 = "NC1"
            Li2 = "NC2"
            Li3 = "NC3"
            AskMr = "Haga clic para obtener más detalles."

        End If

        'Aggiungo testo al ballon TooltTip
        BalloonDettagli.ShowAlways = True
        BalloonDettagli.ShowCloseButton = False
        BalloonDettagli.SetBalloonText(InfoSpess, AskMr)
        BalloonDettagli.SetBalloonText(InfoAltezz, AskMr)
        BalloonDettagli.SetBalloonText(InfoLunghezz, AskMr)



        For Each item In Materiali

            MatCB.Items.Add(item)

        Next
        ' Selects the first material so the combo never starts empty.
        MatCB.SelectedItem = MatCB.Items(0)

        LvlConCB.Items.Add(Li1)
        LvlConCB.Items.Add(Li2)
        LvlConCB.Items.Add(Li3)


        ' Selecting the first level here triggers LvlConCB_SelectedIndexChanged. That sets FC_TB
        ' and FC_Global to 1.35 before the user touches the form, so the items must be added
        ' before this line.
        LvlConCB.SelectedItem = LvlConCB.Items(0)

    End Sub


    ''' <summary>
    ''' This handler and the five that follow have no Handles clause. Each one only refreshes FC
    ''' through SelectRes and ignores any exception.
    ''' </summary>
    Private Sub MaltaBuonaCB_CheckedChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub RicorsiCB_CheckedChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GiuntiSottiliCB_CheckedChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ConnessioneCB_CheckedChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub NucleoCB_CheckedChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub IniezioniCB_CheckedChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Validates and saves the panel data. The order of Campi sets the order of the required-field
    ''' check and decides which empty box receives focus.
    ''' </summary>
    Private Sub SaveTipMurBT_Click(sender As Object, e As EventArgs) Handles SaveTipMurBT.Click
        Dim CampiObbligatori, Modalita As String
        Dim Campi As Array

        Campi = {fdTB, tauTB, EM_TB, G_TB,
                    w_TB, SpessPannTB, AltezzPannTB,
                    LungPannTB, NedTB, VedTB,
                    MedTB, MsdtopTB, MsdbaseTB,
                    NsdtopTB, NsdbaseTB, VsdTB}


        ' Adds one for each filled box and subtracts one for each empty box. The total reaches
        ' UBound(Campi) + 1 = 16 only when none are empty; with one empty box it is 15 - 1 = 14.
        Dim CountTrue = 0
        For i = 0 To UBound(Campi)
            If (String.IsNullOrEmpty(Campi(i).Text)) Then
                CountTrue = CountTrue - 1
            Else
                CountTrue = CountTrue + 1
            End If
        Next

        ' Writes the tally to the console only; it plays no part in the decision.
        Console.WriteLine(CountTrue)

        If (CountTrue = UBound(Campi) + 1) Then

            'Condizione Per La Selezione Della Lingua
            If lang = "it-IT" Then
                ' Localized caption that MainForm's TipModBTX shows after a successful save.
                Modalita = "Modifica"

            ElseIf lang = "en-EN" Then
                Modalita = "Edit"

            ElseIf lang = "es-ES" Then
                Modalita = "Editar"

            End If

            Try

                'Salvo I Dati Metodo Per Metodo
                VariabiliGlobali.fm_Global = Convert.ToDouble(fdTB.Text)
                VariabiliGlobali.tau0_Global = Convert.ToDouble(tauTB.Text)
                VariabiliGlobali.EM_Global = Convert.ToDouble(EM_TB.Text)
                VariabiliGlobali.G_Global = Convert.ToDouble(G_TB.Text)
                VariabiliGlobali.w_Global = Convert.ToDouble(w_TB.Text)
                VariabiliGlobali.tw_Global = Convert.ToDouble(SpessPannTB.Text)
                VariabiliGlobali.Hw_Global = Convert.ToDouble(AltezzPannTB.Text)
                VariabiliGlobali.Lw_Global = Convert.ToDouble(LungPannTB.Text)
                VariabiliGlobali.Ned_Global = Convert.ToDouble(NedTB.Text)
                VariabiliGlobali.Ved_Global = Convert.ToDouble(VedTB.Text)
                VariabiliGlobali.Med_Global = Convert.ToDouble(MedTB.Text)
                VariabiliGlobali.Msdtop_Global = Convert.ToDouble(MsdtopTB.Text)
                VariabiliGlobali.Msdbase_Global = Convert.ToDouble(MsdbaseTB.Text)
                VariabiliGlobali.Nsdtop_Global = Convert.ToDouble(NsdtopTB.Text)
                VariabiliGlobali.Nsdbase_Global = Convert.ToDouble(NsdbaseTB.Text)
                VariabiliGlobali.VsdRib_Global = Convert.ToDouble(VsdTB.Text)


                VariabiliGlobali.fm_Global = Convert.ToDouble(fdTB.Text)
                VariabiliGlobali.tau0_Global = Convert.ToDouble(tauTB.Text)
                VariabiliGlobali.EM_Global = Convert.ToDouble(EM_TB.Text)
                VariabiliGlobali.G_Global = Convert.ToDouble(G_TB.Text)
                VariabiliGlobali.w_Global = Convert.ToDouble(w_TB.Text)


                ' Shows the five material values on MainForm as two-decimal text taken from the
                ' globals just set.
                MainForm.ResCompTB.Text = VariabiliGlobali.fm_Global.ToString("N2")
                MainForm.ResTagTB.Text = VariabiliGlobali.tau0_Global.ToString("N2")
                MainForm.ModElTB.Text = VariabiliGlobali.EM_Global.ToString("N2")
                MainForm.ModTraTB.Text = VariabiliGlobali.G_Global.ToString("N2")
                MainForm.PeSpecTB.Text = VariabiliGlobali.w_Global.ToString("N2")
                MainForm.TipModBTX.Text = Modalita


                ' Enables the reinforcement menu. It hides the earlier rib, shear and PF detail
                ' buttons and labels and disables report generation, so these stay hidden until
                ' MainForm updates them again.
                MainForm.CaratteristicheRinforzoToolStripMenuItem.Enabled = True

                MainForm.DetailsRibBT.Visible = False
                MainForm.DetailsTaglioBT.Visible = False
                MainForm.RibSemLBL.Visible = False
                MainForm.TaglioLBL.Visible = False
                MainForm.GenRelazioneBT.Enabled = False
                MainForm.DetailsPF.Visible = False
                MainForm.PFLBL.Visible = False

                ' Hides rather than closes the form, so the default instance and its entered
                ' values remain available.
                Me.Hide()

            Catch ex As Exception
                If lang = "it-IT" Then
                    MessageBoxEx.Show("Impossibile salvare i dati. Controllare i dati immessi.", "ATTENZIONE")
                ElseIf lang = "en-EN" Then
                    MessageBoxEx.Show("Unable to save data. Check input data.", "ATTENTION")
                ElseIf lang = "es-ES" Then
                    MessageBoxEx.Show("No se pueden guardar los datos. Compruebe los datos de entrada.", "ATENCIÓN")
                End If
            End Try

        Else

            ' Turns off glass styling and the buttons divider for message boxes before showing the
            ' warning.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False


            If lang = "it-IT" Then
                CampiObbligatori = "Compilare i campi vuoti."
                MessageBoxEx.Show(CampiObbligatori, "ATTENZIONE")

            ElseIf lang = "en-EN" Then
                CampiObbligatori = "Fill in the blank fields."
                MessageBoxEx.Show(CampiObbligatori, "ATTENTION")

            ElseIf lang = "es-ES" Then
                CampiObbligatori = "Completa los espacios en blanco."
                MessageBoxEx.Show(CampiObbligatori, "ATENCIÓN")

            End If

            ' Moves focus to the first empty box in Campi order, leaving the rest for the user to
            ' find.
            For i = 0 To UBound(Campi)
                If (String.IsNullOrEmpty(Campi(i).Text)) Then
                    Campi(i).Focus()
                    Exit For
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Without a Handles clause, like the checkbox handlers; it only refreshes FC through
    ''' SelectRes.
    ''' </summary>
    Private Sub TipoCB_SelectedIndexChanged(sender As Object, e As EventArgs)

        Try
            SelectRes()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The thickness, height and length icons all open the same InfoGeCTaglio form.
    ''' </summary>
    Private Sub InfoSpess_Click(sender As Object, e As EventArgs) Handles InfoSpess.Click
        InfoGeCTaglio.Show()
    End Sub

    Private Sub InfoAltezz_Click(sender As Object, e As EventArgs) Handles InfoAltezz.Click
        InfoGeCTaglio.Show()
    End Sub

    Private Sub InfoLunghezz_Click(sender As Object, e As EventArgs) Handles InfoLunghezz.Click
        InfoGeCTaglio.Show()
    End Sub

    ''' <summary>
    ''' Each numeric box passes its KeyPress event, together with the box itself, to chkSepDec.pv.
    ''' The same pattern repeats for all sixteen boxes in Campi.
    ''' </summary>
    Private Sub SpessPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SpessPannTB.KeyPress
        chkSepDec.pv(e, SpessPannTB)
    End Sub

    Private Sub AltezzPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AltezzPannTB.KeyPress
        chkSepDec.pv(e, AltezzPannTB)
    End Sub

    Private Sub LungPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LungPannTB.KeyPress
        chkSepDec.pv(e, LungPannTB)
    End Sub

    Private Sub NedTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NedTB.KeyPress
        chkSepDec.pv(e, NedTB)
    End Sub

    Private Sub VedTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VedTB.KeyPress
        chkSepDec.pv(e, VedTB)
    End Sub

    Private Sub MedTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MedTB.KeyPress
        chkSepDec.pv(e, MedTB)
    End Sub


    Private Sub NsdtopTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NsdtopTB.KeyPress
        chkSepDec.pv(e, NsdtopTB)
    End Sub

    Private Sub NsdbaseTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NsdbaseTB.KeyPress
        chkSepDec.pv(e, NsdbaseTB)
    End Sub

    Private Sub MsdtopTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MsdtopTB.KeyPress
        chkSepDec.pv(e, MsdtopTB)
    End Sub

    Private Sub MsdbaseTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MsdbaseTB.KeyPress
        chkSepDec.pv(e, MsdbaseTB)
    End Sub

    Private Sub VsdTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VsdTB.KeyPress
        chkSepDec.pv(e, VsdTB)
    End Sub

    Private Sub fdTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles fdTB.KeyPress
        chkSepDec.pv(e, fdTB)
    End Sub

    Private Sub tauTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tauTB.KeyPress
        chkSepDec.pv(e, tauTB)
    End Sub

    Private Sub EM_TB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EM_TB.KeyPress
        chkSepDec.pv(e, EM_TB)
    End Sub

    Private Sub G_TB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles G_TB.KeyPress
        chkSepDec.pv(e, G_TB)
    End Sub

    Private Sub w_TB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles w_TB.KeyPress
        chkSepDec.pv(e, w_TB)
    End Sub
End Class
