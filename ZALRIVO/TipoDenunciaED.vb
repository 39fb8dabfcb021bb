''' <summary>
''' Holds one complaint type as an internal number and a description, filled by TipoDenunciaBD.
''' Unlike the other lookup types, it does not override ToString.
''' </summary>
Public Class TipoDenunciaED

    Private m_nroIntTipoDenuncia As Integer
    Public Property NroIntTipoDenuncia() As Integer
        Get
            Return m_nroIntTipoDenuncia
        End Get
        Set(ByVal Value As Integer)
            m_nroIntTipoDenuncia = Value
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

End Class
