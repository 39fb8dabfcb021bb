' Stand-in for the CAF server's services: see Programa.vb.
Friend Module Caf
    Sub Registra(s As ServidorSoap, dados As XElement)
    End Sub
End Module
