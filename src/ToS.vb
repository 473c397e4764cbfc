''' <summary>
''' Terms of use of the program, read-only, in the words of lang.
''' </summary>
Public Class ToS

    ''' <summary>
    ''' The text is chosen only by lang; with any other value the box keeps whatever text it already
    ''' had. Each version has a title and two paragraphs.
    ''' </summary>
    Private Sub ToS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If lang = "it-IT" Then
            ' Paragraphs are separated by a doubled vbCrLf, since a multiline TextBox breaks lines
            ' only on carriage return plus line feed; a bare vbLf would not start a new line.
            TestoTB.Text = "Termini di utilizzo" & vbCrLf & vbCrLf &
                "GaldaRel è uno strumento di supporto al calcolo. I risultati vanno controllati da un tecnico " &
                "abilitato, che resta l'unico responsabile del progetto e delle scelte che ne derivano." & vbCrLf & vbCrLf &
                "Il software è fornito così com'è, senza garanzie di alcun tipo. L'autore non risponde di danni " &
                "derivanti dal suo uso o dall'impossibilità di usarlo."
        ElseIf lang = "en-EN" Then
            ' This English text must keep the same paragraph layout as the other two, so all
            ' languages show alike.
            TestoTB.Text = "Terms of use" & vbCrLf & vbCrLf &
                "GaldaRel is a tool that assists design calculations. Its results must be checked by a qualified " &
                "engineer, who alone is responsible for the design and the choices that follow from it." & vbCrLf & vbCrLf &
                "The software is provided as is, without warranty of any kind. The author is not liable for any " &
                "damage arising from its use or from the inability to use it."
        ElseIf lang = "es-ES" Then
            ' The tests check that this text, the Spanish one, begins with its title.
            TestoTB.Text = "Términos de uso" & vbCrLf & vbCrLf &
                "GaldaRel es una herramienta de ayuda al cálculo. Sus resultados deben ser comprobados por un técnico " &
                "cualificado, que es el único responsable del proyecto y de las decisiones que de él se deriven." & vbCrLf & vbCrLf &
                "El software se proporciona tal cual, sin garantía de ningún tipo. El autor no responde de los daños " &
                "derivados de su uso o de la imposibilidad de usarlo."
        End If
    End Sub

End Class
