Imports GaldaRel.My

<TestFixture>
Public Class AvvioTest
    <Test>
    Public Sub SplashMostraVersioneECercaAggiornamenti()
        ' Showing the splash raises a modal message about updates; Clicca answers it with OK and
        ' returns its text for the check below.
        Dim messaggi = Clicca(Sub() MyProject.Forms.SplashForm.Show())
        Try
            Assert.That(MyProject.Forms.SplashForm.LB_Vers.Text, [Is].EqualTo("1.0"))
            Assert.That(messaggi, Has.Some.Contains("Conectarse a Internet"))
        Finally
            ' The splash is a default instance that later tests show again, so it is closed even
            ' when an assertion fails.
            MyProject.Forms.SplashForm.Close()
        End Try
    End Sub

    <Test>
    Public Sub PulsantiApronoPareteEColonne()
        Dim splash = MyProject.Forms.SplashForm
        Clicca(Sub() splash.Show())
        splash.ParBT.PerformClick()
        Assert.That(MyProject.Forms.MainForm.Visible And Not splash.Visible, [Is].True)

        ' Exiting the walls window brings the splash back, so its columns button can be clicked
        ' next.
        MyProject.Forms.MainForm.EsciToolStripMenuItem.PerformClick()
        splash.ColBT.PerformClick()
        Assert.That(MyProject.Forms.MFColonne.Visible And Not splash.Visible, [Is].True)

        MyProject.Forms.MFColonne.EsciToolStripMenuItem.PerformClick()
        splash.Close()
    End Sub
End Class
