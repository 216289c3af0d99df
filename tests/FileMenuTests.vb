''' <summary>
''' Checks the File menu. The first test fills every input, runs all three steps and then clicks
''' New. It expects every text box to be empty, every grid to be unbound and the process and Save
''' buttons to be disabled. It also expects no earlier corpus, lexicon or result to reach the next
''' run. The second test checks that Close disposes the window.
''' </summary>
Public Class FileMenuTests
    Inherits FormDriver

    <Fact>
    Public Sub NewEmptiesTheWindowAndStartsAFreshCorpus()
        ChooseCorpus()
        ChooseLexicon()
        ChooseOutput()
        form.btn_procesar1.PerformClick()
        form.btn_procesar2.PerformClick()
        form.tex_valorK.Text = "2"
        form.btn_procesar3.PerformClick()

        form.tool_New.PerformClick()

        For Each box As TextBox In {form.tex_folderPath, form.tex_filePath, form.tex_ouputFilePath, form.tex_valorK,
                                    form.tex_nroPalabrasCorpus, form.tex_nroTotalPalabrasCorpus, form.tex_nroPalabrasLexica,
                                    form.tex_nroTotalPalabrasLexica, form.tex_nroPalabrasResultado,
                                    form.tex_documentosLeidos, form.tex_documentosOmitidos}
            Assert.Equal("", box.Text)
        Next
        Assert.Null(form.DataGridView1.DataSource)
        Assert.Null(form.DataGridView2.DataSource)
        Assert.Null(form.DataGridView3.DataSource)
        Assert.False(form.btn_procesar1.Enabled Or form.btn_procesar2.Enabled Or form.btn_procesar3.Enabled Or form.btn_Save.Enabled)
        ChooseOutput()
        CloseMessageBoxes(AddressOf form.btn_Save.PerformClick)
        ' After New, saving with only an output file chosen writes a last line reporting zero
        ' words, so the earlier result list is gone.
        Assert.Equal("NUMBER OF WORDS:0", IO.File.ReadAllLines(Field("outputFileName")).Last())
        ChooseCorpus()
        Assert.Equal("8", form.tex_nroTotalPalabrasCorpus.Text)
        ChooseOutput()
        form.tex_valorK.Text = "2"
        form.btn_procesar3.PerformClick()
        ' A corpus alone gives zero result words at k = 2, because New dropped the lexicon.
        Assert.Equal("0", form.tex_nroPalabrasResultado.Text)

        form.tool_New.PerformClick()
        ChooseLexicon()
        ChooseOutput()
        form.tex_valorK.Text = "2"
        form.btn_procesar3.PerformClick()
        ' After a second New, a lexicon alone also gives zero words, so the corpus chosen before
        ' it was dropped too.
        Assert.Equal("0", form.tex_nroPalabrasResultado.Text)
    End Sub

    <Fact>
    Public Sub CloseClosesTheWindow()
        form.tool_Close.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
