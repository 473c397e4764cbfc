''' <summary>
''' Form that collects material, grout, exposure and numeric entries, then passes them to shared
''' globals and to the MFColonne window. On load it fills its three lists in the language held in
''' lang and calls prodToMat.chooseProd with the product and material boxes. That call runs again
''' whenever the material changes. Saving is possible only while oColonne is True: it converts the
''' entry boxes, copies texts to MFColonne, derives eta_Global from exposure and material, and hides
''' the form so the entries stay for the next edit. Closing the form instead resets the main
''' window's selection button text.
''' </summary>
Public Class TRColonneC
    Private Sub TRColonneC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim mate, malta As Array
            Dim esp As Array

            ' The arrays are filled only for it-IT, en-EN and es-ES. For any other lang they stay
            ' Nothing, the first For Each throws, and the empty Catch leaves every list unfilled
            ' with no message.
            If lang = "it-IT" Then
                mate = {"Vetro", "Basalto", "Acciaio"}
                malta = {"VELVODOR GROUT WALL M15"}
                esp = {"Interna", "Esterna", "Ambiente aggressivo"}
            ElseIf lang = "en-EN" Then
                mate = {"Glass", "Basalt", "Steel"}
                malta = {"VELVODOR GROUT WALL M15"}
                esp = {"Internal", "External", "Aggressive environment"}
            ElseIf lang = "es-ES" Then
                mate = {"Vidrio", "Basalto", "Acero"}
                malta = {"VELVODOR GROUT WALL M15"}
                esp = {"Internos", "Esternos", "Medioambiente agresivo"}
            End If

            For Each m In mate
                Me.MatRCB.Items.Add(m)
            Next
            ' Every array holds at least one entry, so Items(0) exists and the first entry becomes
            ' the default selection.
            MatRCB.SelectedItem = MatRCB.Items(0)

            For Each m In malta
                Me.TipMaltaCB.Items.Add(m)
            Next
            TipMaltaCB.SelectedItem = TipMaltaCB.Items(0)

            For Each es In esp
                Me.EsposCB.Items.Add(es)
            Next
            EsposCB.SelectedItem = EsposCB.Items(0)

            ' This runs only after the material default is set. MatRCB_SelectedIndexChanged
            ' repeats the same call on later material changes.
            prodToMat.chooseProd(ProdCB, MatRCB)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged
        propRinforzo.propRinf()
    End Sub

    Private Sub SaveEditRinfBT_Click(sender As Object, e As EventArgs) Handles SaveEditRinfBT.Click

        Try

            Dim interna, esterna, ambienteAggr, edit, carbonio, vetro As String

            If lang = "it-IT" Then
                interna = "Interna"
                esterna = "Esterna"
                ambienteAggr = "Ambiente aggressivo"
                edit = "Modifica"
                carbonio = "Carbonio"
                vetro = "Vetro"
            ElseIf lang = "en-EN" Then
                interna = "Internal"
                esterna = "External"
                ambienteAggr = "Aggressive environment"
                edit = "Edit"
                carbonio = "Carbon"
                vetro = "Glass"
            ElseIf lang = "es-ES" Then
                interna = "Internos"
                esterna = "Esternos"
                ambienteAggr = "Medioambiente agresivo"
                edit = "Editar"
                carbonio = "Carbon"
                vetro = "Vidrio"
            End If

            ' When oColonne is not True, the click does nothing: nothing is saved, no message
            ' appears and the dialog stays open.
            If oColonne = True Then
                ' Only these two fields are checked; if any Convert call below throws, the Catch
                ' reports it, the dialog stays open, the main window keeps its values, and the
                ' globals set before the failure keep their new values.
                If nsTB.Text <> "" And tmatTB.Text <> "" Then

                    'passaggio variabili per disegno
                    fT_Global = Convert.ToDouble(fTTB.Text)
                    epsu_Global = Convert.ToDouble(epsuTB.Text)
                    Ef_Global = Convert.ToDouble(EfTB.Text)
                    An_Global = Convert.ToDouble(AnTB.Text)
                    ' Convert.ToInt16 throws above 32767, so a long digit string in nsTB ends in
                    ' the Catch message instead of a saved count.
                    nl_Global = Convert.ToInt16(nsTB.Text)
                    tf_Global = Convert.ToDouble(tfTB.Text)
                    tmat_Global = Convert.ToDouble(tmatTB.Text)

                    ' Only texts go to the main window; the numeric values travel through the
                    ' globals set above.
                    MFColonne.ProdTB.Text = ProdCB.Text
                    MFColonne.MaltaTB.Text = TipMaltaCB.Text

                    MFColonne.AnTB.Text = AnTB.Text
                    MFColonne.DMagliaTB.Text = DMagliaTB.Text
                    ' The main window's button keeps this localized edit label until the form is
                    ' closed, when TRColonneC_Closed replaces it.
                    MFColonne.SelRinfBT.Text = edit

                    ' The factor is chosen by comparing the selected text with the localized
                    ' labels, so these strings must match the lists loaded in
                    ' TRColonneC_Load. Interna gives 0.9, Esterna 0.8, and an aggressive
                    ' environment 0.7, or 0.8 for carbon.
                    If EsposCB.SelectedItem = interna Then
                        If MatRCB.SelectedItem = vetro Then
                            eta_Global = 0.9
                        Else
                            eta_Global = 0.9
                        End If
                    ElseIf EsposCB.SelectedItem = esterna Then
                        If MatRCB.SelectedItem = vetro Then
                            eta_Global = 0.8
                        Else
                            eta_Global = 0.8
                        End If
                    ElseIf EsposCB.SelectedItem = ambienteAggr Then
                        If MatRCB.SelectedItem = vetro Then
                            eta_Global = 0.7
                        ElseIf MatRCB.SelectedItem = carbonio Then
                            eta_Global = 0.8
                        Else
                            ' Steel or basalt in an aggressive environment reaches this branch;
                            ' for example, en-EN with Aggressive environment and Steel gives 0.7.
                            eta_Global = 0.7
                        End If
                    End If

                    ' Every successful save hides the details button and label on the main window
                    ' and disables report generation there.
                    MFColonne.DetailsConfBT.Visible = False
                    MFColonne.GenRelazioneBT.Enabled = False
                    MFColonne.ConfLBL.Visible = False

                    ' Hide keeps the instance and its entered values and does not raise Closed, so
                    ' the edit label set above stays on the button.
                    Me.Hide()
                Else
                    ' These are shared MessageBoxEx settings, so they also apply to boxes shown
                    ' later, including the Catch messages.
                    DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                    DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False

                    If lang = "it-IT" Then
                        DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                    ElseIf lang = "en-EN" Then
                        DevComponents.DotNetBar.MessageBoxEx.Show("Fill in the blank fields.", "ATTENTION")
                    ElseIf lang = "es-ES" Then
                        DevComponents.DotNetBar.MessageBoxEx.Show("Completa los espacios en blanco.", "ATENCIÓN")
                    End If
                End If
            End If

        Catch ex As Exception
            ' For a lang outside the three handled, the exception is swallowed with no message.
            If lang = "it-IT" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Impossibile salvare i dati. Controllare i dati immessi.", "ATTENZIONE")
            ElseIf lang = "en-EN" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("Unable to save data. Check input data.", "ATTENTION")
            ElseIf lang = "es-ES" Then
                DevComponents.DotNetBar.MessageBoxEx.Show("No se pueden guardar los datos. Compruebe los datos de entrada.", "ATENCIÓN")
            End If
        End Try
    End Sub

    Private Sub Label28_Click(sender As Object, e As EventArgs)

        ' Show opens Infodf without blocking this form.
        Infodf.Show()

    End Sub

    Private Sub nsTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles nsTB.KeyPress
        ' Asc gives the character code, which is compared with Keys.D0 (48), Keys.D9 (57) and
        ' Keys.Back (8).
        Dim dato As Int16 = Asc(e.KeyChar)

        ' Only digits and codes 8 and 24 pass; any other key becomes Chr(0). For example,
        ' "5" (53) passes and "a" (97) is replaced.
        If dato < Keys.D0 And dato <> 24 And dato <> Keys.Back Then
            dato = 0
        ElseIf dato > Keys.D9 Then
            dato = 0
        End If

        ' Zero is rejected in first place only, so the layer count cannot start with 0.
        If e.KeyChar = "0" And nsTB.SelectionStart = 0 Then
            dato = 0
        End If

        e.KeyChar = Chr(dato)

    End Sub

    Private Sub tmatTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tmatTB.KeyPress
        ' Key filtering for this box is handed to chkSepDec.pv, together with the box itself.
        chkSepDec.pv(e, tmatTB)
    End Sub

    Private Sub TRColonneC_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Dim sel As String
        If lang = "it-IT" Then
            sel = "Seleziona rinforzo"
        ElseIf lang = "en-EN" Then
            sel = "Select..."
        ElseIf lang = "es-ES" Then
            sel = "Selecciona..."
        End If
        ' Closing drops any edit label and restores the localized select text; for an unhandled
        ' lang, sel is Nothing.
        MFColonne.SelRinfBT.Text = sel
    End Sub

    Private Sub MatRCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRCB.SelectedIndexChanged
        ' Each material change reruns the same product call made at the end of TRColonneC_Load.
        prodToMat.chooseProd(ProdCB, MatRCB)
    End Sub
End Class
