''' <summary>
''' Loads word frequencies for a folder of documents (the corpus) and for a reference lexicon file
''' through one shared ProcesamientoDocumento object, shows each as a table, and lists corpus words
''' that stand out against the lexicon. The two browse handlers fill the frequency lists and word
''' totals; the first two process buttons only display rescaled copies of those lists, using the
''' scale picked in each combo box. The third process button checks K and runs modeC or modeD, which
''' rebuild frequencyListResult; btn_Save writes that list to the chosen output file. tool_New
''' clears every list, total and the processing object so a new run starts empty.
''' </summary>
Public Class Formulario
    'atributos
    Dim folderPath As String
    ''' <summary>
    ''' Raw (word, count) pairs as returned for the corpus folder; it is never rescaled in place, so
    ''' every display or mode works from the original counts.
    ''' </summary>
    Dim frequencyListCorpus As New List(Of Par)
    Dim frequencyListLexica As New List(Of Par)
    Dim frequencyListResult As New List(Of Triple)
    ''' <summary>
    ''' Word totals used as divisors when normalizing; both stay 0 until the matching source has
    ''' been loaded.
    ''' </summary>
    Dim totalWordsCorpus, totalWordsLexica As Integer
    Dim outputFileName As String
    ''' <summary>
    ''' Set only by btn_procesar3_Click and raised to at least 1 there, so modeC and modeD always
    ''' see K &gt;= 1.
    ''' </summary>
    Dim k_value As Double
    ''' <summary>
    ''' modeC and modeD ask this same instance for document counts and averages, so replacing it, as
    ''' tool_New does, discards whatever it gathered from the loaded folder.
    ''' </summary>
    Dim objProcesamiento As New ProcesamientoDocumento
    'metodos
    Private Sub Formulario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 picks the constant 1 in getConstantSelectedCorpus and getConstantSelectedLexica,
        ' so the first display shows raw counts.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
    End Sub
    
    Private Sub btn_buscarFolderPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_buscarFolderPath.Click
        'buscar carpeta en explorer
        Dim buscarFolder As New FolderBrowserDialog
        If buscarFolder.ShowDialog = Windows.Forms.DialogResult.OK Then
            tex_folderPath.Text = buscarFolder.SelectedPath
            folderPath = buscarFolder.SelectedPath
            ' Reading the folder must come before the getters below, which report figures from
            ' this load.
            frequencyListCorpus = objProcesamiento.getListFrequencyCorpus(folderPath)
            totalWordsCorpus = objProcesamiento.getTotalWordsCorpus()
            btn_procesar1.Enabled = True
            ' Count is the number of entries in the list, while the next box shows the total
            ' number of words read.
            tex_nroPalabrasCorpus.Text = frequencyListCorpus.Count
            tex_nroTotalPalabrasCorpus.Text = totalWordsCorpus
            tex_documentosLeidos.Text = objProcesamiento.getReadDocuments()
            tex_documentosOmitidos.Text = objProcesamiento.getOmittedDocuments()
        End If
    End Sub

    Private Sub btn_buscarFilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_buscarFilePath.Click
        'buscar un archivo en explorer
        Dim buscarArchivo As New OpenFileDialog
        buscarArchivo.DefaultExt = "txt"
        buscarArchivo.Filter = "Text files (*.txt)|*.txt"
        buscarArchivo.ShowDialog()

        ' The dialog result is not checked; a cancelled dialog leaves FileNames empty, which this
        ' test relies on.
        If buscarArchivo.FileNames.Length > 0 Then
            Dim filePath As String = buscarArchivo.FileName
            tex_filePath.Text = filePath
            'procesar el archivo
            Try
                ' If parsing throws, the assignment never completes, so the previous lexicon list,
                ' total and button state are kept.
                frequencyListLexica = objProcesamiento.getListFrequencyLexica(filePath)
            Catch ex As Exception
                MessageBox.Show("Error opennig file " & filePath & vbNewLine _
                    & "the format is incorrect, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End Try
            totalWordsLexica = objProcesamiento.getTotalWordsLexica
            btn_procesar2.Enabled = True
            tex_nroPalabrasLexica.Text = frequencyListLexica.Count
            tex_nroTotalPalabrasLexica.Text = totalWordsLexica
        End If
    End Sub

    ''' <summary>
    ''' An OpenFileDialog is used, so by its default the user can only pick a file that already
    ''' exists; its contents are overwritten on save.
    ''' </summary>
    Private Sub btn_buscarOuputFilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_buscarOuputFilePath.Click
        'buscar un archivo en explorer
        Dim buscarArchivo As New OpenFileDialog
        buscarArchivo.DefaultExt = "txt"
        buscarArchivo.Filter = "Text files (*.txt)|*.txt"
        buscarArchivo.ShowDialog()

        If buscarArchivo.FileNames.Length > 0 Then
            outputFileName = buscarArchivo.FileName
            tex_ouputFilePath.Text = outputFileName
            btn_procesar3.Enabled = True
            btn_Save.Enabled = True
        End If
    End Sub

    Private Sub btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        ' VB compares Nothing as equal to "", so this also skips saving when no output file was
        ' ever chosen.
        If outputFileName <> "" Then
            'escribre archivo de salida
            FileOpen(1, outputFileName, OpenMode.Output)
            PrintLine(1, "WORD - NORMALIZED FREQUENCY - DOCUMENTS")
            For Each obj As Triple In frequencyListResult
                ' Each line holds the word, its score from the last mode run and its document
                ' count, separated by single spaces.
                PrintLine(1, obj.Word & " " & obj.Frequency & " " & obj.Documents)
            Next
            'escribe numero total de palabras en el archivo de salida
            PrintLine(1, "NUMBER OF WORDS:" & frequencyListResult.Count)
            FileClose(1)
            MessageBox.Show("The file " & outputFileName & vbNewLine _
            & "was successfully saved", "Save", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub btn_procesar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_procesar1.Click
        'Parse normally frecuencyList
        Dim constante As Double
        ' Example: with 200000 corpus words, index 2 gives 200000 / 1000 = 200, so a raw count of
        ' 50 shows as 0.25 per thousand words; index 3 gives 0.2, showing 250 per million.
        constante = getConstantSelectedCorpus(ComboBox1.SelectedIndex)
        Dim listaCorpus As New List(Of Par)
        For Each obj As Par In frequencyListCorpus
            Dim word As String = obj.Word
            Dim frequency As Double = Math.Round(obj.Frequency / constante, 6)
            ' New Par objects are built so frequencyListCorpus keeps its raw counts for later
            ' modes.
            Dim objCorpus As New Par(word, frequency)
            listaCorpus.Add(objCorpus)
        Next
        DataGridView1.DataSource = listaCorpus
    End Sub

    Private Sub btn_procesar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_procesar2.Click
        Dim constante As Double
        ' Same scaling as the corpus display, but based on the lexicon's total word count and
        ' ComboBox2.
        constante = getConstantSelectedLexica(ComboBox2.SelectedIndex)
        Dim listaLexica As New List(Of Par)
        For Each obj As Par In frequencyListLexica
            Dim frequency As Double = Math.Round(obj.Frequency / constante, 6)
            Dim objLexica As New Par(obj.Word, frequency)
            listaLexica.Add(objLexica)
        Next
        DataGridView2.DataSource = listaLexica
    End Sub

    Private Sub btn_procesar3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_procesar3.Click
        If tex_valorK.Text <> "" Then
            ' Val reads the dot that the key filter lets through as the decimal point and stops at
            ' the first character that cannot continue the number, so "." gives 0 and "1.5.2" 1.5.
            k_value = Val(tex_valorK.Text)
            If k_value < 1 Then
                MessageBox.Show("K value should be more or equal to 1", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The text box gets the corrected value as well, so what is shown matches the K
                ' actually used.
                tex_valorK.Text = 1
                k_value = 1
            End If
            'data for the corpus and then frequencies of the lexicon
            If rbtn_ModoC.Checked Then 'first modeC
                modeC()
            Else 'else modeD
                modeD()
            End If
        Else
            'mensaje de que ponga algun valor de K
            MessageBox.Show("Put a value to K", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub tex_valorK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tex_valorK.KeyPress
        Dim Keyascii As Short = CShort(Asc(e.KeyChar))
        ' onlyNumbers returns 0 for a rejected key; marking the event handled keeps that character
        ' out of the text box.
        Keyascii = onlyNumbers(Keyascii)
        If Keyascii = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub tool_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool_Close.Click
        Me.Close()
    End Sub

    Private Sub tool_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool_About.Click
        Dim creators As String = "SELECTION OF TERMS" & vbNewLine & vbNewLine _
            & "Version:      1.2" & vbNewLine _
            & "Date:           July 2011" & vbNewLine _
            & "Copyright:  No" & vbNewLine & vbNewLine _
            & "Purpose:" & vbNewLine & "To select words from document set according word specificity" _
            & vbNewLine & "The word specificity is defined on the basis of general lexis" & vbNewLine & vbNewLine _
            & "Developers:" & vbNewLine _
            & "Developer One       " & "           Example University A (Peru)" _
            & vbNewLine & "Developer Two              Example University B (Spain)"
        MessageBox.Show(creators, "Authors", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Returns the form to its start-up state: combo boxes to raw counts, mode C selected, process
    ''' and save buttons disabled until new inputs are chosen.
    ''' </summary>
    Private Sub tool_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool_New.Click
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        DataGridView1.DataSource = Nothing
        DataGridView2.DataSource = Nothing
        DataGridView3.DataSource = Nothing
        btn_procesar1.Enabled = False
        btn_procesar2.Enabled = False
        btn_procesar3.Enabled = False
        btn_Save.Enabled = False
        rbtn_ModoC.Checked = True
        tex_folderPath.Text = ""
        tex_filePath.Text = ""
        tex_ouputFilePath.Text = ""
        tex_valorK.Text = ""
        tex_nroPalabrasCorpus.Text = ""
        tex_nroTotalPalabrasCorpus.Text = ""
        tex_nroPalabrasLexica.Text = ""
        tex_nroTotalPalabrasLexica.Text = ""
        tex_nroPalabrasResultado.Text = ""
        tex_documentosLeidos.Text = ""
        tex_documentosOmitidos.Text = ""
        frequencyListCorpus = New List(Of Par)
        frequencyListLexica = New List(Of Par)
        frequencyListResult = New List(Of Triple)
        ' A fresh processing object is needed so document counts from the previous folder are not
        ' reused.
        objProcesamiento = New ProcesamientoDocumento()
    End Sub

    Private Sub tool_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool_Help.Click
        ' The path is built from the process's current working directory, which need not be the
        ' folder of the executable.
        Dim helpPath As String = "\LexisTerm_Help.pdf"
        System.Diagnostics.Process.Start(System.IO.Directory.GetCurrentDirectory() & helpPath)
    End Sub

    'convert the input keyBoard only in numbers
    Private Function onlyNumbers(ByVal Keyascii As Short) As Short
        ' InStr returns 0 when the character is absent, so any key other than a digit or dot is
        ' rejected here.
        If InStr("1234567890.", Chr(Keyascii)) = 0 Then
            onlyNumbers = 0
        Else
            onlyNumbers = Keyascii
        End If
        ' Backspace (8) and Enter (13) are let through after the check above so editing and
        ' confirming still work.
        Select Case Keyascii
            Case 8
                onlyNumbers = Keyascii
            Case 13
                onlyNumbers = Keyascii
        End Select
    End Function

    ''' <summary>
    ''' The combo index selects a position in a four-item list: 0 raw, 1 relative frequency, 2 per
    ''' thousand, 3 per million; an index above 3 makes Item throw.
    ''' </summary>
    Private Function getConstantSelectedCorpus(ByVal index As Integer) As Double
        Dim Lista As New List(Of Double)
        'Without normalization
        Lista.Add(1)
        'Normalized
        Lista.Add(totalWordsCorpus)
        'Normalized on thousands
        Lista.Add(totalWordsCorpus / 1000.0)
        'Normalized on millions
        Lista.Add(totalWordsCorpus / 1000000.0)
        Return Lista.Item(index)
    End Function

    Private Function getConstantSelectedLexica(ByVal index As Integer) As Double
        Dim Lista As New List(Of Double)
        'Without normalization
        Lista.Add(1)
        'Normalized
        Lista.Add(totalWordsLexica)
        'Normalized on thousands
        Lista.Add(totalWordsLexica / 1000.0)
        'Normalized on millions
        Lista.Add(totalWordsLexica / 1000000.0)
        Return Lista.Item(index)
    End Function

    'normalization corpus
    Private Function getFrequencyListCorpusNormalized() As Dictionary(Of String, Double)
        Dim frecuenciaNormalizadoResultado As New Dictionary(Of String, Double)
        For Each obj As Par In frequencyListCorpus
            Dim word As String = obj.Word
            ' VB's / always returns a floating result, so an example count of 30 over 120000 words
            ' gives 0.00025 rather than 0.
            Dim frequencyNormalized As Double = Math.Round(obj.Frequency / totalWordsCorpus, 6)
            If frecuenciaNormalizadoResultado.ContainsKey(word) Then
                Dim frecuencia_anterior As Double = frecuenciaNormalizadoResultado(word)
                frecuenciaNormalizadoResultado(word) = frequencyNormalized + frecuencia_anterior
            Else
                frecuenciaNormalizadoResultado.Add(word, frequencyNormalized)
            End If
        Next
        Return frecuenciaNormalizadoResultado
    End Function

    'Normalization lexis
    Private Function getFrequencyListLexicaNormalized() As Dictionary(Of String, Double)
        Dim frecuenciaNormalizadoResultado As New Dictionary(Of String, Double)
        frecuenciaNormalizadoResultado.Clear()
        For Each obj As Par In frequencyListLexica
            Dim word As String = obj.Word
            Dim frequencyNormalized As Double = Math.Round(obj.Frequency / totalWordsLexica, 6)
            If frecuenciaNormalizadoResultado.ContainsKey(word) Then
                Dim frecuencia_anterior As Double = frecuenciaNormalizadoResultado(word)
                frecuenciaNormalizadoResultado(word) = frequencyNormalized + frecuencia_anterior
            Else
                frecuenciaNormalizadoResultado.Add(word, frequencyNormalized)
            End If
        Next
        Return frecuenciaNormalizadoResultado
    End Function

    'modo C
    Private Sub modeC()
        'calculate  the normalized frequency for the corpus
        Dim frecuenciaNormalizadoCorpus As Dictionary(Of String, Double) = getFrequencyListCorpusNormalized()
        'normalized lexical frequencies
        Dim frecuenciaNormalizadoLexica As Dictionary(Of String, Double) = getFrequencyListLexicaNormalized()
        'obtenemos los terminos que sean mas grandes que cierta constante por la frecuencia en la lexica
        Dim totalDocs As Integer
        'clear frequencyListResult
        frequencyListResult = New List(Of Triple)
        ' Corpus words that do not appear in the lexicon are skipped entirely, however frequent
        ' they are.
        For Each obj As KeyValuePair(Of String, Double) In frecuenciaNormalizadoCorpus
            'verificar si existe en la lexica
            If frecuenciaNormalizadoLexica.ContainsKey(obj.Key) Then
                ' Strictly greater: e.g. corpus 0.0005 against lexicon 0.0002 with K = 2 gives
                ' 0.0005 > 0.0004, so the word is kept; with K = 2.5 it ties and is dropped.
                If obj.Value > k_value * frecuenciaNormalizadoLexica(obj.Key) Then
                    totalDocs = objProcesamiento.getDocuments(obj.Key)
                    ' The stored value is the normalized corpus frequency, not the ratio to the
                    ' lexicon.
                    Dim objetoIterado As New Triple(obj.Key, obj.Value, totalDocs)
                    frequencyListResult.Add(objetoIterado)
                End If
            End If
        Next
        'mestra los resultados cuantas palabras se encontraron
        tex_nroPalabrasResultado.Text = frequencyListResult.Count
        ' The grid binds to the new list object; the count box above shows how many words passed.
        DataGridView3.DataSource = frequencyListResult
    End Sub

    'modo D
    Private Sub modeD()
        ' frecuencia normalizada de la lista del lexico
        Dim frecuenciaNormalizadoLexica As Dictionary(Of String, Double) = getFrequencyListLexicaNormalized()
        Dim resultadoPromedio As Double
        Dim totalDocs As Integer
        frequencyListResult = New List(Of Triple)
        ' Walks the raw corpus list rather than a normalized dictionary, so each list entry is
        ' checked on its own.
        For Each obj As Par In frequencyListCorpus
            Dim word As String = obj.Word
            If frecuenciaNormalizadoLexica.ContainsKey(word) Then
                ' The processing object computes the score from the word, K and the word's
                ' normalized lexicon frequency; it is rounded to 6 decimals before the test below.
                resultadoPromedio = Math.Round(objProcesamiento.getPromedio(word, k_value, frecuenciaNormalizadoLexica(word)), 6)
                ' Only positive scores are kept, so a score that rounds to 0 at 6 decimals is
                ' dropped too.
                If resultadoPromedio > 0 Then
                    totalDocs = objProcesamiento.getDocuments(word)
                    Dim objetoIterado As New Triple(word, resultadoPromedio, totalDocs)
                    frequencyListResult.Add(objetoIterado)
                End If
            End If
        Next
        'mestra los resultados cuantas palabras se encontraron
        tex_nroPalabrasResultado.Text = frequencyListResult.Count
        ' As in modeC, the grid and the saved file both use this freshly built list.
        DataGridView3.DataSource = frequencyListResult
    End Sub
End Class
