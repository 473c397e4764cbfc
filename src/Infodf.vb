''' <summary>
''' Says what df is: the depth of the section, in mm, that the crushing limit of the shear check
''' and the combined bending check use.
''' </summary>
Public Class Infodf

    Private Sub Infodf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If lang = "it-IT" Then
            TestoLBL.Text = "df: altezza utile della sezione, in mm. È la profondità della sezione usata nel limite " &
                            "di schiacciamento della verifica a taglio e nella verifica a pressoflessione."
        ElseIf lang = "en-EN" Then
            TestoLBL.Text = "df: effective depth of the section, in mm. It is the depth of the section used in the " &
                            "crushing limit of the shear check and in the combined bending check."
        ElseIf lang = "es-ES" Then
            TestoLBL.Text = "df: altura útil de la sección, en mm. Es la profundidad de la sección que usan el límite " &
                            "por aplastamiento de la verificación a cortante y la verificación a presoflexión."
        End If
    End Sub

End Class
