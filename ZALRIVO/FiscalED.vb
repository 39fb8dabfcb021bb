' Carries one inspector's data between FiscalBD and its callers; the properties only store and
' return values, with no validation.
Imports System

Public Class FiscalED

    Private m_nroIntFiscal As Integer
    Public Property NroIntFiscal() As Integer
        Get
            Return m_nroIntFiscal
        End Get
        Set(ByVal Value As Integer)
            m_nroIntFiscal = Value
        End Set
    End Property

    Private m_nomeFiscal As String
    Public Property NomeFiscal() As String
        Get
            Return m_nomeFiscal
        End Get
        Set(ByVal Value As String)
            m_nomeFiscal = Value
        End Set
    End Property

    ''' <summary>
    ''' Nullable backing fields let a value be absent. Their getters use GetValueOrDefault, so an
    ''' unset value reads as 0 and cannot be told apart from a stored 0.
    ''' </summary>
    Private m_tpSituacao As System.Nullable(Of Integer)
    Public Property TpSituacao() As Integer
        Get
            Return m_tpSituacao.GetValueOrDefault()
        End Get
        Set(ByVal Value As Integer)
            m_tpSituacao = Value
        End Set
    End Property

    ''' <summary>
    ''' An unset registration number reads as 0, which FiscalBD.Lista treats as no filter on this
    ''' field. FiscalBD also leaves it unset when the column is null.
    ''' </summary>
    Private m_nroMatriculaId As Nullable(Of Long)
    Public Property NroMatriculaId() As Long
        Get
            Return m_nroMatriculaId.GetValueOrDefault()
        End Get
        Set(ByVal Value As Long)
            m_nroMatriculaId = Value
        End Set
    End Property

    Private m_cpfFiscal As String
    Public Property CpfFiscal() As String
        Get
            Return m_cpfFiscal
        End Get
        Set(ByVal Value As String)
            m_cpfFiscal = Value
        End Set
    End Property

    Private m_nroCelular As String
    Public Property NroCelular() As String
        Get
            Return m_nroCelular
        End Get
        Set(ByVal Value As String)
            m_nroCelular = Value
        End Set
    End Property

    Private m_email As String
    Public Property Email() As String
        Get
            Return m_email
        End Get
        Set(ByVal Value As String)
            m_email = Value
        End Set
    End Property

    ''' <summary>
    ''' Like TpSituacao, this reads as 0 until assigned.
    ''' </summary>
    Private m_seqAtu As Nullable(Of Integer)
    Public Property SeqAtu() As Integer
        Get
            Return m_seqAtu.GetValueOrDefault()
        End Get
        Set(ByVal Value As Integer)
            m_seqAtu = Value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the codOperKsca01 column. FiscalBD.Lista uses it as an exact-match filter when
    ''' it is not empty.
    ''' </summary>
    Private m_codOperKSca01 As String
    Public Property codOperKSca01() As String
        Get
            Return m_codOperKSca01
        End Get
        Set(ByVal Value As String)
            m_codOperKSca01 = Value
        End Set
    End Property

    ''' <summary>
    ''' Read from siglaClienteKsca01 by the listings and by Consulta, but never used as a filter.
    ''' </summary>
    Private m_siglaClienteKSca01 As String
    Public Property siglaClienteKSca01() As String
        Get
            Return m_siglaClienteKSca01
        End Get
        Set(ByVal Value As String)
            m_siglaClienteKSca01 = Value
        End Set
    End Property
End Class
