''' <summary>
''' A form that, when it loads, copies design moments and shears from the shared VariabiliGlobali
''' values into read-only text boxes with one decimal place. It then runs six independent checks,
''' each comparing a resisting value against its acting value at the base or top. Each check sets a
''' verdict label to a pass (green) or fail (red) text in the language chosen by
''' VariabiliGlobali.lang.
''' </summary>
Public Class DettagliRibaltamento

    Private Sub DettagliRibaltamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These are typed As Object and are set only for "it-IT", "en-EN" or "es-ES". For any
        ' other lang value they stay Nothing, so the verdict labels get no text but still change
        ' colour.
        Dim Verifica_Soddisfatta As Object
        Dim Verifica_Non_Soddisfatta As Object

        If VariabiliGlobali.lang = "it-IT" Then

            Verifica_Soddisfatta = "VERIFICA SODDISFATTA"
            Verifica_Non_Soddisfatta = "VERIFICA NON SODDISFATTA"

        ElseIf VariabiliGlobali.lang = "en-EN" Then

            Verifica_Soddisfatta = "VERIFICATION SATISFIED"
            Verifica_Non_Soddisfatta = "VERIFICATION NOT SATISFIED"

        ElseIf VariabiliGlobali.lang = "es-ES" Then

            Verifica_Soddisfatta = "VERIFICACIÓN CONFORME"
            Verifica_Non_Soddisfatta = "VERIFICACIÓN NO CONFORME"

        End If

        ' "N1" rounds to one decimal with group separators, using the thread's current culture
        ' rather than lang. For example, 1234.56 shows as "1,234.6" under an English culture.
        MsdtopTB.Text = VariabiliGlobali.Msdtop_Global.ToString("N1")
        MsdbaseTB.Text = VariabiliGlobali.Msdbase_Global.ToString("N1")
        M0dbaseTB.Text = VariabiliGlobali.M0dbase_Global.ToString("N1")
        M0dtopTB.Text = VariabiliGlobali.M0dtop_Global.ToString("N1")
        ' The second pair of moment boxes repeats the same acting values beside the Mrd
        ' resistances, so each comparison can be read side by side.
        Msd2topTB.Text = VariabiliGlobali.Msdtop_Global.ToString("N1")
        Msd2BaseTB.Text = VariabiliGlobali.Msdbase_Global.ToString("N1")

        MrdTopTB.Text = VariabiliGlobali.Mrdtop_Global.ToString("N1")
        MRdBaseTB.Text = VariabiliGlobali.Mrdbase_Global.ToString("N1")

        VsdTB.Text = VariabiliGlobali.VsdRib_Global.ToString("N1")
        Vsd2TB.Text = VariabiliGlobali.VsdRib_Global.ToString("N1")
        VrdmtopTB.Text = VariabiliGlobali.Vrdmtop_Global.ToString("N1")
        VrdmbaseTB.Text = VariabiliGlobali.Vrdmbase_Global.ToString("N1")


        ' The comparison is >=, so equal values pass. For example, 120.0 against 120.0 is
        ' satisfied.
        If VariabiliGlobali.M0dbase_Global >= VariabiliGlobali.Msdbase_Global Then

            NRBASELBL.Text = Verifica_Soddisfatta
            NRBASELBL.ForeColor = Color.Green
            ' The failing text is longer, so in the else branch the label starts 16 pixels further
            ' left (23 instead of 39).
            NRBASELBL.Location = New Point(39, 92)

        Else

            NRBASELBL.Text = Verifica_Non_Soddisfatta
            NRBASELBL.ForeColor = Color.Red
            NRBASELBL.Location = New Point(23, 92)

        End If


        If VariabiliGlobali.M0dtop_Global >= VariabiliGlobali.Msdtop_Global Then

            NRTOPLBL.Text = Verifica_Soddisfatta
            NRTOPLBL.ForeColor = Color.Green
            NRTOPLBL.Location = New Point(39, 92)

        Else

            NRTOPLBL.Text = Verifica_Non_Soddisfatta
            NRTOPLBL.ForeColor = Color.Red
            NRTOPLBL.Location = New Point(23, 92)

        End If

        ' This check uses the same acting moments as the M0d checks above, compared against the
        ' Mrd resistances.
        If VariabiliGlobali.Mrdbase_Global >= VariabiliGlobali.Msdbase_Global Then

            RBASELBL.Text = Verifica_Soddisfatta
            RBASELBL.ForeColor = Color.Green
            RBASELBL.Location = New Point(39, 92)

        Else

            RBASELBL.Text = Verifica_Non_Soddisfatta
            RBASELBL.ForeColor = Color.Red
            RBASELBL.Location = New Point(23, 92)

        End If


        If VariabiliGlobali.Mrdtop_Global >= VariabiliGlobali.Msdtop_Global Then

            RTOPLBL.Text = Verifica_Soddisfatta
            RTOPLBL.ForeColor = Color.Green
            RTOPLBL.Location = New Point(39, 92)

        Else

            RTOPLBL.Text = Verifica_Non_Soddisfatta
            RTOPLBL.ForeColor = Color.Red
            RTOPLBL.Location = New Point(23, 92)

        End If

        ' One shear value, VsdRib, is checked against both the base and the top resistances.
        If VariabiliGlobali.Vrdmbase_Global >= VariabiliGlobali.VsdRib_Global Then

            VRBASELBL.Text = Verifica_Soddisfatta
            VRBASELBL.ForeColor = Color.Green
            VRBASELBL.Location = New Point(39, 92)

        Else

            VRBASELBL.Text = Verifica_Non_Soddisfatta
            VRBASELBL.ForeColor = Color.Red
            VRBASELBL.Location = New Point(23, 92)

        End If


        If VariabiliGlobali.Vrdmtop_Global >= VariabiliGlobali.VsdRib_Global Then

            VRTOPLBL.Text = Verifica_Soddisfatta
            VRTOPLBL.ForeColor = Color.Green
            VRTOPLBL.Location = New Point(39, 92)

        Else

            VRTOPLBL.Text = Verifica_Non_Soddisfatta
            VRTOPLBL.ForeColor = Color.Red
            VRTOPLBL.Location = New Point(23, 92)

        End If

    End Sub

End Class
