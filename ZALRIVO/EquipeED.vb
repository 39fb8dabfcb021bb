' Holds one team record as plain properties with no logic of their own: an internal number, a
' description, a situation code and a sequence value.
Imports System

Public Class EquipeED

    Private m_nroIntEquipe As Integer
    Public Property NroIntEquipe() As Integer
        Get
            Return m_nroIntEquipe
        End Get
        Set(ByVal Value As Integer)
            m_nroIntEquipe = Value
        End Set
    End Property

    ''' <summary>
    ''' Nullable so the sequence can be unset; SeqAtu below reads it with GetValueOrDefault, which
    ''' gives 0 until a value is assigned.
    ''' </summary>
    Private m_seqAtu As Nullable(Of Integer)
    Private m_descricao As String
    Public Property Descricao() As String
        Get
            Return m_descricao
        End Get
        Set(ByVal Value As String)
            m_descricao = Value
        End Set
    End Property

    Private m_tpSituacao As Integer
    Public Property SeqAtu() As Integer
        Get
            Return m_seqAtu.GetValueOrDefault()
        End Get
        Set(ByVal Value As Integer)
            m_seqAtu = Value
        End Set
    End Property
    Public Property TpSituacao() As Integer
        Get
            Return m_tpSituacao
        End Get
        Set(ByVal Value As Integer)
            m_tpSituacao = Value
        End Set
    End Property

End Class
