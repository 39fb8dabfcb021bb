''' <summary>Once, before all the tests: what the program's start prepares (DRALAVO.Inicio.Prepara).</summary>
<SetUpFixture>
Public Class Inicio
    <OneTimeSetUp>
    Public Sub Prepara()
        DRALAVO.Inicio.Prepara()
    End Sub
End Class
