''' <summary>
''' Calls the reading methods of the form's own ProcesamientoDocumento directly. It checks how text
''' is split into words, that a second folder adds to the counts of the first, and how the lexicon
''' total is rounded.
''' </summary>
Public Class ReadingTests
    Inherits FormDriver

    ''' <summary>
    ''' VB runs this initializer after the base constructor, so the form already exists when Field
    ''' reads it.
    ''' </summary>
    Private objProcesamiento As ProcesamientoDocumento = Field("objProcesamiento")

    Private Function Words(list As List(Of Par)) As String()
        Return list.Select(Function(aPar) aPar.Word & " " & aPar.Frequency).ToArray()
    End Function

    <Fact>
    Public Sub LineBreaksAndTabsSeparateWords()
        WriteFile("corpus/a.txt", "uno dos" & vbCrLf & "tres" & vbTab & "cuatro uno" & vbCrLf)
        Dim list As List(Of Par) = objProcesamiento.getListFrequencyCorpus(folder & "/corpus")
        Assert.Equal({"cuatro 1", "dos 1", "tres 1", "uno 2"}, Words(list).OrderBy(Function(w) w))
    End Sub

    <Fact>
    Public Sub SecondFolderCountsEachWordOnce()
        WriteFile("first/a.txt", "uno dos tres")
        WriteFile("second/a.txt", "uno cuatro")
        objProcesamiento.getListFrequencyCorpus(folder & "/first")
        ' The second call adds to the first: uno comes from both folders, and the total is 3 + 2 =
        ' 5.
        Dim list As List(Of Par) = objProcesamiento.getListFrequencyCorpus(folder & "/second")
        Assert.Equal({"cuatro 1", "dos 1", "tres 1", "uno 2"}, Words(list).OrderBy(Function(w) w))
        Assert.Equal(5, objProcesamiento.getTotalWordsCorpus())
    End Sub

    <Fact>
    Public Sub LexiconTotalAddsFractionsBeforeRounding()
        objProcesamiento.getListFrequencyLexica(WriteFile("lexicon.txt", "uno 0.5" & vbLf & "dos 0.5"))
        ' 0.5 + 0.5 = 1, so the test expects the fractions to be added first and converted once at
        ' the end.
        Assert.Equal(1, objProcesamiento.getTotalWordsLexica())
    End Sub

End Class
