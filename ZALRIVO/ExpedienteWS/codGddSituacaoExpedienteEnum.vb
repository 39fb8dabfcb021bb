Option Strict On
Option Explicit On


Namespace ExpedienteWS
    
    ''' <summary>
    ''' Lists the situation codes an expediente can have, serialized to XML in the declared
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.example/")>  _
    Public Enum codGddSituacaoExpedienteEnum
        
        ''' <summary>
        ''' XmlSerializer writes member names, so renaming a member changes the XML, while the
        ''' explicit numbers only fix integer casts.
        ''' </summary>
        A_DISTRIBUIR = 0
        
        DISTRIBUIDO = 1
        
        ENCERRADO = 2
        
        CANCELADO = 3
        
        AG_CORRECAO = 4
        
        EM_FISCALIZ = 5
    End Enum
End Namespace
