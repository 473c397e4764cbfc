Imports System.Reflection

''' <summary>
''' Drives the program as a user would: answers the modal windows that a click opens (a timer
''' started before the click hands each message box or dialog that shows up to the answer), and
''' clicks controls that have no PerformClick.
''' </summary>
Friend Module Dialoghi
    ''' <summary>Caption and text of a message box.</summary>
    Function Messaggio(f As Form) As String
        Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return f.Text & ": " & If(campo Is Nothing, "", CStr(campo.GetValue(f)))
    End Function

    ''' <summary>
    ''' Runs the click; each modal window that opens meanwhile is noted and goes to risposta (by
    ''' default it is closed with OK). Gives the texts noted, in order.
    ''' </summary>
    Function Clicca(azione As Action, Optional risposta As Action(Of Form) = Nothing) As List(Of String)
        Dim testi As New List(Of String)
        Dim visti As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.Modal AndAlso f.Visible AndAlso visti.Add(f) Then
                        testi.Add(Messaggio(f))
                        If risposta Is Nothing Then f.DialogResult = DialogResult.OK Else risposta(f)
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

    ''' <summary>Answers a question box with No.</summary>
    Sub RispondiNo(f As Form)
        f.DialogResult = DialogResult.No
    End Sub

    ''' <summary>Answers Mono's file dialog: types the file name and presses Save or Open.</summary>
    Function ScegliFile(percorso As String) As Action(Of Form)
        Return Sub(f)
                   Dim nome = Controlli(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   nome.Text = percorso
                   Controlli(f).OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Answers the file dialog as ScegliFile does, once the timer's tick has returned, so that the
    ''' question whether to replace the file, which its Save button opens, is answered OK in turn.
    ''' </summary>
    Function SovrascriviFile(percorso As String) As Action(Of Form)
        Return Sub(f)
                   If Controlli(f).OfType(Of ComboBox)().Any() Then f.BeginInvoke(ScegliFile(percorso), f) Else f.DialogResult = DialogResult.OK
               End Sub
    End Function

    Function Controlli(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Controlli(x)))
    End Function

    ''' <summary>A user's click on a label or picture.</summary>
    Sub Clic(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module
