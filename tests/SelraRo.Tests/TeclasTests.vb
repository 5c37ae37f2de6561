''' <summary>
''' Drives the key buttons by raising their Click handler and checks two outputs: the KeyDown events
''' that reach the shown form, and the keybd_event lines captured from stderr. Together the tests
''' fix the modifier behaviour. Shift, AltGr, Fn, Ctrl and Alt latch and are released by the next
''' key. Bloq Mayús toggles, and AltGr and Shift cancel each other. Labels on the top row and on the
''' symbol keys are read back to confirm which character set is shown.
''' </summary>
Public Class TeclasTests

    ''' <summary>
    ''' Background of a latched modifier; a released one is compared against White.
    ''' </summary>
    Private Shared ReadOnly Activo As Color = Color.FromArgb(0, 122, 204)

    ''' <summary>
    ''' The thirteen top-row keys in left-to-right order, joined by Etiquetas into one
    ''' space-separated string for comparison.
    ''' </summary>
    Private Shared Function FilaSuperior(t As FrmTeclanteFlotante) As Control()
        Return {t.BtnGrado, t.BtnExclam, t.BtnComillas, t.BtnHash, t.BtnDollar, t.BtnPorcent, t.BtnAnd,
                t.BtnSlash, t.BtnPar1, t.BtnPar2, t.BtnIgual, t.BtnInterr1, t.BtnInterr2}
    End Function

    Private Shared Function Simbolos(t As FrmTeclanteFlotante) As Control()
        Return {t.BtnCorch1, t.BtnCorch2, t.BtnAcento, t.BtnAsterisco, t.BtnComa, t.BtnPuntoTxt, t.BtnGuion}
    End Function

    <Fact>
    Sub Caracteres_SeEnvianSusEtiquetasDesdeAmbosTeclados()
        Using t = Mostrar(CrearTeclado())
            ' A character goes out as the key that types its current label. BtnExclam shows "1"
            ' when unshifted, so it arrives as D1, and the numeric pad's point arrives as
            ' OemPeriod.
            Assert.Equal({Keys.Q, Keys.D1, Keys.Oemcomma, Keys.D7, Keys.OemPeriod},
                         Escribir(t, t.BtnQ, t.BtnExclam, t.BtnComa, t.Btn7, t.BtnPunto))
        End Using
    End Sub

    <Fact>
    Sub Shift_MuestraElJuegoConShiftYCaeTrasUnCaracter()
        Using t = Mostrar(CrearTeclado())
            ' Pressing Shift sends a real key-down for code 0x10 at once, rather than waiting for
            ' the next character.
            Assert.Contains("keybd_event 0x10 down", TeclasReales(t.BtnMayus1))
            Assert.Equal(Activo, t.BtnMayus2.BackColor)
            Assert.Equal("Q", t.BtnQ.Text)
            Assert.Equal("ª ! "" # $ % & / ( ) = ? ¿", Etiquetas(FilaSuperior(t)))
            Assert.Equal("{ } ¨ * ; : _", Etiquetas(Simbolos(t)))

            ' The letter carries Shift. Right after it, Shift is released and its colour and the
            ' lowercase labels come back.
            Assert.Equal({Keys.Q Or Keys.Shift}, Escribir(t, t.BtnQ))
            Assert.Equal(Color.White, t.BtnMayus1.BackColor)
            Assert.Equal("q", t.BtnQ.Text)
            Assert.Equal("° 1 2 3 4 5 6 7 8 9 0 ' ¡", Etiquetas(FilaSuperior(t)))
        End Using
    End Sub

    <Fact>
    Sub BloqMayus_LetrasSiguenEnMayusculaHastaPulsarlaOtraVez()
        Using t = Mostrar(CrearTeclado())
            ' Bloq Mayús changes only the letter labels; the top row stays on its unshifted
            ' digits.
            Pulsar(t.BtnBloqMayus)
            Assert.Equal(Activo, t.BtnBloqMayus.BackColor)
            Assert.Equal("° 1 2 3 4 5 6 7 8 9 0 ' ¡", Etiquetas(FilaSuperior(t)))
            ' El Bloq Mayús real pone la mayúscula: la letra va sin Shift.
            Assert.Equal({Keys.A, Keys.W}, Escribir(t, t.BtnA, t.BtnW))
            Assert.Equal("A", t.BtnA.Text)

            Pulsar(t.BtnBloqMayus)
            Assert.Equal("a", t.BtnA.Text)
            Assert.Equal(Color.White, t.BtnBloqMayus.BackColor)
        End Using
    End Sub

    <Fact>
    Sub AltGr_MuestraSusSimbolosCaeTrasUnCaracterYExcluyeAShift()
        Using t = Mostrar(CrearTeclado())
            Pulsar(t.BtnMayus1)
            ' Pressing AltGr while Shift is latched sends an up event for 0x10, so the two are not
            ' latched together.
            Assert.Contains("keybd_event 0x10 up", TeclasReales(t.BtnAltGr))
            Assert.Equal(Color.White, t.BtnMayus1.BackColor)
            Assert.Equal(Activo, t.BtnAltGr.BackColor)
            Assert.Equal("@ w €", Etiquetas(t.BtnQ, t.BtnW, t.BtnE))
            Assert.Equal("\ | @ # ~ % & / ( ) = ' ¡", Etiquetas(FilaSuperior(t)))
            Assert.Equal("[ ] ` ^ < > _", Etiquetas(Simbolos(t)))

            ' W has no AltGr symbol, so it goes out as plain W and still releases AltGr.
            Assert.Equal({Keys.W}, Escribir(t, t.BtnW))
            Assert.Equal(Color.White, t.BtnAltGr.BackColor)
            Assert.Equal("q", t.BtnQ.Text)

            ' The reverse also holds: Shift pressed after AltGr clears AltGr and brings back the
            ' shifted labels.
            Pulsar(t.BtnAltGr, t.BtnMayus2)
            Assert.Equal(Color.White, t.BtnAltGr.BackColor)
            Assert.Equal("Q ! {", Etiquetas(t.BtnQ, t.BtnExclam, t.BtnCorch1))
        End Using
    End Sub

    <Fact>
    Sub Fn_FilaSuperiorEsF1aF12YTodoCaeTrasPulsarUna()
        Using t = Mostrar(CrearTeclado())
            ' Fn latched together with Ctrl turns the top row into F1 to F12, leaving the first
            ' key as °.
            Pulsar(t.BtnCtrl1, t.BtnFn)
            Assert.Equal(Activo, t.BtnFn.BackColor)
            Assert.Equal("° F1 F2 F3 F4 F5 F6 F7 F8 F9 F10 F11 F12", Etiquetas(FilaSuperior(t)))

            ' One top-row key under Fn sends the release of Ctrl and also drops Fn, which restores
            ' "1".
            Assert.Contains("keybd_event 0x11 up", TeclasReales(t.BtnExclam))
            Assert.Equal(Color.White, t.BtnFn.BackColor)
            Assert.Equal(Color.White, t.BtnCtrl1.BackColor)
            Assert.Equal("1", t.BtnExclam.Text)
        End Using
    End Sub

    <Fact>
    Sub CtrlYAlt_FormanLaCombinacionConLaMinusculaYSeSueltan()
        Using t = Mostrar(CrearTeclado())
            ' Ctrl sends exactly three events in this order: a down event for its own code, then
            ' up events for 0x10 and 0x12.
            Assert.Equal({"keybd_event 0x11 down", "keybd_event 0x10 up", "keybd_event 0x12 up"}, TeclasReales(t.BtnCtrl1))
            ' Both Ctrl buttons show one shared latched state.
            Assert.Equal(Activo, t.BtnCtrl2.BackColor)
            ' Ctrl and Shift can latch together: the letter carries both, and both are released
            ' after it.
            Assert.Equal({Keys.C Or Keys.Control Or Keys.Shift}, Escribir(t, t.BtnMayus1, t.BtnC))
            Assert.Equal(Color.White, t.BtnCtrl1.BackColor)
            Assert.Equal(Color.White, t.BtnMayus1.BackColor)

            ' Con Bloq Mayús la etiqueta es "C", pero la combinación lleva la minúscula.
            Pulsar(t.BtnBloqMayus)
            Assert.Equal({Keys.C Or Keys.Control}, Escribir(t, t.BtnCtrl1, t.BtnC))

            Assert.Contains("keybd_event 0x12 down", TeclasReales(t.BtnAlt))
            ' After Alt, the character key sends only the release of Alt through keybd_event; the
            ' character itself is not among the captured lines.
            Assert.Equal({"keybd_event 0x12 up"}, TeclasReales(t.BtnC))
            Assert.Equal(Color.White, t.BtnAlt.BackColor)
        End Using
    End Sub

    <Fact>
    Sub Edicion_EnviaSusTeclasYSueltaLosModificadores()
        Using t = Mostrar(CrearTeclado())
            ' Both delete keys, the full keyboard's and the numeric pad's, send Back.
            Assert.Equal({Keys.Tab, Keys.Back, Keys.Back, Keys.Space, Keys.Left, Keys.Right, Keys.Up, Keys.Down},
                         Escribir(t, t.BtnTab, t.BtnBorrarQwerty, t.BtnBorrarNum, t.BtnEspacio,
                                  t.BtnFlechaIzquierda, t.BtnFlechaDerecha, t.BtnFlechaArriba, t.BtnFlechaAbajo))

            ' Keys that type no character, such as Esc, Supr and Space, also release a latched
            ' Shift, AltGr or Ctrl.
            Pulsar(t.BtnMayus1, t.BtnEsc)
            Assert.Equal("q", t.BtnQ.Text)
            Pulsar(t.BtnAltGr, t.BtnSupr)
            Assert.Equal("q", t.BtnQ.Text)
            Pulsar(t.BtnCtrl1, t.BtnEspacio)
            Assert.Equal(Color.White, t.BtnCtrl1.BackColor)
        End Using
    End Sub

    <Fact>
    Sub EnterYAceptar_EnvianEnterYConCerrarOnEnterOcultan()
        Using t = Mostrar(CrearTeclado())
            ' Enter and Aceptar both send Enter and leave the form visible while CerrarOnEnter is
            ' False.
            Assert.Equal({Keys.Enter, Keys.Enter}, Escribir(t, t.BtnEnterQwerty, t.BtnAceptarNum))
            Assert.True(t.Visible)

            t.CerrarOnEnter = True
            Pulsar(t.BtnEnterQwerty)
            ' With CerrarOnEnter set, Enter hides the form without disposing it, so MostrarTeclado
            ' can show it again.
            Assert.False(t.Visible)
            t.MostrarTeclado()
            Pulsar(t.BtnAceptarNum)
            Assert.False(t.Visible)
            Assert.False(t.IsDisposed)
        End Using
    End Sub
End Class
