' Fills the product combo box with the product names that belong to the material shown in a second
' combo box. It then selects the first product and calls propRinf to refresh the reinforcement
' figures.
Option Explicit On

Module prodToMat
    Sub chooseProd(prodotti As ComboBox, materiali As ComboBox)

        Try
            Dim vetro() = {"VELVODOR MESH GLASS 320"}
            Dim basalto() = {"VELVODOR BASALT&STEEL 200"}
            Dim acciaio() = {"VELVODOR STEEL 750"}
            Dim M1, M2, M3 As String

            ' Material labels follow the global lang, and materiali.Text must equal one of these
            ' exact words for any product to be listed.
            Select Case lang
                Case "it-IT"
                    M1 = "Vetro"
                    M2 = "Basalto"
                    M3 = "Acciaio"
                Case "en-EN"
                    M1 = "Glass"
                    M2 = "Basalt"
                    M3 = "Steel"
                Case "es-ES"
                    M1 = "Vidrio"
                    M2 = "Basalto"
                    M3 = "Acero"
            End Select

            prodotti.Items.Clear()

            If materiali.Text = M1 Then
                For Each product In vetro
                    prodotti.Items.Add(product)
                Next
            ElseIf materiali.Text = M2 Then
                For Each product In basalto
                    prodotti.Items.Add(product)
                Next
            ElseIf materiali.Text = M3 Then
                For Each product In acciaio
                    prodotti.Items.Add(product)
                Next
            End If

            ' When no label matched, the list is empty, Items.Item(0) throws, and the Catch skips
            ' propRinf.
            prodotti.SelectedItem = prodotti.Items.Item(0)

            propRinf()

        Catch ex As Exception
            Debug.WriteLine("Impossibile eseguire l'operazione.")
        End Try

    End Sub
End Module
