' A dialog form whose Load fills the material, mortar and exposure combo boxes with texts in the
' language set in VariabiliGlobali.lang, then enables dfTB in oPareti mode or clears and disables
' it in oColonne mode. On save, the typed values are converted into fields of VariabiliGlobali and
' copied as text onto MainForm or MFColonne, and eta_Global is picked from the chosen exposure and
' material. The target form then hides its result controls and this dialog hides itself. Key
' handlers limit what can be typed into nsTB, TB_nsRete and dfTB, and changing the material or
' product box calls prodToMat or propRinforzo.
Imports DevComponents.DotNetBar

Public Class TipologiaRinforzo

    Private Sub TipologiaRinforzo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each array holds the display texts for one combo box in the current language, and
        ' SaveEditRinfBT_Click compares the selections against its own copies of these texts, so
        ' the two sets of strings must stay identical per language.
        Dim materiali As Array
        Dim malte As Array
        Dim esposizioni As Array

        Dim materiale As Object
        Dim malta As Object

        Try

            If VariabiliGlobali.lang = "it-IT" Then

                materiali = {"Vetro", "Basalto", "Acciaio"}
                malte = {"VELVODOR GROUT WALL M15"}
                esposizioni = {"Interna", "Esterna", "Ambiente aggressivo"}

            ElseIf VariabiliGlobali.lang = "en-EN" Then

                materiali = {"Glass", "Basalt", "Steel"}
                malte = {"VELVODOR GROUT WALL M15"}
                esposizioni = {"Internal", "External", "Aggressive environment"}

            ElseIf VariabiliGlobali.lang = "es-ES" Then

                materiali = {"Vidrio", "Basalto", "Acero"}
                malte = {"VELVODOR GROUT WALL M15"}
                esposizioni = {"Internos", "Esternos", "Medioambiente agresivo"}

            End If

            For Each materiale In materiali

                MatRCB.Items.Add(materiale)

            Next

            ' Selecting item 0 needs at least one entry in the list; an empty array would make
            ' Items.Item(0) throw, and the empty Catch would then skip the remaining steps of
            ' Load.
            MatRCB.SelectedItem = MatRCB.Items.Item(0)

            For Each malta In malte

                TipMaltaCB.Items.Add(malta)

            Next

            TipMaltaCB.SelectedItem = TipMaltaCB.Items.Item(0)

            For Each esposizione As Object In esposizioni

                EsposCB.Items.Add(esposizione)

            Next

            EsposCB.SelectedItem = EsposCB.Items.Item(0)

            ' Runs after MatRCB has its items and a selection, with the same arguments that
            ' MatRCB_SelectedIndexChanged passes later.
            prodToMat.chooseProd(ProdCB, MatRCB)

            ' If neither flag is True, dfTB keeps whatever Enabled state and text it already has.
            If VariabiliGlobali.oPareti = True Then

                dfTB.Enabled = True

            ElseIf VariabiliGlobali.oColonne = True Then

                dfTB.Enabled = False
                dfTB.Text = ""

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged

        propRinforzo.propRinf()

    End Sub

    Private Sub SaveEditRinfBT_Click(sender As Object, e As EventArgs) Handles SaveEditRinfBT.Click
        Dim editIt As String
        Dim vetIt As String
        Dim basIt As String
        Dim acIt As String
        Dim carbonioIt As String
        Dim interIt As String
        Dim eIt As String
        Dim ambIt As String

        Try

            ' These strings are the texts the combo boxes show in each language, so a selection is
            ' matched by its text rather than by its index.
            If VariabiliGlobali.lang = "it-IT" Then
                editIt = "Modifica"
                vetIt = "Vetro"
                basIt = "Basalto"
                acIt = "Acciaio"
                carbonioIt = "Carbonio"
                interIt = "Interna"
                eIt = "Esterna"
                ambIt = "Ambiente aggressivo"

            ElseIf VariabiliGlobali.lang = "en-EN" Then
                editIt = "Edit"
                vetIt = "Glass"
                basIt = "Basalt"
                acIt = "Steel"
                carbonioIt = "Carbon"
                interIt = "Internal"
                eIt = "External"
                ambIt = "Aggressive environment"

            ElseIf VariabiliGlobali.lang = "es-ES" Then

                editIt = "Editar"
                vetIt = "Vidrio"
                basIt = "Basalto"
                acIt = "Acero"
                carbonioIt = "Carbon"
                interIt = "Internos"
                eIt = "Esternos"
                ambIt = "Medioambiente agresivo"

            End If

            If VariabiliGlobali.oPareti = True Then
                If nsTB.Text <> "" And dfTB.Text <> "" And TB_nsRete.Text <> "" Then

                    ' The conversions come before the form fields are written. If a conversion
                    ' throws, the Catch reports it, the main window keeps its values, the globals
                    ' are only partly updated, and the dialog stays open.
                    VariabiliGlobali.fT_Global = Convert.ToDouble(fTTB.Text)
                    VariabiliGlobali.epsu_Global = Convert.ToDouble(epsuTB.Text)
                    VariabiliGlobali.Ef_Global = Convert.ToDouble(EfTB.Text)
                    VariabiliGlobali.An_Global = Convert.ToDouble(AnTB.Text)
                    ' Convert.ToInt16 overflows above 32767, which the Catch reports.
                    VariabiliGlobali.nl_Global = Convert.ToInt16(nsTB.Text)
                    VariabiliGlobali.tf_Global = Convert.ToDouble(tfTB.Text)
                    VariabiliGlobali.df_Global = Convert.ToDouble(dfTB.Text)
                    VariabiliGlobali.nsrete_Global = Convert.ToDouble(TB_nsRete.Text)

                    MainForm.ProdTB.Text = ProdCB.Text
                    MainForm.MaltaTB.Text = TipMaltaCB.Text
                    MainForm.EfTB.Text = EfTB.Text
                    MainForm.fTTB.Text = fTTB.Text
                    MainForm.epsuTB.Text = epsuTB.Text
                    MainForm.AnTB.Text = AnTB.Text
                    MainForm.DMagliaTB.Text = DMagliaTB.Text
                    MainForm.SelRinfBT.Text = editIt

                    ' For example, "External" gives 0.8 with any material, and "Aggressive
                    ' environment" gives 0.7 for "Glass", 0.8 for "Carbon" and 0.7 for anything
                    ' else. If the exposure matches none of the three texts, eta_Global keeps its
                    ' previous value.
                    If EsposCB.SelectedItem = interIt Then
                        If MatRCB.SelectedItem = vetIt Then
                            VariabiliGlobali.eta_Global = 0.9
                        Else
                            VariabiliGlobali.eta_Global = 0.9
                        End If

                    ElseIf EsposCB.SelectedItem = eIt Then
                        If MatRCB.SelectedItem = vetIt Then
                            VariabiliGlobali.eta_Global = 0.8
                        Else
                            VariabiliGlobali.eta_Global = 0.8
                        End If

                    ElseIf EsposCB.SelectedItem = ambIt Then
                        If MatRCB.SelectedItem = vetIt Then
                            VariabiliGlobali.eta_Global = 0.7
                        ElseIf MatRCB.SelectedItem = carbonioIt Then
                            VariabiliGlobali.eta_Global = 0.8
                        Else
                            VariabiliGlobali.eta_Global = 0.7
                        End If
                    End If

                    ' The detail buttons and labels on MainForm are hidden and GenRelazioneBT is
                    ' disabled once new inputs are stored.
                    MainForm.DetailsRibBT.Visible = False
                    MainForm.DetailsTaglioBT.Visible = False
                    MainForm.RibSemLBL.Visible = False
                    MainForm.TaglioLBL.Visible = False
                    MainForm.GenRelazioneBT.Enabled = False
                    MainForm.DetailsPF.Visible = False
                    MainForm.PFLBL.Visible = False
                    ' Hide rather than Close keeps this form and its control values, so reopening
                    ' it shows the last entries.
                    Me.Hide()

                Else

                    ' These are shared MessageBoxEx settings, so they also apply to later message
                    ' boxes, including the one shown by the Catch.
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False

                    If VariabiliGlobali.lang = "it-IT" Then
                        MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                    ElseIf VariabiliGlobali.lang = "en-EN" Then
                        MessageBoxEx.Show("Fill in the blank fields.", "ATTENTION")
                    ElseIf VariabiliGlobali.lang = "es-ES" Then
                        MessageBoxEx.Show("Completa los espacios en blanco.", "ATENCIÓN")
                    End If

                End If

            End If

            ' This is a separate If, not an ElseIf, so if both flags were True the walls branch
            ' and this branch would both run.
            If VariabiliGlobali.oColonne = True Then
                ' Only nsTB is required here because dfTB is disabled and emptied in this mode and
                ' TB_nsRete is not read.
                If nsTB.Text <> "" Then

                    ' df_Global and nsrete_Global are not written in this branch and keep whatever
                    ' values they already held.
                    VariabiliGlobali.fT_Global = Convert.ToDouble(fTTB.Text)
                    VariabiliGlobali.epsu_Global = Convert.ToDouble(epsuTB.Text)
                    VariabiliGlobali.Ef_Global = Convert.ToDouble(EfTB.Text)
                    VariabiliGlobali.An_Global = Convert.ToDouble(AnTB.Text)
                    VariabiliGlobali.nl_Global = Convert.ToInt16(nsTB.Text)
                    VariabiliGlobali.tf_Global = Convert.ToDouble(tfTB.Text)

                    ' MFColonne receives fewer fields than MainForm: EfTB, fTTB and epsuTB reach
                    ' it only through the globals set above.
                    MFColonne.ProdTB.Text = ProdCB.Text
                    MFColonne.MaltaTB.Text = TipMaltaCB.Text
                    MFColonne.AnTB.Text = AnTB.Text
                    MFColonne.DMagliaTB.Text = DMagliaTB.Text
                    MFColonne.SelRinfBT.Text = editIt

                    ' Same eta table as in the oPareti branch, so a change to one table must be
                    ' made to the other as well.
                    If EsposCB.SelectedItem = interIt Then
                        If MatRCB.SelectedItem = vetIt Then
                            VariabiliGlobali.eta_Global = 0.9
                        Else
                            VariabiliGlobali.eta_Global = 0.9
                        End If

                    ElseIf EsposCB.SelectedItem = eIt Then
                        If MatRCB.SelectedItem = vetIt Then
                            VariabiliGlobali.eta_Global = 0.8
                        Else
                            VariabiliGlobali.eta_Global = 0.8
                        End If

                    ElseIf EsposCB.SelectedItem = ambIt Then
                        If MatRCB.SelectedItem = vetIt Then
                            VariabiliGlobali.eta_Global = 0.7
                        ElseIf MatRCB.SelectedItem = carbonioIt Then
                            VariabiliGlobali.eta_Global = 0.8
                        Else
                            VariabiliGlobali.eta_Global = 0.7
                        End If
                    End If

                    ' As in the oPareti branch, the detail controls on MFColonne are hidden and
                    ' GenRelazioneBT is disabled before the dialog hides.
                    MFColonne.DetailsConfBT.Visible = False
                    MFColonne.GenRelazioneBT.Enabled = False
                    MFColonne.ConfLBL.Visible = False
                    Me.Hide()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False

                    If VariabiliGlobali.lang = "it-IT" Then
                        MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                    ElseIf VariabiliGlobali.lang = "en-EN" Then
                        MessageBoxEx.Show("Fill in the blank fields.", "ATTENTION")
                    ElseIf VariabiliGlobali.lang = "es-ES" Then
                        MessageBoxEx.Show("Completa los espacios en blanco.", "ATENCIÓN")
                    End If

                End If
            End If

        Catch ex As Exception
            ' Conversion and overflow errors from either branch land here; the dialog stays
            ' visible so the user can correct the input.
            If VariabiliGlobali.lang = "it-IT" Then
                MessageBoxEx.Show("Impossibile salvare i dati. Controllare i dati immessi.", "ATTENZIONE")
            ElseIf VariabiliGlobali.lang = "en-EN" Then
                MessageBoxEx.Show("Unable to save data. Check input data.", "ATTENTION")
            ElseIf VariabiliGlobali.lang = "es-ES" Then
                MessageBoxEx.Show("No se pueden guardar los datos. Compruebe los datos de entrada.", "ATENCIÓN")
            End If
        End Try

    End Sub

    Private Sub Label28_Click(sender As Object, e As EventArgs) Handles Label28.Click
        Infodf.Show()
    End Sub

    ''' <summary>
    ''' Keys.D0 to Keys.D9 are character codes 48 to 57 and Keys.Back is 8, so only digits,
    ''' backspace and code 24 get through. Setting KeyChar to Chr(0) swallows the key.
    ''' A zero is refused only as the first digit.
    ''' </summary>
    Private Sub nsTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles nsTB.KeyPress, TB_nsRete.KeyPress
        ' The handler serves both nsTB and TB_nsRete, which is why the sender is cast to TextBox
        ' below rather than a fixed box being named.
        Dim ascicode As Short = Asc(e.KeyChar)

        ' For example, "a" is code 97, passes this first test, is caught by the next one as
        ' greater than Keys.D9 (57), and becomes 0.
        If ascicode < Keys.D0 And ascicode <> 24 And ascicode <> Keys.Back Then
            ascicode = 0
        ElseIf ascicode > Keys.D9 Then
            ascicode = 0
        End If

        ' The digit 0 is refused in first place only, so a count cannot start with it but 10 can
        ' be typed.
        If e.KeyChar = "0" And CType(sender, TextBox).SelectionStart = 0 Then
            ascicode = 0
        End If

        ' Accepted keys keep their own character, because ascicode still holds their original
        ' code.
        e.KeyChar = Chr(ascicode)

    End Sub

    Private Sub dfTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dfTB.KeyPress
        chkSepDec.pv(e, dfTB)
    End Sub

    Private Sub MatRCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRCB.SelectedIndexChanged

        ' Repeats the call made at the end of Load whenever the material selection changes, so
        ' ProdCB is handled again for the new material.
        prodToMat.chooseProd(ProdCB, MatRCB)

    End Sub

End Class
