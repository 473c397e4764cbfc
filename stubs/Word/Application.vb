' Stand-in for Word's Application object, reached through the interop namespace
' Microsoft.Office.Interop.Word, since there is no COM and no Word here. Making it visible shows
' each open document's text in a plain read-only window, which stands in for Word's own.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

<ProgId("Word.Application")>
Public Class Application
    Private ReadOnly finestre As New Dictionary(Of Document, Form)
    Private visibile As Boolean

    Public ReadOnly Property Documents As New Documents

    Public Property Visible As Boolean
        Get
            Return visibile
        End Get
        Set(value As Boolean)
            visibile = value
            If value Then
                For Each documento In Documents
                    If Not finestre.ContainsKey(documento) Then finestre(documento) = Finestra(documento)
                    finestre(documento).Controls(0).Text = documento.Content.Text.Replace(vbCr, vbCrLf)
                    finestre(documento).Show()
                Next
            End If
        End Set
    End Property

    ''' <summary>Closes Word: its windows and the documents it holds.</summary>
    Public Sub Quit()
        For Each f In finestre.Values.ToList()
            f.Close()
        Next
        finestre.Clear()
        Documents.Clear()
        visibile = False
    End Sub

    Private Function Finestra(documento As Document) As Form
        Dim f As New Form With {.Text = "Word – " & documento.Name, .Width = 640, .Height = 600}
        f.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill,
                                         .ScrollBars = ScrollBars.Vertical})
        ' Closing the window closes its document, as in Word: the next document gets a window of its own.
        AddHandler f.FormClosed, Sub()
                                     finestre.Remove(documento)
                                     Documents.Remove(documento)
                                 End Sub
        Return f
    End Function
End Class
