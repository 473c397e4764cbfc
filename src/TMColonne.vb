' Collects a column's masonry properties and section geometry in a dialog and, on save, copies
' them into shared globals and into the MFColonne form. The culture in lang picks the labels for
' section types, knowledge levels and materials, and each handler rebuilds the same strings so the
' selected combo item can be compared against them. Choosing a section type sets oRettSez and
' swaps which geometry boxes are shown, and typing dimensions fills the derived diagonal and area
' boxes. Saving checks that the required boxes are filled, parses them into the globals and hides
' the dialog, while closing it resets the caption of MFColonne.TipModBTX.
Imports System.Math
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Public Class TMColonne
    'Variabili della colonna
    Dim w, tau0, EM, G, FC, fd As Double

    Private Function SelectRes()
        Try
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Maps the selected knowledge level to a confidence factor and enables the five material
    ''' property boxes. The labels are rebuilt here because the combo holds only the translated
    ''' strings added in TMColonne_Load, so they must match those exactly; the three branches differ
    ''' only in the factor they write.
    ''' </summary>
    Private Sub LvlconCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LvlConCB.SelectedIndexChanged
        Dim CC1, CC2, CC3 As String
        If lang = "it-IT" Then
            CC1 = "LC1"
            CC2 = "LC2"
            CC3 = "LC3"
        ElseIf lang = "en-EN" Then
            CC1 = "KL1"
            CC2 = "KL2"
            CC3 = "KL3"
        ElseIf lang = "es-ES" Then
            CC1 = "NC1"
            CC2 = "NC2"
            CC3 = "NC3"
        End If

        If (LvlConCB.SelectedItem = CC1) Then
            ' Knowledge level 1 gives a confidence factor of 1.35, level 2 gives 1.20 and level 3
            ' gives 1.00, written with the current culture's decimal separator.
            FC_TB.Text = (1.35).ToString("N2")
            fdTB.Enabled = True
            tauTB.Enabled = True
            EM_TB.Enabled = True
            G_TB.Enabled = True
            w_TB.Enabled = True

        ElseIf (LvlConCB.SelectedItem = CC2) Then
            FC_TB.Text = (1.2).ToString("N2")
            fdTB.Enabled = True
            tauTB.Enabled = True
            EM_TB.Enabled = True
            G_TB.Enabled = True
            w_TB.Enabled = True

        ElseIf (LvlConCB.SelectedItem = CC3) Then
            FC_TB.Text = (1.0).ToString("N2")
            fdTB.Enabled = True
            tauTB.Enabled = True
            EM_TB.Enabled = True
            G_TB.Enabled = True
            w_TB.Enabled = True

        End If
        ' The confidence factor goes to the global on every level change, not only on save. The
        ' text is written and read back with the current culture.
        FCCol_Global = Convert.ToDouble(FC_TB.Text)

        Try
            SelectRes()
        Catch ex As Exception

        End Try
    End Sub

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

    Private Sub TipoCB_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            SelectRes()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the three combos and selects index 0 of each. Selecting the first section type raises
    ''' FoamSezTB_SelectedIndexChanged, so the dialog opens on the rectangular layout with oRettSez
    ''' True. Selecting the first knowledge level raises the level handler, which sets FC_TB to 1.35
    ''' and FCCol_Global.
    ''' </summary>
    Private Sub TMColonne_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Dichiarazione variabili primo combobox tipo sezione
        Dim Retta, Circ As String
        Dim CC1, CC2, CC3 As String
        Dim elencoMateriali As Array

        If lang = "it-IT" Then
            Retta = "Rettangolare"
            Circ = "Circolare"
            CC1 = "LC1"
            CC2 = "LC2"
            CC3 = "LC3"
            elencoMateriali = New String() {"Tufo", "Mattoni", "Macco"}
        ElseIf lang = "en-EN" Then
            Retta = "Rectangular"
            Circ = "Circular"
            CC1 = "KL1"
            CC2 = "KL2"
            CC3 = "KL3"
            elencoMateriali = New String() {"Tuff", "Bricks", "Macco"}
        ElseIf lang = "es-ES" Then
            Retta = "Rectangular"
            Circ = "Circular"
            CC1 = "NC1"
            CC2 = "NC2"
            CC3 = "NC3"
            elencoMateriali = New String() {"Tufo", "Ladrillos", "Calcarenita"}
        End If

        'Elenco del primo combobox di scelta della tipologia di sezione
        FoamSezTB.Items.Add(Retta)
        FoamSezTB.Items.Add(Circ)
        FoamSezTB.SelectedItem = FoamSezTB.Items.Item(0)

        'Elenco dei livelli di conoscenza
        LvlConCB.Items.Add(CC1)
        LvlConCB.Items.Add(CC2)
        LvlConCB.Items.Add(CC3)
        'default set select
        LvlConCB.SelectedItem = LvlConCB.Items.Item(0)

        ' Materials are added in the order of the culture's array, and index 0 is then selected,
        ' so the first entry of each array is the default material.
        For Each elemento In elencoMateriali
            MatCB.Items.Add(elemento)
        Next

        MatCB.SelectedItem = MatCB.Items.Item(0)

    End Sub

    ''' <summary>
    ''' Validates and stores the column data. The boxes to check depend on the selected section
    ''' type: ten for rectangular and eight for circular. The derived diagonal and area boxes are
    ''' left out of both lists because code fills them.
    ''' </summary>
    Private Sub SaveTipMurBT_Click(sender As Object, e As EventArgs) Handles SaveTipMurBT.Click
        'Variabili locali
        Dim elencocontrollo As Array
        Dim Retta, Circ, tbText As String

        'Cambiamento dicitura in base alle lingue
        If lang = "it-IT" Then
            tbText = "Modifica"
            Retta = "Rettangolare"
            Circ = "Circolare"
        ElseIf lang = "en-EN" Then
            tbText = "Edit"
            Retta = "Rectangular"
            Circ = "Circular"
        ElseIf lang = "es-ES" Then
            tbText = "Editar"
            Retta = "Rectangular"
            Circ = "Circular"
        End If

        'Note: compilazione array condizionata unicamente allo switch tipologia muratura rettangolare e circolare
        If FoamSezTB.SelectedItem = Retta Then
            elencocontrollo = New TextBox() {fdTB, tauTB, EM_TB, G_TB, w_TB, HwColTB, hColTB, bColTB, rcColTB, NsdTB}
        ElseIf FoamSezTB.SelectedItem = Circ Then
            elencocontrollo = New TextBox() {fdTB, tauTB, EM_TB, G_TB, w_TB, HwColTB, DiamColTB, NsdTB}
        End If

        'Controllo su textbox vuote
        Dim contatore As Integer = 0

        ' Empty boxes subtract one and filled boxes add one, so the total equals the list length
        ' only when every box has text. With the ten rectangular boxes and one empty, the count is
        ' 9 − 1 = 8, not 10, and the save is refused.
        For i = 0 To UBound(elencocontrollo)
            If String.IsNullOrEmpty(elencocontrollo(i).Text) Then
                contatore -= 1
            Else
                contatore += 1
            End If
        Next

        ' Chiusura finestra
        If contatore = UBound(elencocontrollo) + 1 Then
            Try
                ' Any text that does not parse throws inside this block, and the catch reports it.
                ' The dialog then stays open, and any globals assigned before the failure keep
                ' their new values until the next save.
                fmdCol_Global = Convert.ToDouble(fdTB.Text)
                tauCol_Global = Convert.ToDouble(tauTB.Text)
                ECol_Global = Convert.ToDouble(EM_TB.Text)
                GCol_Global = Convert.ToDouble(G_TB.Text)
                wCol_Global = Convert.ToDouble(w_TB.Text)
                If (oRettSez = True) Then
                    HwCol_Global = Convert.ToDouble(HwColTB.Text)
                    hCol_Global = Convert.ToDouble(hColTB.Text)
                    bCol_Global = Convert.ToDouble(bColTB.Text)
                    DCol_Global = Convert.ToDouble(DColTB.Text)
                    AmCol_Global = Convert.ToDouble(AmColTB.Text)
                    rcCol_Global = Convert.ToDouble(rcColTB.Text)
                Else
                    DiamCol_Global = Convert.ToDouble(DiamColTB.Text)
                    AmCCol_Global = Convert.ToDouble(AmCircTB.Text)
                End If
                NsdCol_Global = Convert.ToDouble(NsdTB.Text)
                fmdCol_Global = Convert.ToDouble(fdTB.Text)
                tauCol_Global = Convert.ToDouble(tauTB.Text)
                ECol_Global = Convert.ToDouble(EM_TB.Text)
                GCol_Global = Convert.ToDouble(G_TB.Text)
                wCol_Global = Convert.ToDouble(w_TB.Text)

                ' The five material values are shown on MFColonne with two decimals; the geometry
                ' and the axial load are not copied to MFColonne here, only to the globals.
                MFColonne.ResCompTB.Text = fmdCol_Global.ToString("N2")
                MFColonne.ResTagTB.Text = tauCol_Global.ToString("N2")
                MFColonne.ModElTB.Text = ECol_Global.ToString("N2")
                MFColonne.ModTraTB.Text = GCol_Global.ToString("N2")
                MFColonne.PeSpecTB.Text = wCol_Global.ToString("N2")

                ' After a save, the MFColonne button takes the edit wording, the reinforcement
                ' menu item becomes available, and the confinement details and report button are
                ' turned off.
                MFColonne.TipModBTX.Text = tbText
                MFColonne.CaratteristicheRinforzoToolStripMenuItem.Enabled = True
                MFColonne.DetailsConfBT.Visible = False
                MFColonne.ConfLBL.Visible = False
                MFColonne.GenRelazioneBT.Enabled = False
                ' Hide keeps the form and its entries for the next opening; it does not raise
                ' Closed, so the edit caption set above stays in place.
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
            ' With any box empty nothing is stored. The message is shown and focus goes to the
            ' first empty box in list order, which is the same order used for the check.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            If lang = "it-IT" Then
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
            ElseIf lang = "en-EN" Then
                MessageBoxEx.Show("Fill in the blank fields.", "ATTENTION")
            ElseIf lang = "es-ES" Then
                MessageBoxEx.Show("Completa los espacios en blanco.", "ATENCIÓN")
            End If

            For i = 0 To UBound(elencocontrollo)
                If String.IsNullOrEmpty(elencocontrollo(i).Text) Then
                    elencocontrollo(i).Focus()
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub HwColTB_Validated(sender As Object, e As EventArgs) Handles HwColTB.Validated, DiamColTB.Validated
        Try
            HwColTB.Text = HwColTB.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub bColTB_Validated(sender As Object, e As EventArgs) Handles bColTB.Validated
        Try
            bColTB.Text = bColTB.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub hColTB_Validated(sender As Object, e As EventArgs) Handles hColTB.Validated
        Try
            hColTB.Text = hColTB.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub rcColTB_Validated(sender As Object, e As EventArgs) Handles rcColTB.Validated
        Try
            rcColTB.Text = rcColTB.Text
            If Convert.ToDouble(rcColTB.Text) < 20 Then
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                If lang = "it-IT" Then
                    MessageBoxEx.Show("Il raggio di arrotondamento degli spigoli non può essere inferiore a 20 mm.", "ATTENZIONE")
                ElseIf lang = "en-EN" Then
                    MessageBoxEx.Show("The edge radius may not be less than 20 mm.", "ATTENTION")
                ElseIf lang = "es-ES" Then
                    MessageBoxEx.Show("El radio de redondeo de las esquinas no puede ser inferior a 20 mm.", "ATENCIÓN")
                End If
                rcColTB.Text = ""
                rcColTB.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NsdTB_Validated(sender As Object, e As EventArgs) Handles NsdTB.Validated
        Try
            NsdTB.Text = NsdTB.Text

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Derives the rectangular diagonal and area from h and b. For example, h 400 and b 300 give a
    ''' diagonal of 500 and an area of 120000, written as whole numbers with the current culture's
    ''' group separator. If either box is empty or does not parse, the exception is swallowed and
    ''' DColTB and AmColTB keep their last text.
    ''' </summary>
    Private Function CalcDeA()
        Try
            Dim hColRet, bColRet, DiagCol, AreaColRet As Double
            hColRet = Convert.ToDouble(hColTB.Text)
            bColRet = Convert.ToDouble(bColTB.Text)
            DiagCol = Sqrt(hColRet ^ 2 + bColRet ^ 2)
            AreaColRet = bColRet * hColRet
            DColTB.Text = DiagCol.ToString("N0")
            AmColTB.Text = AreaColRet.ToString("N0")
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Both dimension boxes recompute on every text change, so the derived boxes follow partial
    ''' input as it is typed.
    ''' </summary>
    Private Sub hColTB_TextChanged(sender As Object, e As EventArgs) Handles hColTB.TextChanged
        CalcDeA()
    End Sub

    Private Sub bColTB_TextChanged(sender As Object, e As EventArgs) Handles bColTB.TextChanged
        CalcDeA()
    End Sub

    ''' <summary>
    ''' Switches the geometry group between the rectangular and circular layouts and records the
    ''' choice in oRettSez, which the save handler reads to decide which geometry globals to fill.
    ''' The comparison strings must match the items added in TMColonne_Load.
    ''' </summary>
    Private Sub FoamSezTB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FoamSezTB.SelectedIndexChanged
        'Dichiarazione variabili primo combobox tipo sezione
        Dim Retta, Circ As String
        If lang = "it-IT" Then
            Retta = "Rettangolare"
            Circ = "Circolare"
        ElseIf lang = "en-EN" Then
            Retta = "Rectangular"
            Circ = "Circular"
        ElseIf lang = "es-ES" Then
            Retta = "Rectangular"
            Circ = "Circular"
        End If

        If (FoamSezTB.SelectedItem = Retta) Then
            oRettSez = True
            CarattGeomGP.Size = New Point(480, 215)
            bColLBL.Visible = True
            hColLBL.Visible = True
            MU2lbl.Visible = True
            MU3lbl.Visible = True
            bColTB.Visible = True
            hColTB.Visible = True
            DColLBL.Visible = True
            DColTB.Visible = True
            MU4lbl.Visible = True
            rcColTB.TabStop = True

            DiamLBL.Visible = False
            AmCircLBL.Visible = False
            mpediceLBL.Visible = False
            DiamColTB.Visible = False
            AmCircTB.Visible = False
            MUC1lbl.Visible = False
            MUC2lbl.Visible = False

        ElseIf (FoamSezTB.SelectedItem = Circ) Then
            oRettSez = False
            ' The circular layout shrinks the group height from 215 to 135. rcColTB is not hidden
            ' here; only its tab stop changes, and it is left out of the circular check list.
            CarattGeomGP.Size = New Point(480, 135)
            bColLBL.Visible = False
            hColLBL.Visible = False
            MU2lbl.Visible = False
            MU3lbl.Visible = False
            bColTB.Visible = False
            hColTB.Visible = False
            DColLBL.Visible = False
            DColTB.Visible = False
            MU4lbl.Visible = False
            rcColTB.TabStop = False

            DiamLBL.Visible = True
            AmCircLBL.Visible = True
            mpediceLBL.Visible = True
            DiamColTB.Visible = True
            AmCircTB.Visible = True
            MUC1lbl.Visible = True
            MUC2lbl.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Computes the circular area as πD²/4. For example, D 300 gives 70685.83, written as 70686
    ''' with the culture's group separator, and that rounded text is what the save handler stores in
    ''' AmCCol_Global. Empty or unparsable text leaves AmCircTB unchanged.
    ''' </summary>
    Private Sub DiamColTB_TextChanged(sender As Object, e As EventArgs) Handles DiamColTB.TextChanged
        Try
            Dim DiamColumn, AreaColCirc As Double
            DiamColumn = CDbl(DiamColTB.Text)
            AreaColCirc = PI * DiamColumn ^ 2 / 4
            AmCircTB.Text = AreaColCirc.ToString("N0")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each box the user types a number into passes its key event and itself to chkSepDec.pv.
    ''' AmColTB, DColTB and AmCircTB, which code fills, have no such handler.
    ''' </summary>
    Private Sub HwColTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles HwColTB.KeyPress
        chkSepDec.pv(e, HwColTB)
    End Sub

    Private Sub DiamColTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DiamColTB.KeyPress
        chkSepDec.pv(e, DiamColTB)
    End Sub

    Private Sub bColTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles bColTB.KeyPress
        chkSepDec.pv(e, bColTB)
    End Sub

    Private Sub rcColTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles rcColTB.KeyPress
        chkSepDec.pv(e, rcColTB)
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

    Private Sub hColTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles hColTB.KeyPress
        chkSepDec.pv(e, hColTB)
    End Sub

    Private Sub NsdTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NsdTB.KeyPress
        chkSepDec.pv(e, NsdTB)
    End Sub

    ''' <summary>
    ''' Restores the MFColonne caption to the select wording when the form is actually closed rather
    ''' than hidden; es-ES uses the English text.
    ''' </summary>
    Private Sub TMColonne_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Dim tbText As String
        'Cambiamento dicitura in base alle lingue
        If lang = "it-IT" Then
            tbText = "Seleziona muratura"
        ElseIf lang = "en-EN" Then
            tbText = "Set..."
        ElseIf lang = "es-ES" Then
            tbText = "Set..."
        End If

        MFColonne.TipModBTX.Text = tbText
    End Sub
End Class
