''' <summary>
''' Class to work with a triple of data: Term, Frequency and Document.
''' DateTime: 10 / 01 / 2012
''' </summary>
Public Class Triple

    ''' <summary>
    ''' Values are stored as given, with no checks on the word or the numbers.
    ''' </summary>
    Public Sub New(ByVal word As String, ByVal frequency As Double, ByVal documents As Integer)
        _word = word
        _frequency = frequency
        _documents = documents
    End Sub

    ''' <summary>
    ''' The term is a word which is used in a sentence, which help to extract relevant information for determining 
    ''' the subject of a sentence. It is useful in IR and Text Mining.
    ''' </summary>
    ''' <value>A String value</value>
    ''' <remarks></remarks>
    Public Property Word() As String
        Get
            Return _word
        End Get
        Set(ByVal value As String)
            _word = value
        End Set
    End Property
    Private _word As String


    ''' <summary>
    ''' The frequency of appearance of a term in one or all of a corpus.
    ''' </summary>
    ''' <value>A Double value</value>
    ''' <remarks></remarks>
    Public Property Frequency() As Double
        Get
            Return _frequency
        End Get
        Set(ByVal value As Double)
            _frequency = value
        End Set
    End Property
    Private _frequency As Double

    ''' <summary>
    ''' The number of documents in a corpus which contains a term.
    ''' </summary>
    ''' <value>An Integer value</value>
    ''' <remarks></remarks>
    Public Property Documents() As Integer
        Get
            Return _documents
        End Get
        Set(ByVal value As Integer)
            _documents = value
        End Set
    End Property
    Private _documents As Integer

End Class
