' Describes a kind of accredited party: a numeric code, an optional abbreviation, a description,
' and whether it is a company or a professional. These values are set through properties or
' constructors.
Imports System

Public Class TipoCredenciadoED

    ''' <summary>
    ''' The members have explicit values 1 and 2, so an unset field holds 0, which matches neither
    ''' member.
    ''' </summary>
    Public Enum enTipoCredenciado
        enEmpresa = 1
        enProfissional = 2
    End Enum

    Private m_tipoCredenciado As enTipoCredenciado
    Public Property TipoCredenciado() As enTipoCredenciado
        Get
            Return m_tipoCredenciado
        End Get
        Set(ByVal Value As enTipoCredenciado)
            m_tipoCredenciado = Value
        End Set
    End Property

    Private m_codigoTpCredenciado As Integer
    Public Property CodigoTpCredenciado() As Integer
        Get
            Return m_codigoTpCredenciado
        End Get
        Set(ByVal Value As Integer)
            m_codigoTpCredenciado = Value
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

    ''' <summary>
    ''' Returns the description, so converting the object to text shows it, or Nothing if it was
    ''' never set.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return m_descricao
    End Function

    Private m_Sigla As String
    Public Property Sigla() As String
        Get
            Return m_Sigla
        End Get
        Set(ByVal Value As String)
            m_Sigla = Value
        End Set
    End Property

    Sub New()
        ' Inclusão do New para manter a criação do construtor padrão
    End Sub

    ''' <summary>
    ''' Copies the code, description and kind, leaving Sigla as Nothing. The ByRef parameters are
    ''' only read, so the caller's variables are not changed.
    ''' </summary>
    Sub New(ByRef iCodTpCredenciado As Integer, _
            ByRef sDescricao As String, _
            ByVal tipoCredenciado As enTipoCredenciado)
        m_codigoTpCredenciado = iCodTpCredenciado
        m_descricao = sDescricao
        m_tipoCredenciado = tipoCredenciado
    End Sub

    ''' <summary>
    ''' Works like the previous constructor but also sets Sigla.
    ''' </summary>
    Sub New(ByRef iCodTpCredenciado As Integer, _
            ByRef sSigla As String, _
            ByRef sDescricao As String, _
            ByVal tipoCredenciado As enTipoCredenciado)
        m_codigoTpCredenciado = iCodTpCredenciado
        m_Sigla = sSigla
        m_descricao = sDescricao
        m_tipoCredenciado = tipoCredenciado
    End Sub

End Class
