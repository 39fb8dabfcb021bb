''' <summary>
''' Holds a fiscalization situation as a code and a description. ToString returns the description,
''' so anything that turns the object into text shows it, or Nothing when unset.
''' </summary>
Public Class GddSituacaoFiscalizED

    Private m_codGddSituacaoFiscaliz As Integer
    Public Property CodGddSituacaoFiscaliz() As Integer
        Get
            Return m_codGddSituacaoFiscaliz
        End Get
        Set(ByVal Value As Integer)
            m_codGddSituacaoFiscaliz = Value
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
