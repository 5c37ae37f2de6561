Imports System.Reflection

Public Class VentanaTests

    <Fact>
    Sub MenuContextual_CambiaDeTecladoYSinMenuVisibleDesaparece()
        Dim area = Screen.PrimaryScreen.WorkingArea
        Using teclado = Mostrar(CrearTeclado())
            ' Menu items respond to PerformClick, unlike the keys. Choosing the numeric pad from
            ' the menu enables the point and moves the form to the bottom-right corner.
            teclado.NumPad.PerformClick()
            Assert.True(teclado.PanelNum.Visible)
            Assert.True(teclado.BtnPunto.Enabled)
            Assert.Equal(New Point(area.Right - 265, area.Bottom - 360), teclado.Location)
            teclado.ModoCompleto.PerformClick()
            Assert.True(teclado.PanelQwerty.Visible)
            Assert.Equal(New Size(791, 320), teclado.Size)
        End Using

        Using teclado = CrearTeclado()
            ' With MenuVisible False, showing the form removes the menu from the form and from
            ' both panels, even if it was assigned just before Show.
            teclado.MenuVisible = False
            teclado.ContextMenuStrip = teclado.ContextMenuPrincipal
            teclado.Show()
            Assert.Null(teclado.ContextMenuStrip)
            Assert.Null(teclado.PanelNum.ContextMenuStrip)
            Assert.Null(teclado.PanelQwerty.ContextMenuStrip)
        End Using
    End Sub

    <Fact>
    Sub ProgramaAnfitrion_CambiaElTipoYMuestraElTeclado()
        Using teclado = CrearTeclado()
            teclado.MostrarTeclado()
            Assert.True(teclado.Visible)

            ' After "telf", an empty type and Nothing leave the telephone layout in place, with
            ' the point disabled and the numeric size.
            teclado.CambiarTipoTeclado("telf")
            teclado.CambiarTipoTeclado("")
            teclado.CambiarTipoTeclado(Nothing)
            Assert.True(teclado.PanelNum.Visible)
            Assert.False(teclado.BtnPunto.Enabled)
            Assert.Equal(New Size(265, 360), teclado.Size)
        End Using
    End Sub

    <Fact>
    Sub SiempreEncimaSinActivarse()
        Using teclado = CrearTeclado()
            teclado.Show()
            Assert.True(teclado.TopMost)
            ' Clicking the form or either panel background has to restore TopMost after it has
            ' been cleared from outside.
            For Each fondo As Control In {teclado, teclado.PanelQwerty, teclado.PanelNum}
                teclado.TopMost = False
                Pulsar(fondo)
                Assert.True(teclado.TopMost)
            Next

            ' The keys are not selectable and the form shows without activation, so focus stays
            ' with the window being typed into.
            Assert.False(teclado.BtnQ.CanSelect)
            Dim protegido = BindingFlags.NonPublic Or BindingFlags.Instance
            Assert.True(GetType(Form).GetProperty("ShowWithoutActivation", protegido).GetValue(teclado))
            Dim estilo As Integer = CType(GetType(Control).GetProperty("CreateParams", protegido).GetValue(teclado), CreateParams).ExStyle
            ' The mask checks that both extended-style bits are set and ignores all other bits.
            Assert.Equal(&H8000080, estilo And &H8000080)
            Dim mensaje As Object() = {Message.Create(teclado.Handle, &H21, IntPtr.Zero, IntPtr.Zero)}
            ' WndProc is invoked directly with message 0x21, and its Result must come back as 3.
            GetType(FrmTeclanteFlotante).GetMethod("WndProc", protegido).Invoke(teclado, mensaje)
            Assert.Equal(New IntPtr(3), CType(mensaje(0), Message).Result)
        End Using
    End Sub
End Class
