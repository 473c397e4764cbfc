Imports GaldaRel.My

''' <summary>
''' The Help menus of both main windows: terms, about, and the update check against the update
''' server stand-in (stubs/update-server), started here on a folder of the test's own.
''' </summary>
<TestFixture>
Public Class AggiornamentiTest
    ''' <summary>
    ''' The path climbs five folders from the test output folder and then descends to the server
    ''' script, so it depends on where the build puts the tests.
    ''' </summary>
    Private ReadOnly script As String = IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory,
                                                                          "..", "..", "..", "..", "..", "stubs", "update-server", "update-server"))
    Private cartella As String

    ''' <summary>
    ''' The script path is quoted so that spaces survive, but the arguments are joined bare, so
    ''' callers quote their own arguments, as Avvia does for the folder. The exit code must be 0,
    ''' and the message names the first argument, so each call needs at least one.
    ''' </summary>
    Private Sub Server(ParamArray argomenti As String())
        Dim p = Process.Start(New ProcessStartInfo("bash", """" & script & """ " & String.Join(" ", argomenti)) With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.That(p.ExitCode, [Is].EqualTo(0), "update-server " & argomenti(0))
    End Sub

    ''' <summary>
    ''' The same version goes into all three folders. Rewriting them between tests changes what the
    ''' running server reports without a restart.
    ''' </summary>
    Private Sub Pubblica(versione As String)
        For Each cartellina In {"stone", "stone_en", "stone_es"}
            IO.Directory.CreateDirectory(IO.Path.Combine(cartella, cartellina))
            IO.File.WriteAllText(IO.Path.Combine(cartella, cartellina, "version.txt"), versione)
        Next
    End Sub

    <OneTimeSetUp>
    Public Sub Avvia()
        ' A new GUID folder under the temp path keeps runs apart, and Ferma deletes it with its
        ' contents.
        cartella = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        Pubblica("1.0")
        Server("start", """" & cartella & """")
    End Sub

    <OneTimeTearDown>
    Public Sub Ferma()
        Server("stop")
        IO.Directory.Delete(cartella, True)
    End Sub

    ''' <summary>
    ''' The order matters: test 1 sees 1.0, test 2 publishes 2.0, and test 3 stops the server.
    ''' TerminiEInformazioni has no Order, so NUnit runs it after these three.
    ''' </summary>
    <Test, Order(1)>
    Public Sub StessaVersioneEAggiornata()
        Dim pareti = MyProject.Forms.MainForm
        pareti.Show()
        Dim messaggi = Clicca(Sub() pareti.ControlloAggiornamentiToolStripMenuItem.PerformClick())
        ' Each entry is a caption, a colon and the text; the caption is empty here. The Spanish
        ' wording shows that the run uses es-ES.
        Assert.That(messaggi, [Is].EqualTo({": Su software está actualizado."}))

        ' An older release with three parts is no update, from the menu or at the start.
        Pubblica("0.9.1")
        messaggi = Clicca(Sub() pareti.ControlloAggiornamentiToolStripMenuItem.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({": Su software está actualizado."}))
        pareti.Hide()
        Assert.That(Clicca(Sub() MyProject.Forms.SplashForm.Show()), [Is].Empty)
        MyProject.Forms.SplashForm.Close()
    End Sub

    <Test, Order(2)>
    Public Sub VersionePiuAltaChiedeDiAggiornare()
        Pubblica("2.0")
        Dim colonne = MyProject.Forms.MFColonne
        colonne.Show()
        ' RispondiNo declines the update, so the window must stay open, as the next assertion
        ' checks.
        Dim messaggi = Clicca(Sub() colonne.ControllaAggiornamentiToolStripMenuItem.PerformClick(), AddressOf RispondiNo)
        Assert.That(messaggi, [Is].EqualTo({"Actualización del software: Hay una nueva versión de software disponible. ¿Quieres ponerte al día ahora?"}))
        Assert.That(colonne.Visible, [Is].True)
        colonne.Hide()
    End Sub

    <Test, Order(3)>
    Public Sub SenzaServerChiedeDiConnettersi()
        ' With the server down, the check cannot reach it and asks the user to connect instead.
        ' Ferma still runs stop at the end.
        Server("stop")
        Dim pareti = MyProject.Forms.MainForm
        pareti.Show()
        Dim messaggi = Clicca(Sub() pareti.ControlloAggiornamentiToolStripMenuItem.PerformClick())
        Assert.That(messaggi, [Is].EqualTo({"GaldaRel: Conectarse a Internet para buscar nuevas actualizaciones"}))
        pareti.Hide()
    End Sub

    <Test>
    Public Sub TerminiEInformazioni()
        Dim colonne = MyProject.Forms.MFColonne
        colonne.Show()
        colonne.TerminiDiServizioToolStripMenuItem.PerformClick()
        Assert.That(MyProject.Forms.ToS.TestoTB.Text, Does.StartWith("Términos de uso"))
        MyProject.Forms.ToS.Close()

        colonne.InformazioniSuVelvodorMasnoryAppToolStripMenuItem.PerformClick()
        Assert.That(MyProject.Forms.InfoOSA.TestoLBL.Text, [Is].EqualTo("GaldaRel" & vbCrLf & "Versión 1.0"))
        MyProject.Forms.InfoOSA.Close()
        colonne.Hide()
    End Sub
End Class
