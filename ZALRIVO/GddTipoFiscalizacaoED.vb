''' <summary>
''' Holds one fiscalization type as a code and a description. ToString returns the description, so
''' converting the object to text shows it, or Nothing if it was never set.
''' </summary>
Public Class GddTipoFiscalizacaoED

    Private m_codGddTipoFiscalizacao As Integer
    Public Property CodGddTipoFiscalizacao() As Integer
        Get
            Return m_codGddTipoFiscalizacao
        End Get
        Set(ByVal Value As Integer)
            m_codGddTipoFiscalizacao = Value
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
