''' <summary>
''' Objetos gerais do programa, guardados em CCafGen.goGeral.
''' </summary>
Public Class clGeral

    ''' <summary>
    ''' Funções gerais da biblioteca (avisos, tratamento de erro).
    ''' </summary>
    Public ReadOnly FunGen As New PRD1LibNET.CFunGen

End Class
