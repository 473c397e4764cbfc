''' <summary>
''' Says what the thickness, height and length of the wall panel are, and their unit.
''' </summary>
Public Class InfoGeCTaglio

    ''' <summary>
    ''' The text is chosen once, when the form loads, from the global lang; a lang other than the
    ''' three below leaves TestoLBL with the text it already had.
    ''' </summary>
    Private Sub InfoGeCTaglio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If lang = "it-IT" Then
            ' Two vbCrLf between entries leave one blank line between the three definitions, which
            ' all give their length in mm.
            TestoLBL.Text = "tw: spessore del pannello murario, in mm." & vbCrLf & vbCrLf &
                            "Hw: altezza del pannello murario, in mm." & vbCrLf & vbCrLf &
                            "Lw: lunghezza del pannello murario, in mm."
        ElseIf lang = "en-EN" Then
            TestoLBL.Text = "tw: thickness of the masonry panel, in mm." & vbCrLf & vbCrLf &
                            "Hw: height of the masonry panel, in mm." & vbCrLf & vbCrLf &
                            "Lw: length of the masonry panel, in mm."
        ElseIf lang = "es-ES" Then
            TestoLBL.Text = "tw: espesor del panel de mampostería, en mm." & vbCrLf & vbCrLf &
                            "Hw: altura del panel de mampostería, en mm." & vbCrLf & vbCrLf &
                            "Lw: longitud del panel de mampostería, en mm."
        End If
    End Sub

End Class
