''' <summary>
''' Holds one media type as a code and a description, as loaded by GddTipoMidiaBD. ToString returns
''' the description, so the object displays as its text.
''' </summary>
Public Class GddTipoMidiaED

    Private m_codGddTipoMidia As Integer
    Public Property CodGddTipoMidia() As Integer
        Get
            Return m_codGddTipoMidia
        End Get
        Set(ByVal Value As Integer)
            m_codGddTipoMidia = Value
        End Set
    End Property

    Private m_descricao As String
    Public Property Descricao() As String
        Get
            Return m_descricao
        End Get
        Set(ByVal Value As String)
            m_descricao = Value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return m_descricao
    End Function

End Class
