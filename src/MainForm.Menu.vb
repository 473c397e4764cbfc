Imports System.IO
Partial Public Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try
            Dim path As String 'path di salvataggio
            If lang = "it-IT" Then
                ' The start folder under My Documents depends on lang and is the same one the save
                ' handler uses. With any other lang, path stays Nothing and CreateDirectory throws
                ' into the Catch, which has no message for such a lang.
                path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Stone\Salvataggi"
            ElseIf lang = "en-EN" Then
                path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Stone\Saved files"
            ElseIf lang = "es-ES" Then
                path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Stone\Archivos"
            End If
            If Not System.IO.Directory.Exists(path) Then
                System.IO.Directory.CreateDirectory(path)
            End If
            ' arrayOfLines stays Nothing for an empty file, so UBound below throws and the file is
            ' reported as invalid.
            Dim arrayOfLines() As String = Nothing
            Dim line As String = ""
            Dim linenumber As Integer = 0
            Dim ofd As New OpenFileDialog
            ofd.InitialDirectory = path
            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If ofd.FileName <> "" Then
                    Dim file As String = System.IO.Path.GetFullPath(ofd.FileName) 'file da aprire
                    Dim rfile As StreamReader
                    ' Both forms are shown before the file is opened, so they stay open even when
                    ' reading or parsing then fails.
                    TipologiaMuratura.Show()
                    TipologiaRinforzo.Show()

                    rfile = New StreamReader(file)
                    ' Peek gives -1 only at the end of the stream, and each line read grows the
                    ' array by one, so a file of n lines fills indices 0 to n−1.
                    While rfile.Peek <> -1
                        line = rfile.ReadLine
                        ReDim Preserve arrayOfLines(linenumber)
                        arrayOfLines(linenumber) = line
                        linenumber += 1
                    End While
                    rfile.Close()
                    For i As Integer = 0 To UBound(arrayOfLines)
                        Console.WriteLine(arrayOfLines(i))
                    Next i

                    'SETTAGGIO DEI DATI SELEZIONATI 
                    TipologiaMuratura.LvlConCB.SelectedItem = arrayOfLines(0)       'livello di conoscenza
                    ' Each index is a fixed position, not a key, so an extra line inserted in the
                    ' file shifts every later value into the wrong field.
                    TipologiaMuratura.fdTB.Text = arrayOfLines(1)                   'fd
                    TipologiaMuratura.tauTB.Text = arrayOfLines(2)                 'tau
                    TipologiaMuratura.EM_TB.Text = arrayOfLines(3)                 'EM
                    TipologiaMuratura.G_TB.Text = arrayOfLines(4)                  'GM
                    TipologiaMuratura.w_TB.Text = arrayOfLines(5)                  'w
                    TipologiaMuratura.SpessPannTB.Text = arrayOfLines(6)           's
                    TipologiaMuratura.AltezzPannTB.Text = arrayOfLines(7)         'h_pannello
                    TipologiaMuratura.LungPannTB.Text = arrayOfLines(8)           'b_pannello
                    TipologiaMuratura.NedTB.Text = arrayOfLines(9)                 'N
                    TipologiaMuratura.VedTB.Text = arrayOfLines(10)                 'V
                    TipologiaMuratura.MedTB.Text = arrayOfLines(11)                 'M_pfo
                    TipologiaMuratura.NsdtopTB.Text = arrayOfLines(12)          'Nsd_top
                    TipologiaMuratura.NsdbaseTB.Text = arrayOfLines(13)         'Nsd_base
                    TipologiaMuratura.MsdtopTB.Text = arrayOfLines(14)          'Msd_top
                    TipologiaMuratura.MsdbaseTB.Text = arrayOfLines(15)          'Msd_base
                    TipologiaMuratura.VsdTB.Text = arrayOfLines(16)                 'V

                    ' A file of 20 lines fills fields up to nsTB, then arrayOfLines(20) throws and
                    ' the fields already set stay filled. Lines past index 21 are ignored.
                    TipologiaRinforzo.MatRCB.SelectedItem = arrayOfLines(17)        'materiale
                    TipologiaRinforzo.ProdCB.SelectedItem = arrayOfLines(18)        'prodotto
                    TipologiaRinforzo.nsTB.Text = arrayOfLines(19)                  'numero di strati
                    TipologiaRinforzo.TB_nsRete.Text = arrayOfLines(20)             'numero di reti per strato
                    TipologiaRinforzo.dfTB.Text = arrayOfLines(21)                  'alternativa a ds

                    ' The values take effect only through these buttons' own handlers. The example
                    ' loader below commits in the same order, muratura first.
                    TipologiaMuratura.SaveTipMurBT.PerformClick()
                    TipologiaRinforzo.SaveEditRinfBT.PerformClick()
                End If
            End If
        Catch ex As Exception
            ' The message exists in three languages; with any other lang the failure passes
            ' silently.
            If lang = "it-IT" Then
                MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "en-EN" Then
                MessageBox.Show("The selected file is not valid", "ATTENTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "es-ES" Then
                MessageBox.Show("El archivo seleccionado no es válido", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub InformazioniSuVelvodorMasnoryAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuVelvodorMasnoryAppToolStripMenuItem.Click
        InfoOSA.Show()
    End Sub

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click
        ToS.Show()
    End Sub

    ''' <summary>
    ''' Exit returns to the splash instead of ending the program: the main form is hidden and both
    ''' data forms are closed, each in its own Try so that a failure closing one does not skip the
    ''' other.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        Me.Hide()
        ' Hide has already raised VisibleChanged, which MainForm_Load handles and which sets
        ' oPareti to True. Clearing it after the Hide is what leaves it False.
        oPareti = False
        'FORZA TUTTE LE FINESTRE A CHIUDERSI
        SplashForm.Show()
        Try
            TipologiaRinforzo.Close()
        Catch ex As Exception

        End Try
        Try
            TipologiaMuratura.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Both menu items press the matching button, so menu and button share one handler.
    ''' </summary>
    Private Sub SelezionaMuraturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelezionaMuraturaToolStripMenuItem.Click
        TipModBTX.PerformClick()
    End Sub

    Private Sub CaratteristicheRinforzoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaratteristicheRinforzoToolStripMenuItem.Click
        SelRinfBT.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads a built-in example. Each control in tbarray gets the value at the same index of
    ''' tbvalues, then each control in rinftbs gets its value from rfvalues, and each form's save
    ''' button commits them as a loaded file would. Any failure shows the example-could-not-load
    ''' message.
    ''' </summary>
    Private Sub PannelloN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PannelloN1ToolStripMenuItem.Click
        Try
            Dim lvlcon As String
            Dim vtype As String

            ' Level label and material name are the only language-dependent values. With any other
            ' lang they stay Nothing, and tbvalues(0).ToString throws on the first item.
            If lang = "it-IT" Then
                lvlcon = "LC3"
                vtype = "Vetro"
            ElseIf lang = "en-EN" Then
                lvlcon = "KL3"
                vtype = "Glass"
            ElseIf lang = "es-ES" Then
                lvlcon = "NC3"
                vtype = "Vidrio"
            End If

            Dim tbarray() As Object = {TipologiaMuratura.LvlConCB,
                                       TipologiaMuratura.fdTB,
                                       TipologiaMuratura.tauTB,
                                       TipologiaMuratura.EM_TB,
                                       TipologiaMuratura.G_TB,
                                       TipologiaMuratura.w_TB,
                                       TipologiaMuratura.SpessPannTB,
                                       TipologiaMuratura.AltezzPannTB,
                                       TipologiaMuratura.LungPannTB,
                                       TipologiaMuratura.NedTB,
                                       TipologiaMuratura.VedTB,
                                       TipologiaMuratura.MedTB,
                                       TipologiaMuratura.NsdtopTB,
                                       TipologiaMuratura.NsdbaseTB,
                                       TipologiaMuratura.MsdtopTB,
                                       TipologiaMuratura.MsdbaseTB,
                                       TipologiaMuratura.VsdTB}

            ' Numbers are turned into text with the current culture, so 0.096 becomes "0,096"
            ' where the decimal separator is a comma.
            Dim tbvalues() As Object = {lvlcon,
                                        2,
                                        0.096,
                                        2000,
                                        1200,
                                        18,
                                        400,
                                        1000,
                                        1000,
                                        60,
                                        25,
                                        60,
                                        110,
                                        290,
                                        22.3,
                                        33.2,
                                        27}

            Dim rinftbs() As Object = {TipologiaRinforzo.MatRCB,
                                       TipologiaRinforzo.ProdCB,
                                       TipologiaRinforzo.nsTB,
                                       TipologiaRinforzo.TB_nsRete,
                                       TipologiaRinforzo.dfTB}
            Dim rfvalues() As Object = {vtype,
                                        "VELVODOR MESH GLASS 320",
                                        2,
                                        1,
                                        1350}

            ' The form is shown before its controls are filled, as in the file loader.
            TipologiaMuratura.Show()
            Dim i As Integer = 0
            For Each item In tbarray
                Dim item_value = tbvalues(i)
                item.Text = item_value.ToString
                i += 1
            Next
            TipologiaMuratura.SaveTipMurBT.PerformClick()


            ' i is reset so that rfvalues is read from its first entry for the first reinforcement
            ' control.
            i = 0
            TipologiaRinforzo.Show()
            For Each item In rinftbs
                Dim item_value = rfvalues(i)
                item.Text = item_value.ToString
                i += 1
            Next
            TipologiaRinforzo.SaveEditRinfBT.PerformClick()

        Catch ex As Exception
            If lang = "it-IT" Then
                MessageBox.Show("Impossibile caricare il file di esempio.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "en-EN" Then
                MessageBox.Show("Unable to load the example file.", "ATTENTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf lang = "es-ES" Then
                MessageBox.Show("No se puede cargar el archivo de ejemplo.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Opens the read-only view of the combined bending check.
    ''' </summary>
    Private Sub DetailsPF_Click(sender As Object, e As EventArgs) Handles DetailsPF.Click
        DettagliPressoFlessione.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Compares the version text downloaded for the current lang with the local version file. A
    ''' newer remote version offers to open the matching setup and close this form; otherwise an
    ''' up-to-date message is shown. Any failure, not only a missing connection, ends in the Catch.
    ''' </summary>
    Private Sub ControlloAggiornamentiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControlloAggiornamentiToolStripMenuItem.Click
        Try
            Dim updatelink As New Net.WebClient
            Dim updatedversion_url As String
            If lang = "it-IT" Then
                updatedversion_url = "https://updates.example/stone/version.txt"
            ElseIf lang = "en-EN" Then
                updatedversion_url = "https://updates.example/stone_en/version.txt"
            ElseIf lang = "es-ES" Then
                updatedversion_url = "https://updates.example/stone_es/version.txt"
            End If
            Dim updatedversion As String = updatelink.DownloadString(updatedversion_url)
            Dim localversion As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath + "\bin\system\version.txt")
            Console.WriteLine("UpdatedVersion: " + updatedversion)
            Console.WriteLine("LocalVersion: " + localversion)
            Dim question As String
            Dim questiontitle As String
            Dim setuplink As String
            If lang = "it-IT" Then
                question = "E' disponibile una nuova versione del software. Vuoi aggiornare ora?"
                questiontitle = "Aggiornamento software"
                ' The setup address is this prefix plus the trimmed remote version and ".exe", so
                ' a remote version "2.1" gives the prefix followed by "2.1.exe".
                setuplink = "https://updates.example/stone/GaldaRel_Setup_v"
            ElseIf lang = "en-EN" Then
                question = "A new software version is available. Would you like to update now?"
                questiontitle = "Software Update"
                setuplink = "https://updates.example/stone_en/GaldaRel_Setup_en_v"
            ElseIf lang = "es-ES" Then
                question = "Hay una nueva versión de software disponible. ¿Quieres ponerte al día ahora?"
                questiontitle = "Actualización del software"
                setuplink = "https://updates.example/stone_es/GaldaRel_Setup_es_v"
            End If
            ' System.Version compares part by part as numbers, so 1.10 is newer than 1.9. Equal
            ' versions, or a newer local one, take the up-to-date branch, and text that is not a
            ' version makes the constructor throw.
            If New Version(localversion) < New Version(updatedversion) Then
                If MessageBox.Show(question, questiontitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    ' Only a Yes answer starts the setup address and closes this form; No leaves
                    ' everything as it was.
                    Process.Start(setuplink + updatedversion.Trim() + ".exe")
                    Me.Close()
                End If
            Else
                If lang = "it-IT" Then
                    MessageBox.Show("Il tuo software è aggiornato.")
                ElseIf lang = "en-EN" Then
                    MessageBox.Show("Your software is up to date.")
                ElseIf lang = "es-ES" Then
                    MessageBox.Show("Su software está actualizado.")
                End If
            End If


        Catch ex As Exception
            ' The message always points at the connection, though an unreadable local file or an
            ' unparsable version also lands here.
            If lang = "it-IT" Then
                MsgBox("Connettersi a internet per verificare la disponibilità di nuovi aggiornamenti.")
            ElseIf lang = "en-EN" Then
                MsgBox("Connect to the Internet to check for new updates.")
            ElseIf lang = "es-ES" Then
                MsgBox("Conectarse a Internet para buscar nuevas actualizaciones")
            End If


        End Try


    End Sub
End Class
