''' <summary>
''' Holds one destination type as a code and a description, as loaded by GddTipoDestinoBD. ToString
''' returns the description, so the object displays as its text.
''' </summary>
Public Class GddTipoDestinoED

    Private m_codGddTipoDestino As Integer
    Public Property CodGddTipoDestino() As Integer
        Get
            Return m_codGddTipoDestino
        End Get
        Set(ByVal Value As Integer)
            m_codGddTipoDestino = Value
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
