''' <summary>
''' Pairs a word with a frequency value, both readable and writable through properties.
''' </summary>
Public Class Par
    Private _word As String
    ''' <summary>
    ''' Stored as a Double, so it can hold fractional values as well as whole counts.
    ''' </summary>
    Private _frequency As Double

    Public Sub New(ByVal word As String, ByVal frequency As Double)
        _word = word
        _frequency = frequency
    End Sub

    Public Property Word() As String
        Get
            Return _word
        End Get
        Set(ByVal value As String)
            _word = value
        End Set
    End Property

    Public Property Frequency() As Double
        Get
            Return _frequency
        End Get
        Set(ByVal value As Double)
            _frequency = value
        End Set
    End Property

End Class
