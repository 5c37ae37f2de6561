Public Class ArranqueTests

    <Fact>
    Sub SinArgumentos_TecladoCompletoAbajoAlCentroConMenu()
        Using teclado = CrearTeclado()
            teclado.Show()
            Dim area = Screen.PrimaryScreen.WorkingArea
            Assert.True(teclado.PanelQwerty.Visible)
            Assert.False(teclado.PanelNum.Visible)
            Assert.Equal(New Size(791, 320), teclado.Size)
            Assert.Equal(New Point(area.Left + (area.Width - 791) \ 2, area.Bottom - 320), teclado.Location)
            Assert.Same(teclado.ContextMenuPrincipal, teclado.PanelQwerty.ContextMenuStrip)
            Assert.False(teclado.CerrarOnEnter)
        End Using
    End Sub
End Class
