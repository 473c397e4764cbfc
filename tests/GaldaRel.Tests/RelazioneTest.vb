Imports GaldaRel.My
Imports GaldaRel.VariabiliGlobali

''' <summary>The calculation report of both main windows, written through the Word stand-in.</summary>
<TestFixture>
Public Class RelazioneTest
    <TearDown>
    Public Sub Esci()
        ' oWord is shared by every test, so it is quit and cleared here, after both windows exit
        ' and the splash they bring back is closed.
        Clicca(Sub() MyProject.Forms.MainForm.EsciToolStripMenuItem.PerformClick())
        Clicca(Sub() MyProject.Forms.MFColonne.EsciToolStripMenuItem.PerformClick())
        MyProject.Forms.SplashForm.Close()
        If oWord IsNot Nothing Then oWord.Quit()
        oWord = Nothing
    End Sub

    ''' <summary>
    ''' Shows the default instance given and hands it back, so a test can open and use a window in
    ''' one line.
    ''' </summary>
    Private Function Finestra(Of T As Form)(finestra_ As T) As T
        finestra_.Show()
        Return finestra_
    End Function

    Private Function FinestraDiWord() As Form
        ' SingleOrDefault gives Nothing when no window caption starts with "Word" and throws if
        ' more than one does.
        Return Application.OpenForms.Cast(Of Form).SingleOrDefault(Function(f) f.Text.StartsWith("Word"))
    End Function

    <Test>
    Public Sub PareteConLeTreVerifiche()
        Dim pareti = Finestra(MyProject.Forms.MainForm)
        pareti.NuovToolStripMenuItem.PerformClick()
        pareti.PannelloN1ToolStripMenuItem.PerformClick()
        pareti.TaglioBT.PerformClick()
        pareti.VerPF.PerformClick()
        pareti.RibBT.PerformClick()
        pareti.GenRelazioneBT.PerformClick()

        ' The document text separates paragraphs with vbCr; each expected row is matched with its
        ' trailing vbCr so that only a whole paragraph counts.
        Dim testo = oDoc.Content.Text
        Assert.That(testo, Does.StartWith("GaldaRel - Informe de cálculo: pared de mampostería reforzada" & vbCr & "Datos" & vbCr))
        For Each riga In {"fm = 2,00 N/mm²", "w = 18,00 kN/m³", "Producto: VELVODOR MESH GLASS 320", "Ef = 180930 N/mm²",
                          "Verificación a cortante", "Vt = 84,7 kN", "Vt,c = 270,0 kN",
                          "Verificación a presoflexión", "Mrd = 60,2 kNm", "yn0 = 87,5 mm",
                          "Verificación a vuelco", "Vrd,base = 106,8 kN"}
            Assert.That(testo, Does.Contain(riga & vbCr))
        Next
        ' One conforming verdict per check, three in all.
        Assert.That(testo.Split(vbCr).Count(Function(r) r = "VERIFICACIÓN CONFORME"), [Is].EqualTo(3))
        Assert.That(FinestraDiWord().Controls(0).Text, Does.Contain("Vt = 84,7 kN"))

        ' After the report window is closed, generating again raises no message and shows the
        ' report anew.
        FinestraDiWord().Close()
        Assert.That(Clicca(Sub() pareti.GenRelazioneBT.PerformClick()), [Is].Empty)
        Assert.That(FinestraDiWord().Controls(0).Text, Does.Contain("Vt = 84,7 kN"))
    End Sub

    <Test>
    Public Sub VerificaNonEseguitaRestaFuori()
        Dim pareti = Finestra(MyProject.Forms.MainForm)
        pareti.NuovToolStripMenuItem.PerformClick()
        pareti.PannelloN1ToolStripMenuItem.PerformClick()
        ' Only the combined bending check runs, so only its section should appear in the report.
        pareti.VerPF.PerformClick()
        pareti.GenRelazioneBT.PerformClick()

        Dim testo = oDoc.Content.Text
        Assert.That(testo, Does.Contain("Verificación a presoflexión"))
        Assert.That(testo, Does.Not.Contain("cortante").And.Not.Contain("vuelco"))
    End Sub

    <Test>
    Public Sub ColonnaConfinata()
        Dim colonne = Finestra(MyProject.Forms.MFColonne)
        colonne.NuovToolStripMenuItem.PerformClick()
        colonne.ColonnaN2ToolStripMenuItem.PerformClick()
        ' Column report: 62500 mm² · 2.67 N/mm² = 166.9 kN, and the confined 238.1 kN is set
        ' against Nsd 200.
        colonne.ConfBT.PerformClick()
        colonne.GenRelazioneBT.PerformClick()

        Dim testo = oDoc.Content.Text
        For Each riga In {"GaldaRel - Informe de cálculo: columna de mampostería confinada", "fm = 2,67 N/mm²",
                          "Verificación de confinamiento", "Nsd = 200,0 kN", "Nrmcd = 238,1 kN", "Nrmd = 166,9 kN",
                          "kh = 0,615", "VERIFICACIÓN CONFORME"}
            Assert.That(testo, Does.Contain(riga & vbCr))
        Next
    End Sub

    <Test>
    Public Sub ChiudereLaFinestraChiudeWord()
        Dim pareti = Finestra(MyProject.Forms.MainForm)
        pareti.PannelloN1ToolStripMenuItem.PerformClick()
        pareti.TaglioBT.PerformClick()
        pareti.GenRelazioneBT.PerformClick()
        ' And evaluates both sides; openWord is the shared flag found set once the report is
        ' written.
        Assert.That(openWord And FinestraDiWord() IsNot Nothing, [Is].True)

        ' Closing the walls window quits the report application, clears oWord and closes its
        ' window.
        pareti.Close()
        Assert.That(oWord, [Is].Null)
        Assert.That(FinestraDiWord(), [Is].Null)
    End Sub
End Class
