''' <summary>
''' Holds a document's name, its total word count and a dictionary of per-word integer counts;
''' getList returns the same dictionary instance that was passed to the constructor.
''' </summary>
Public Class Documento

    Private name As String
    Private list As Dictionary(Of String, Integer)
    Private numbersWords As Integer

    Public Sub New(ByVal name As String, ByVal numbersWords As Integer, ByVal list As Dictionary(Of String, Integer))
        Me.name = name
        Me.list = list
        Me.numbersWords = numbersWords
    End Sub

    Public Function getList() As Dictionary(Of String, Integer)
        Return list
    End Function

    Public Function getNumbersWords() As Integer
        Return numbersWords
    End Function


End Class
