Imports System.Reflection

''' <summary>Test helper: runs an action and closes each message box it opens (under Mono a message box blocks in a
''' modal loop), returning the texts shown, in order. Within a capture another one takes what its own action shows.</summary>
Public Module Mensagens
    Private ReadOnly mCapturas As New List(Of List(Of String))

    Public Function Capturar(acao As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick,
            Sub()
                If mCapturas.Last() IsNot textos Then Return
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        textos.Add(CStr(campo.GetValue(f)))
                        f.Close()
                    End If
                Next
            End Sub
        relogio.Start()
        mCapturas.Add(textos)
        Try
            acao()
        Finally
            mCapturas.Remove(textos)
            relogio.Stop()
            relogio.Dispose()
        End Try
        Return textos
    End Function

End Module
