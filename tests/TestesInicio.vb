''' <summary>The program's start: the main window the menu items hang on.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TestesInicio

    <Test>
    Public Sub JanelaPrincipalEhMdiComMenuDeTelas()
        Using janela As New DRALAVO.frmPrincipal()
            Assert.That(janela.IsMdiContainer, [Is].True)
            Assert.That(janela.MainMenuStrip.Items(0).Text, [Is].EqualTo("Telas"))
        End Using
    End Sub

End Class
