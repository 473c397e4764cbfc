Imports Word = Microsoft.Office.Interop.Word

''' <summary>
''' The calculation report, written through Word for both main windows: a title, the data that the
''' window shows and, for each check whose result shows, its figures and its verdict.
''' </summary>
Module Relazione
    ''' <summary>
    ''' Starts Word once (oWord, openWord), adds a document (oDoc), writes the title and the data,
    ''' lets the window write its checks, then makes Word visible.
    ''' </summary>
    Sub Genera(titolo As String, dati As IEnumerable(Of String), verifiche As Action)
        Try
            If oWord Is Nothing Then
                oWord = New Word.Application
                openWord = True
            End If
            oDoc = oWord.Documents.Add()

            Scrivi(titolo)
            Intestazione("Dati", "Data", "Datos")
            For Each riga In dati
                Scrivi(riga)
            Next
            verifiche()

            oWord.Visible = True
        Catch ex As Exception
            If lang = "it-IT" Then
                MessageBox.Show("Impossibile generare la relazione.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "en-EN" Then
                MessageBox.Show("Unable to generate the report.", "ATTENTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "es-ES" Then
                MessageBox.Show("No se puede generar el informe.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>The masonry and reinforcement data as both main windows show them.</summary>
    Function Dati(fm As String, tau0 As String, E As String, G As String, w As String,
                  prodotto As String, malta As String, An As String, maglia As String) As List(Of String)
        Dim righe As New List(Of String) From {
            "fm = " & fm & " N/mm²", "τ0 = " & tau0 & " N/mm²", "E = " & E & " N/mm²", "G = " & G & " N/mm²", "w = " & w & " kN/m³"}
        If lang = "it-IT" Then
            righe.AddRange({"Prodotto: " & prodotto, "Malta: " & malta, "Maglia: " & maglia & " mm"})
        ElseIf lang = "en-EN" Then
            righe.AddRange({"Product: " & prodotto, "Mortar: " & malta, "Mesh: " & maglia & " mm"})
        ElseIf lang = "es-ES" Then
            righe.AddRange({"Producto: " & prodotto, "Mortero: " & malta, "Malla: " & maglia & " mm"})
        End If
        righe.Add("An = " & An & " mm²/m")
        Return righe
    End Function

    ''' <summary>A heading in the words of lang.</summary>
    Sub Intestazione(it As String, en As String, es As String)
        If lang = "it-IT" Then
            Scrivi(it)
        ElseIf lang = "en-EN" Then
            Scrivi(en)
        ElseIf lang = "es-ES" Then
            Scrivi(es)
        End If
    End Sub

    ''' <summary>A figure with its symbol and unit.</summary>
    Sub Valore(simbolo As String, valore As Double, unita As String, Optional formato As String = "N1")
        Scrivi((simbolo & " = " & valore.ToString(formato) & " " & unita).TrimEnd())
    End Sub

    ''' <summary>A paragraph at the end of the document.</summary>
    Sub Scrivi(testo As String)
        oDoc.Content.InsertAfter(testo & vbCr)
    End Sub
End Module
