''' <summary>
''' Shows the verdict of a check on a label in the words of lang: green when satisfied, red when not.
''' </summary>
Module Esito
    Sub Mostra(etichetta As Control, soddisfatta As Boolean)
        If lang = "it-IT" Then
            etichetta.Text = If(soddisfatta, "VERIFICA SODDISFATTA", "VERIFICA NON SODDISFATTA")
        ElseIf lang = "en-EN" Then
            etichetta.Text = If(soddisfatta, "VERIFICATION SATISFIED", "VERIFICATION NOT SATISFIED")
        ElseIf lang = "es-ES" Then
            etichetta.Text = If(soddisfatta, "VERIFICACIÓN CONFORME", "VERIFICACIÓN NO CONFORME")
        End If
        etichetta.ForeColor = If(soddisfatta, Color.Green, Color.Red)
    End Sub
End Module
