' Stand-in for Word's Documents collection and for a document of the interop namespace
' Microsoft.Office.Interop.Word: a document holds the text written into its content.
Imports System.Text

Public Class Documents
    Implements IEnumerable(Of Document)

    Private ReadOnly elenco As New List(Of Document)

    Public Function Add() As Document
        ' Numbering follows the count of open documents, so a name can come back after a document
        ' closes, whereas Word keeps counting up through the session.
        Dim documento As New Document("Documento" & (elenco.Count + 1))
        elenco.Add(documento)
        Return documento
    End Function

    Public ReadOnly Property Count As Integer
        Get
            Return elenco.Count
        End Get
    End Property

    Friend Sub Clear()
        elenco.Clear()
    End Sub

    Friend Sub Remove(documento As Document)
        elenco.Remove(documento)
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of Document) Implements IEnumerable(Of Document).GetEnumerator
        Return elenco.GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()
    End Function
End Class

Public Class Document
    Friend ReadOnly Testo As New StringBuilder

    Friend Sub New(nome As String)
        Name = nome
        Content = New Range(Me)
    End Sub

    Public ReadOnly Property Name As String
    Public ReadOnly Property Content As Range
End Class

''' <summary>The whole content of a document.</summary>
Public Class Range
    Private ReadOnly documento As Document

    Friend Sub New(documento As Document)
        Me.documento = documento
    End Sub

    Public ReadOnly Property Text As String
        Get
            Return documento.Testo.ToString()
        End Get
    End Property

    Public Sub InsertAfter(testo As String)
        documento.Testo.Append(testo)
    End Sub
End Class
