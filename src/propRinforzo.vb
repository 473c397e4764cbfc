' Looks up six reinforcement properties for the chosen product and masonry material, and writes
' them as text into one form's text boxes. propRinf branches first on lang, then on oPareti, which
' picks either TipologiaMuratura with TipologiaRinforzo or TMColonne with TRColonneC. It then
' branches on the material in MatCB and the product in ProdCB. The product names must match the
' ones chooseProd loads, so the two modules have to change together. All figures are hard-coded
' literals, and the en-EN and es-ES branches hold the same figures under translated material
' names.
Option Explicit On

Module propRinforzo
    ''' <summary>
    ''' Reads only global state and form controls and returns nothing. Its sole effect is the six
    ''' text boxes it overwrites, and chooseProd calls it after selecting a product.
    ''' </summary>
    Sub propRinf()
        ' Locals are reset on every call. When no product Case matches, dMaglia stays Nothing and
        ' the five numbers stay 0, and those defaults are what get written to the text boxes.
        Dim dMaglia As String
        Dim an, fT, efT, epsU, tf As Double

        ' Any exception below ends the call silently through the empty Catch. Text boxes written
        ' before the failure keep their new text and the rest stay unchanged.
        Try


            ' Only en-EN and es-ES are handled. For any other lang value, it-IT included, no
            ' branch runs and every text box keeps its previous text.
            If lang = "en-EN" Then
                ' True takes the material from TipologiaMuratura and the product from
                ' TipologiaRinforzo, and writes to TipologiaRinforzo. False uses TMColonne and
                ' TRColonneC instead, with the same table of figures.
                If oPareti = True Then
                    ' SelectedItem is compared against string literals, so the combo items must be
                    ' these exact English labels.
                    Select Case TipologiaMuratura.MatCB.SelectedItem
                        Case "Bricks"
                            ' For a fixed product, dMaglia, an, efT and tf are the same under
                            ' every material. The material only moves fT and, for BASALT&STEEL
                            ' 200, epsU.
                            Select Case TipologiaRinforzo.ProdCB.SelectedItem
                                ' Example: Bricks with this product gives fT 973.18, Tuff gives
                                ' 990.46 and any other material gives 983.3, so fTTB shows one of
                                ' those three numbers.
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 973.18
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                ' The "&" is part of the literal and must match the text
                                ' chooseProd adds for this product.
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 991.29
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                ' STEEL 750 carries the highest fT of the three products under
                                ' every material, from 1556.48 for Bricks to 1652.29 for Tuff.
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1556.48
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        ' Tuff gives the highest fT of the three material cases for every product,
                        ' for example 1027.3 against 991.29 for Bricks with BASALT&STEEL 200.
                        Case "Tuff"
                            Select Case TipologiaRinforzo.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 990.46
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1027.3
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1652.29
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        ' Any material text other than Bricks or Tuff takes these figures, whose
                        ' fT sits between the Bricks and Tuff values for each product.
                        Case Else
                            Select Case TipologiaRinforzo.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 983.3
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1018.2
                                    efT = 221400.0
                                    ' This is the one epsU that depends on material: BASALT&STEEL
                                    ' 200 gets 0.0143 here but 0.0199 under Bricks and Tuff.
                                    epsU = 0.0143
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1586.92
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                    End Select

                    ' The six results are written after the lookup, so a product name with no
                    ' matching Case still overwrites the boxes, leaving DMagliaTB blank and the
                    ' others showing "0".
                    TipologiaRinforzo.DMagliaTB.Text = dMaglia
                    ' ToString uses the current culture, so the decimal separator shown, such as
                    ' 72.5 versus 72,5, follows the thread's culture settings.
                    TipologiaRinforzo.AnTB.Text = an.ToString
                    TipologiaRinforzo.fTTB.Text = fT.ToString
                    TipologiaRinforzo.EfTB.Text = efT.ToString
                    TipologiaRinforzo.epsuTB.Text = epsU.ToString
                    TipologiaRinforzo.tfTB.Text = tf.ToString
                Else
                    ' Runs the same lookup as the True branch, reading the material from TMColonne
                    ' and the product from TRColonneC. The figures are identical, so a change to
                    ' one table must be repeated here.
                    Select Case TMColonne.MatCB.SelectedItem
                        Case "Bricks"
                            Select Case TRColonneC.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 973.18
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 991.29
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1556.48
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        ' Tuff yields the same figures here as in the TipologiaMuratura branch,
                        ' for example fT 1027.3 for BASALT&STEEL 200.
                        Case "Tuff"
                            Select Case TRColonneC.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 990.46
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1027.3
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1652.29
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        ' Fallback for any other material text, with the same values as the first
                        ' Case Else table, epsU 0.0143 for BASALT&STEEL 200 included.
                        Case Else
                            Select Case TRColonneC.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 983.3
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1018.2
                                    efT = 221400.0
                                    epsU = 0.0143
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1586.92
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                    End Select

                    ' Example: en-EN with Bricks and VELVODOR STEEL 750 writes "3x2", 82.8,
                    ' 1556.48, 277090, 0.014 and 0.083 into TRColonneC's boxes.
                    TRColonneC.DMagliaTB.Text = dMaglia
                    TRColonneC.AnTB.Text = an.ToString
                    TRColonneC.fTTB.Text = fT.ToString
                    TRColonneC.EfTB.Text = efT.ToString
                    TRColonneC.epsuTB.Text = epsU.ToString
                    TRColonneC.tfTB.Text = tf.ToString
                End If
            ElseIf lang = "es-ES" Then
                ' oPareti chooses the form pair exactly as in the en-EN branch.
                If oPareti = True Then
                    Select Case TipologiaMuratura.MatCB.SelectedItem
                        ' Ladrillos carries the Bricks figures and Tufo the Tuff figures. Each
                        ' number here has a twin in the en-EN branch that must be kept equal.
                        Case "Ladrillos"
                            Select Case TipologiaRinforzo.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 973.18
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 991.29
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1556.48
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        Case "Tufo"
                            Select Case TipologiaRinforzo.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 990.46
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1027.3
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1652.29
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        ' Material text other than Ladrillos or Tufo falls here, so an English
                        ' label such as Bricks lands in this case under es-ES.
                        Case Else
                            Select Case TipologiaRinforzo.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 983.3
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1018.2
                                    efT = 221400.0
                                    ' As in en-EN, BASALT&STEEL 200 gets epsU 0.0143 only in the
                                    ' Case Else table.
                                    epsU = 0.0143
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1586.92
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                    End Select

                    ' Written even when no Case matched, with the blank and zero defaults set by
                    ' the declarations.
                    TipologiaRinforzo.DMagliaTB.Text = dMaglia
                    TipologiaRinforzo.AnTB.Text = an.ToString
                    TipologiaRinforzo.fTTB.Text = fT.ToString
                    TipologiaRinforzo.EfTB.Text = efT.ToString
                    TipologiaRinforzo.epsuTB.Text = epsU.ToString
                    TipologiaRinforzo.tfTB.Text = tf.ToString
                Else
                    ' Each product's figures appear in twelve places: three material cases, two
                    ' form pairs and two languages.
                    Select Case TMColonne.MatCB.SelectedItem
                        Case "Ladrillos"
                            Select Case TRColonneC.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 973.18
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 991.29
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1556.48
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        Case "Tufo"
                            Select Case TRColonneC.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 990.46
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1027.3
                                    efT = 221400.0
                                    epsU = 0.0199
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1652.29
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                        ' Case Else here also catches an English material label, since only
                        ' Ladrillos and Tufo are tested under es-ES.
                        Case Else
                            Select Case TRColonneC.ProdCB.SelectedItem
                                Case "VELVODOR MESH GLASS 320"
                                    dMaglia = "20x20"
                                    an = 72.5
                                    fT = 983.3
                                    efT = 180930.0
                                    epsU = 0.0226
                                    tf = 0.0597
                                Case "VELVODOR BASALT&STEEL 200"
                                    dMaglia = "5x5"
                                    an = 83.0
                                    fT = 1018.2
                                    efT = 221400.0
                                    epsU = 0.0143
                                    tf = 0.67
                                Case "VELVODOR STEEL 750"
                                    dMaglia = "3x2"
                                    an = 82.8
                                    fT = 1586.92
                                    efT = 277090.0
                                    epsU = 0.014
                                    tf = 0.083
                            End Select
                    End Select

                    ' Last write of the call. With es-ES, Tufo and VELVODOR MESH GLASS 320, this
                    ' puts "20x20", 72.5, 990.46, 180930, 0.0226 and 0.0597 into TRColonneC.
                    TRColonneC.DMagliaTB.Text = dMaglia
                    TRColonneC.AnTB.Text = an.ToString
                    TRColonneC.fTTB.Text = fT.ToString
                    TRColonneC.EfTB.Text = efT.ToString
                    TRColonneC.epsuTB.Text = epsU.ToString
                    TRColonneC.tfTB.Text = tf.ToString
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub

End Module
