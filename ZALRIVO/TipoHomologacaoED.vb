''' <summary>
''' Holds a code and a description that can be set through the constructor or the properties, and
''' shows only the description when the object is converted to text.
''' </summary>
Public Class TipoHomologacaoED
    Private m_codHomologacao As String
    Private m_descricao As String

    Property CodHomologacao() As String
        Get
            Return m_codHomologacao
        End Get
        Set(ByVal value As String)
            m_codHomologacao = value
        End Set
    End Property

    Property Descricao() As String
        Get
            Return m_descricao
        End Get
        Set(ByVal value As String)
            m_descricao = value
        End Set
    End Property

    ''' <summary>
    ''' Lists and combo boxes that show items through ToString display Descricao, and a Nothing
    ''' description gives Nothing here.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Descricao
    End Function

    Public Sub New(ByVal sCodHomologacao As String, ByVal sDescricao As String)
        m_codHomologacao = sCodHomologacao
        m_descricao = sDescricao
    End Sub

    ''' <summary>
    ''' Both fields stay Nothing until the properties are set.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
