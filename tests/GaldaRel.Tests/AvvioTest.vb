Imports GaldaRel.My

<TestFixture>
Public Class AvvioTest
    <Test>
    Public Sub SplashMostraVersioneECercaAggiornamenti()
        Dim messaggi = Clicca(Sub() MyProject.Forms.SplashForm.Show())
        Try
            Assert.That(MyProject.Forms.SplashForm.LB_Vers.Text, [Is].EqualTo("1.0"))
            Assert.That(messaggi, Has.Some.Contains("Conectarse a Internet"))
        Finally
            MyProject.Forms.SplashForm.Close()
        End Try
    End Sub
End Class
