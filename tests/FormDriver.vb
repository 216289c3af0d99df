Imports System.IO
Imports System.Reflection

' The window's tests share the one display thread, so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens a real Formulario and reaches its private fields. The file dialogs are left to the user:
''' Choose* does what each "..." handler does once its dialog has returned a path.
''' </summary>
Public MustInherit Class FormDriver
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test-class instance for each test, and the My.Forms default instance is
    ''' recreated after the previous one is disposed, so each test drives its own window.
    ''' </summary>
    Protected form As Formulario = Global.LexisTerm.My.MyProject.Forms.Formulario
    ''' <summary>
    ''' A random folder under the temp path holds every file a test writes, and Dispose deletes it
    ''' with its contents.
    ''' </summary>
    Protected folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The name may include subfolders, such as "corpus/a.txt", and their folders are created
    ''' first. An existing file is overwritten, so a second ChooseLexicon replaces lexicon.txt.
    ''' </summary>
    Protected Function WriteFile(name As String, text As String) As String
        Dim filePath As String = Path.Combine(folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(filePath))
        File.WriteAllText(filePath, text)
        Return filePath
    End Function

    ''' <summary>
    ''' Reads a private instance field by name; GetField returns Nothing for an unknown name, so a
    ''' misspelt name fails here with a null reference.
    ''' </summary>
    Protected Function Field(name As String) As Object
        Return GetType(Formulario).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    Protected Sub SetField(name As String, value As Object)
        GetType(Formulario).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(form, value)
    End Sub

    ''' <summary>Runs an action, closing each message box it opens; returns their captions.</summary>
    Protected Function CloseMessageBoxes(action As Action) As List(Of String)
        Dim captions As New List(Of String)
        ' A Windows Forms timer ticks on the display thread. MessageBox.Show keeps pumping
        ' messages while it waits, so the ticks still fire while the box is open.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Every open window other than the main one is recorded and
                                   ' closed, every 50 ms, until the action returns. If the action
                                   ' opens nothing, the list is empty.
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If box IsNot form Then
                                           captions.Add(box.Text)
                                           box.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        Return captions
    End Function

    ''' <summary>A corpus of two .txt documents (8 words: casa 5, la 2, perro 1) and one other file.</summary>
    Protected Sub ChooseCorpus()
        Dim corpus As String = Path.Combine(folder, "corpus")
        ' a.txt gives la 2 and casa 2 once case and punctuation are ignored. b.txt adds casa 3 and
        ' perro 1, for 8 words in all. notes.dat is not .txt, so it counts as omitted.
        WriteFile("corpus/a.txt", "La casa, la CASA.")
        WriteFile("corpus/b.txt", "casa perro casa casa")
        WriteFile("corpus/notes.dat", "uno dos")
        form.tex_folderPath.Text = corpus
        SetField("folderPath", corpus)
        Dim objProcesamiento As ProcesamientoDocumento = Field("objProcesamiento")
        ' The total is read only after the list is built, because getTotalWordsCorpus reports on
        ' the last folder read.
        Dim frequencyListCorpus As List(Of Par) = objProcesamiento.getListFrequencyCorpus(corpus)
        Dim totalWordsCorpus As Integer = objProcesamiento.getTotalWordsCorpus()
        SetField("frequencyListCorpus", frequencyListCorpus)
        SetField("totalWordsCorpus", totalWordsCorpus)
        form.btn_procesar1.Enabled = True
        ' An Integer goes into Text through late, implicit conversion, for example 3 becomes "3".
        form.tex_nroPalabrasCorpus.Text = frequencyListCorpus.Count
        form.tex_nroTotalPalabrasCorpus.Text = totalWordsCorpus
        form.tex_documentosLeidos.Text = objProcesamiento.getReadDocuments()
        form.tex_documentosOmitidos.Text = objProcesamiento.getOmittedDocuments()
    End Sub

    ''' <summary>The lexicon casa 1, la 8, perro 1 unless other lines are given.</summary>
    Protected Function ChooseLexicon(Optional lines As String = "casa 1" & vbLf & "la 8" & vbLf & "perro 1" & vbLf) As List(Of String)
        Dim filePath As String = WriteFile("lexicon.txt", lines)
        form.tex_filePath.Text = filePath
        Dim objProcesamiento As ProcesamientoDocumento = Field("objProcesamiento")
        Return CloseMessageBoxes(
            Sub()
                Dim frequencyListLexica As List(Of Par)
                Try
                    ' On a format error the message box is shown and the lambda returns before any
                    ' SetField, so the earlier list and counts stay. The caption "Error" comes
                    ' back to the caller.
                    frequencyListLexica = objProcesamiento.getListFrequencyLexica(filePath)
                Catch ex As Exception
                    MessageBox.Show("Error opennig file " & filePath & vbNewLine _
                        & "the format is incorrect, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End Try
                ' The default lexicon totals 1 + 8 + 1 = 10.
                Dim totalWordsLexica As Integer = objProcesamiento.getTotalWordsLexica
                SetField("frequencyListLexica", frequencyListLexica)
                SetField("totalWordsLexica", totalWordsLexica)
                form.btn_procesar2.Enabled = True
                form.tex_nroPalabrasLexica.Text = frequencyListLexica.Count
                form.tex_nroTotalPalabrasLexica.Text = totalWordsLexica
            End Sub)
    End Function

    Protected Sub ChooseOutput()
        ' An empty results.txt stands for the file the save dialog would return; choosing it
        ' enables both processing step 3 and Save.
        Dim outputFileName As String = WriteFile("results.txt", "")
        SetField("outputFileName", outputFileName)
        form.tex_ouputFilePath.Text = outputFileName
        form.btn_procesar3.Enabled = True
        form.btn_Save.Enabled = True
    End Sub

End Class
