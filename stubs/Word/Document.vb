' Stand-in for a Word document of the interop namespace Microsoft.Office.Interop.Word.
Public Class Document
End Class
