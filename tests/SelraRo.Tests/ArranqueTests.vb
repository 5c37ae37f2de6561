''' <summary>
''' Checks how the keyboard form sets itself up from the arguments it starts with. These cover which
''' panel is visible, its size and place in the working area, whether the point key is enabled, and
''' how the menu and close-on-Enter flags are read. Each case builds the form through CrearTeclado,
''' which sets the arguments before the constructor runs.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Sub SinArgumentos_TecladoCompletoAbajoAlCentroConMenu()
        Using teclado = CrearTeclado()
            teclado.Show()
            Dim area = Screen.PrimaryScreen.WorkingArea
            Assert.True(teclado.PanelQwerty.Visible)
            Assert.False(teclado.PanelNum.Visible)
            Assert.Equal(New Size(791, 320), teclado.Size)
            ' The full layout is 791 by 320, centred horizontally and resting on the bottom edge
            ' of the working area; integer division keeps the left edge whole.
            Assert.Equal(New Point(area.Left + (area.Width - 791) \ 2, area.Bottom - 320), teclado.Location)
            Assert.Same(teclado.ContextMenuPrincipal, teclado.PanelQwerty.ContextMenuStrip)
            Assert.False(teclado.CerrarOnEnter)
        End Using
    End Sub

    ''' <summary>
    ''' "TELF" and "monto" both pick the numeric pad, but only "monto" enables the point. An
    ''' unrecognised type falls back to the full keyboard with the point enabled.
    ''' </summary>
    <Theory>
    <InlineData("TELF", True, False)>
    <InlineData("monto", True, True)>
    <InlineData("xyz", False, True)>
    Sub TipoDeEntrada_EligeTecladoPuntoYPosicion(tipo As String, numerico As Boolean, conPunto As Boolean)
        Using teclado = CrearTeclado(tipo)
            teclado.Show()
            Dim area = Screen.PrimaryScreen.WorkingArea
            Assert.Equal(numerico, teclado.PanelNum.Visible)
            Assert.Equal(Not numerico, teclado.PanelQwerty.Visible)
            Assert.Equal(conPunto, teclado.BtnPunto.Enabled)
            If numerico Then
                ' The numeric layout is 265 by 360, anchored to the bottom-right corner of the
                ' working area.
                Assert.Equal(New Rectangle(area.Right - 265, area.Bottom - 360, 265, 360), teclado.Bounds)
            Else
                Assert.Equal(New Rectangle(area.Left + (area.Width - 791) \ 2, area.Bottom - 320, 791, 320), teclado.Bounds)
            End If
        End Using
    End Sub

    <Fact>
    Sub Argumentos_CualquieraInvierteLosValoresYTextoIlegibleEsFalso()
        ' A single argument, even "DEFAULT", flips both flags from their defaults. With three
        ' arguments, "TRUE" gives MenuVisible and "si" gives CerrarOnEnter; "si" is not a Boolean
        ' literal, so it reads as False.
        Using teclado = CrearTeclado("DEFAULT")
            Assert.False(teclado.MenuVisible)
            Assert.True(teclado.CerrarOnEnter)
        End Using
        Using teclado = CrearTeclado("A", "TRUE", "si")
            Assert.True(teclado.MenuVisible)
            Assert.False(teclado.CerrarOnEnter)
        End Using
    End Sub
End Class
