' Stand-in for Word's Application object, reached through the interop namespace
' Microsoft.Office.Interop.Word, since there is no COM and no Word here.
Imports System.Runtime.InteropServices

<ProgId("Word.Application")>
Public Class Application
    ''' <summary>Closes Word and the documents it holds.</summary>
    Public Sub Quit()
    End Sub
End Class
