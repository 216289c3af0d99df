Imports System.IO

Public Class WindowTests
    Inherits FormDriver

    Private Function Rows(grid As DataGridView) As String()
        ' Word, Frequency and Documents are read by late binding. A row that is not a Triple ends
        ' in a space, for example "casa 5 ".
        Return CType(grid.DataSource, IEnumerable).Cast(Of Object).Select(
            Function(row) String.Join(" ", row.Word, row.Frequency, If(TypeOf row Is Triple, row.Documents, ""))).ToArray()
    End Function

    Private Function RunResults(k As String) As List(Of String)
        ChooseCorpus()
        ChooseLexicon()
        ChooseOutput()
        form.tex_valorK.Text = k
        ' Returns the captions of any message boxes that processing step 3 raised.
        Return CloseMessageBoxes(AddressOf form.btn_procesar3.PerformClick)
    End Function

    <Fact>
    Public Sub CorpusFolderShowsItsCounts()
        ChooseCorpus()
        Assert.Equal({"3", "8", "2", "1"}, {form.tex_nroPalabrasCorpus.Text, form.tex_nroTotalPalabrasCorpus.Text,
                                         form.tex_documentosLeidos.Text, form.tex_documentosOmitidos.Text})
    End Sub

    <Fact>
    Public Sub CorpusRunListsEachNormalization()
        ChooseCorpus()
        form.btn_procesar1.PerformClick()
        Assert.Equal({"casa 5 ", "la 2 ", "perro 1 "}, Rows(form.DataGridView1))
        ' casa is 5 of 8 words, so 0.625. Scaled per thousand it is 625, and per million 625000.
        Dim expected As String() = {"casa 0.625 ", "casa 625 ", "casa 625000 "}
        For index As Integer = 1 To 3
            form.ComboBox1.SelectedIndex = index
            form.btn_procesar1.PerformClick()
            Assert.Equal(expected(index - 1), Rows(form.DataGridView1)(0))
        Next
    End Sub

    <Fact>
    Public Sub LexiconFileShowsItsCounts()
        Assert.Empty(ChooseLexicon())
        Assert.Equal({"3", "10"}, {form.tex_nroPalabrasLexica.Text, form.tex_nroTotalPalabrasLexica.Text})
    End Sub

    <Fact>
    Public Sub MalformedLexiconIsRefusedAndTheEarlierOneStays()
        ChooseLexicon()
        Assert.Equal({"Error"}, ChooseLexicon("tres 1" & vbLf & "mal" & vbLf))
        Assert.Equal(3, Field("frequencyListLexica").Count)
        Assert.Equal({"3", "10"}, {form.tex_nroPalabrasLexica.Text, form.tex_nroTotalPalabrasLexica.Text})
    End Sub

    <Fact>
    Public Sub LexiconRunListsTheNormalizedFrequencies()
        ChooseLexicon()
        form.ComboBox2.SelectedIndex = 1
        form.btn_procesar2.PerformClick()
        ' Each lexicon value is divided by the total of 10: 1 gives 0.1 and 8 gives 0.8.
        Assert.Equal({"casa 0.1 ", "la 0.8 ", "perro 0.1 "}, Rows(form.DataGridView2))
    End Sub

    <Fact>
    Public Sub ModeCKeepsWordsAboveKTimesTheLexicon()
        ChooseOutput()
        form.tex_valorK.Text = "2"
        form.btn_procesar3.PerformClick()
        ' With no corpus or lexicon chosen, the run reports zero words.
        Assert.Equal("0", form.tex_nroPalabrasResultado.Text)
        Assert.Empty(RunResults("2"))
        Assert.True(form.btn_Save.Enabled)
        ' For the corpus against the lexicon at k = 2, casa 0.625 passes 0.2. la 0.25 fails 1.6
        ' and perro 0.125 fails 0.2.
        Assert.Equal({"casa 0.625 2"}, Rows(form.DataGridView3))
        Assert.Equal("1", form.tex_nroPalabrasResultado.Text)
    End Sub

    <Fact>
    Public Sub ModeDAveragesTheDocumentsAboveKTimesTheLexicon()
        form.rbtn_ModoD.Checked = True
        Assert.Empty(RunResults("6"))
        ' 6 × 0.1 = 0.6. The expected 0.75 matches b.txt (casa 3 of 4 words), since a.txt gives
        ' only 2 of 4 = 0.5.
        Assert.Equal({"casa 0.75 2"}, Rows(form.DataGridView3))
    End Sub

    <Fact>
    Public Sub EmptyOrSmallKIsAnswered()
        Assert.Equal({"Information"}, RunResults(""))
        Assert.Equal("", form.tex_nroPalabrasResultado.Text)
        form.tex_valorK.Text = "0.5"
        Assert.Equal({"Information"}, CloseMessageBoxes(AddressOf form.btn_procesar3.PerformClick))
        ' A k below 1 is answered with a message box and reset to 1. At k = 1, casa and perro both
        ' pass 0.1, while la 0.25 fails 0.8.
        Assert.Equal("1", form.tex_valorK.Text)
        Assert.Equal({"casa 0.625 2", "perro 0.125 1"}, Rows(form.DataGridView3))
        form.tex_valorK.Text = "."
        Assert.Equal({"Information"}, CloseMessageBoxes(AddressOf form.btn_procesar3.PerformClick))
        Assert.Equal("1", form.tex_valorK.Text)
        form.tex_valorK.Text = "2.5.1"
        form.btn_procesar3.PerformClick()
        ' No message box appears here. These rows hold for any k from 1.25 up to just below 6.25.
        Assert.Equal({"casa 0.625 2"}, Rows(form.DataGridView3))
    End Sub

    <Fact>
    Public Sub KFieldKeepsOnlyNumberKeys()
        For Each key As Char In "0123456789." & ChrW(8) & ChrW(13) & "a -,"
            Dim e As New KeyPressEventArgs(key)
            ' OnKeyPress is protected, so it is invoked by reflection to raise the field's
            ' KeyPress handlers. Digits, the point, backspace and Enter must pass, and the letter,
            ' space, minus and comma must be marked handled.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.tex_valorK, {e})
            Assert.Equal("a -,".Contains(key), e.Handled)
        Next
    End Sub

    <Fact>
    Public Sub SaveResultsWritesTheResults()
        RunResults("2")
        Assert.Equal({"Save"}, CloseMessageBoxes(AddressOf form.btn_Save.PerformClick))
        ' The saved file is a header, then one line per result row, then the word count.
        Assert.Equal({"WORD - NORMALIZED FREQUENCY - DOCUMENTS", "casa 0.625 2", "NUMBER OF WORDS:1"},
                     File.ReadAllLines(Field("outputFileName")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheAuthors()
        Assert.Equal({"Authors"}, CloseMessageBoxes(AddressOf form.tool_About.PerformClick))
    End Sub

End Class
