''' <summary>
''' The program's name and its local version, read from the same file that the splash reads.
''' </summary>
Public Class InfoOSA

    Private Sub InfoOSA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim versione As String = ""
        Try
            versione = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\bin\system\version.txt")
        Catch ex As Exception
        End Try

        If lang = "it-IT" Then
            TestoLBL.Text = "GaldaRel" & vbCrLf & "Versione " & versione
        ElseIf lang = "en-EN" Then
            TestoLBL.Text = "GaldaRel" & vbCrLf & "Version " & versione
        ElseIf lang = "es-ES" Then
            TestoLBL.Text = "GaldaRel" & vbCrLf & "Versión " & versione
        End If
    End Sub

End Class
