Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Public Class SplashForm
    ''' <summary>
    ''' Shows MainForm and only hides the splash, so this form instance stays alive instead of being
    ''' closed.
    ''' </summary>
    Private Sub ParBT_Click(sender As Object, e As EventArgs) Handles ParBT.Click

        MainForm.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same hand-off as ParBT_Click, but it opens MFColonne.
    ''' </summary>
    Private Sub ColBT_Click(sender As Object, e As EventArgs) Handles ColBT.Click
        MFColonne.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Reapplies SplashForm's localized resources to each control directly in Me.Controls for the
    ''' culture named by lang, so controls nested inside containers are not visited.
    ''' </summary>
    Private Sub ChangeLanguage(lang As String)
        For Each Ctrl As Control In Me.Controls ' Me is your form
            Dim resources As System.ComponentModel.ComponentResourceManager =
                New System.ComponentModel.ComponentResourceManager(GetType(SplashForm))
            resources.ApplyResources(Ctrl, Ctrl.Name, New System.Globalization.CultureInfo(lang))
        Next
    End Sub

    ''' <summary>
    ''' Switches the UI culture and relocalizes the controls, then compares the local version with
    ''' the one published for the current language.
    ''' </summary>
    Private Sub SplashForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Cambio Lingua
        My.Application.ChangeUICulture(lang)
        ChangeLanguage(lang)

        'CONTROLLO VERSIONE************************************
        Dim LocalVersion As String
        ' A read failure is swallowed, so LB_Vers keeps its designer text and LocalVersion stays
        ' Nothing, which makes the Version constructor below throw into the outer Catch.
        Try
            LocalVersion = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\bin\system\version.txt")
            LB_Vers.Text = LocalVersion
        Catch ex As Exception
        End Try


        Dim question As String
        Dim title As String

        Dim link As String

        Try
            ' Only these three culture names are handled; for any other lang, question, title and
            ' link stay Nothing.
            If lang = "it-IT" Then
                question = "E' disponibile una nuova versione del software. Vuoi aggiornare ora?"
                title = "Aggiornamento software"
                link = "https://updates.example/stone/GaldaRel_Setup_v"
            ElseIf lang = "en-EN" Then
                question = "A new software version is available. Would you like to update now?"
                title = "Software Update"
                link = "https://updates.example/stone_en/GaldaRel_Setup_en_v"
            ElseIf lang = "es-ES" Then
                question = "Hay una nueva versión de software disponible. ¿Quieres ponerte al día ahora?"
                title = "Actualización del software"
                link = "https://updates.example/stone_es/GaldaRel_Setup_es_v"
            End If


            Dim wc As New System.Net.WebClient
            Dim file As String
            If lang = "it-IT" Then
                file = "https://updates.example/stone/version.txt"
            ElseIf lang = "en-EN" Then
                file = "https://updates.example/stone_en/version.txt"
            ElseIf lang = "es-ES" Then
                file = "https://updates.example/stone_es/version.txt"
            End If

            ' For an unhandled lang, file is Nothing, so this call throws and lands in the Catch,
            ' where no branch matches and no message is shown.
            Dim dwVersion As String = wc.DownloadString(file)

            Console.WriteLine("UpdatedVersion: " & dwVersion)
            Console.WriteLine("LocalVersion: " & LocalVersion)

            ' Version compares numerically part by part, so 1.2.10 counts as newer than 1.2.9.
            If New Version(LocalVersion) < New Version(dwVersion) Then

                If MessageBox.Show(question, title, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    ' Trimming strips surrounding whitespace from the remote text, so "2.1.0"
                    ' followed by a newline gives link & "2.1.0.exe".
                    Process.Start(link & dwVersion.Trim() & ".exe")
                    Me.Close()
                End If
            End If




        Catch ex As Exception
            ' Reached on any failure in the block, including a download or version-parsing error,
            ' and it shows a connection hint in the current language.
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
