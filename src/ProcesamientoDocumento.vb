' Reads plain-text documents from a folder, splits each one into cleaned words, and counts the
' words per document and across every document read. It then exposes the corpus counts as a list
' sorted by descending frequency. A lexicon file of word and value pairs can also be loaded into
' its own list for totals. getListFrequencyCorpus must run before getDocuments and getPromedio,
' because those scan only the documents it has stored. setFrequency feeds the shared wordList
' while returning each document's own counts.
Imports System.IO
Imports System.Text

''' <summary>
''' Counts and lists accumulate across calls, so each further call adds to the earlier totals and
''' entries; the corpus list is rebuilt from the counts of all the folders read.
''' </summary>
Public Class ProcesamientoDocumento

    ''' <summary>
    ''' Corpus-wide count per cleaned word, kept across calls; setFrequency updates it and
    ''' orderFrequency copies it into frequencyByCorpusList.
    ''' </summary>
    Private wordList As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)
    Private frequencyByDocumentList As List(Of Documento) = New List(Of Documento)
    Private frequencyByCorpusList As List(Of Par) = New List(Of Par)
    Private frequencyByLexicaList As List(Of Par) = New List(Of Par)
    Private nro_readDocuments As Integer = 0
    Private nro_omittedDocuments As Integer = 0

    Public Function getListFrequencyCorpus(ByVal folderPath As String) As List(Of Par)
        'get the number of documents 
        Dim l As Integer = 0
        Dim filePath As String
        ' Only files directly inside the folder are listed; subfolders are not searched.
        Dim filesInDirectory As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(folderPath)
        l = filesInDirectory.Count
        For i As Integer = 0 To l - 1
            filePath = filesInDirectory(i)
            ' The test is case-sensitive, so a file ending in ".TXT" is counted as omitted rather
            ' than read.
            If (filePath.EndsWith(".txt")) Then
                Dim wordsList As ArrayList = fileToArrayList(filePath)
                Dim wordsDictionary As Dictionary(Of String, Integer) = setFrequency(wordsList)
                Dim aDocument As New Documento(filePath, wordsList.Count, wordsDictionary)
                frequencyByDocumentList.Add(aDocument)
                nro_readDocuments += 1
            Else
                nro_omittedDocuments += 1
            End If
        Next

        ' Rebuilds the sorted corpus list once, after all files are counted. The returned list is
        ' the instance this object keeps, so later calls change what a caller already holds.
        orderFrequency()

        Return frequencyByCorpusList
    End Function

    Public Function getListFrequencyLexica(ByVal filePath As String) As List(Of Par)

        Dim reader As StreamReader = New StreamReader(filePath, Encoding.Default)
        Dim aLine, words() As String
        Dim aPar As Par
        Dim newPars As New List(Of Par)
        Try
            aLine = reader.ReadLine()
            While aLine IsNot Nothing
                ' Each line must hold a word, a single space and a number. A missing second field
                ' or a non-numeric value throws, and CDbl parses the number with the current
                ' culture.
                words = aLine.Split(New Char() {" "c})
                aPar = New Par(words(0), CDbl(words(1)))
                newPars.Add(aPar)
                aLine = reader.ReadLine()
            End While
            ' Lines are added only once the whole file has been read, so a malformed file adds
            ' none. The reader is closed either way.
            frequencyByLexicaList.AddRange(newPars)
        Finally
            reader.Close()
            reader.Dispose()
        End Try

        Return frequencyByLexicaList
    End Function

    Private Sub orderFrequency()
        frequencyByCorpusList.Clear()
        For Each item In wordList
            Dim aPar As New Par(item.Key, item.Value)
            frequencyByCorpusList.Add(aPar)
        Next

        frequencyByCorpusList.Sort(Function(elementA As Par, elementB As Par) elementA.Frequency.CompareTo(elementB.Frequency))
        ' Sorting ascending and then reversing gives descending frequency. List.Sort is unstable,
        ' so words with equal counts have no fixed order.
        frequencyByCorpusList.Reverse()
    End Sub


    Private Function fileToArrayList(ByVal filePath As String) As ArrayList
        Dim text As String = My.Computer.FileSystem.ReadAllText(filePath, System.Text.Encoding.GetEncoding(1252))
        Return cleanText(text)
    End Function

    Private Function cleanText(ByVal text As String) As ArrayList
        Dim format As Formato = New Formato
        Return format.clean(text)
    End Function

    Private Function setFrequency(ByVal wordsList As ArrayList) As Dictionary(Of String, Integer)
        Dim frequency As Integer
        Dim currentWord As String
        Dim wordsDictionary As New Dictionary(Of String, Integer)
        Dim size As Integer = wordsList.Count
        For i As Integer = 0 To size - 1
            currentWord = CStr(wordsList(i))
            ' Each word raises both the corpus-wide count and this document's count, so a word
            ' seen twice here adds 2 to each.
            If wordList.ContainsKey(currentWord) Then
                frequency = wordList(currentWord) + 1
                wordList(currentWord) = frequency
            Else
                wordList.Add(currentWord, 1)
            End If

            If (wordsDictionary.ContainsKey(currentWord)) Then
                frequency = wordsDictionary(currentWord) + 1
                wordsDictionary(currentWord) = frequency
            Else
                wordsDictionary.Add(currentWord, 1)
            End If

        Next

        Return wordsDictionary
    End Function

    Public Function getReadDocuments() As Integer
        Return nro_readDocuments
    End Function

    Public Function getOmittedDocuments() As Integer
        Return nro_omittedDocuments
    End Function

    Public Function getTotalWordsCorpus() As Integer
        Dim total As Integer = 0
        For Each word In frequencyByCorpusList
            total = CInt(total + word.Frequency)
        Next
        Return total
    End Function

    Public Function getTotalWordsLexica() As Integer
        Dim total As Double = 0
        For Each word In frequencyByLexicaList
            total = total + word.Frequency
        Next
        ' Lexicon values are summed as Double and rounded to Integer only at the end.
        Return CInt(total)
    End Function

    ''' <summary>
    ''' Counts the documents that contain the word at least once, across every folder read so far.
    ''' </summary>
    Public Function getDocuments(word As String) As Integer
        Dim nro As Integer = 0
        For Each document In frequencyByDocumentList
            If (document.getList().ContainsKey(word)) Then
                nro = nro + 1
            End If
        Next
        Return nro
    End Function

    Public Function getPromedio(word As String, k As Double, lexica As Double) As Double
        Dim c As Double = 0.0
        Dim tf As Double
        Dim nro As Integer = 0
        For Each document In frequencyByDocumentList
            If (document.getList().ContainsKey(word)) Then
                ' Relative frequency: 3 occurrences in a document whose word number is 200 gives
                ' 0.015. With k = 2 and lexica = 0.005 the cut-off is 0.01, so this document
                ' counts.
                tf = document.getList()(word) / document.getNumbersWords()
                If (tf > (k * lexica)) Then
                    c = c + tf
                    nro = nro + 1
                End If
            End If
        Next

        ' Averages only the documents above the cut-off; if none pass, 0.0 / 0 yields NaN.
        c = c / nro
        Return c
    End Function

End Class
