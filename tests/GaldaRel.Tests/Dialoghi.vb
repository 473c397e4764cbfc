Imports System.Reflection

''' <summary>
''' Answers the modal windows that a click opens, as a user would: a timer started before the click
''' hands each message box or dialog that shows up to the answer, which reads it and closes it.
''' </summary>
Friend Module Dialoghi
    ''' <summary>Caption and text of a message box.</summary>
    Function Messaggio(f As Form) As String
        Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return f.Text & ": " & If(campo Is Nothing, "", CStr(campo.GetValue(f)))
    End Function

    ''' <summary>
    ''' Runs the click; each modal window that opens meanwhile goes to risposta (by default its
    ''' text is noted and it is closed with OK). Gives the texts noted, in order.
    ''' </summary>
    Function Clicca(azione As Action, Optional risposta As Func(Of Form, DialogResult) = Nothing) As List(Of String)
        Dim testi As New List(Of String)
        Dim visti As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.Modal AndAlso f.Visible AndAlso visti.Add(f) Then
                        testi.Add(Messaggio(f))
                        f.DialogResult = If(risposta Is Nothing, DialogResult.OK, risposta(f))
                    End If
                Next
            End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return testi
    End Function
End Module
