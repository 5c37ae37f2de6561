Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Public Class FrmTeclanteFlotante

    ' Propiedades públicas de configuración
    Public CerrarOnEnter As Boolean = True
    Public MenuVisible As Boolean = True


    ' Define el tipo de teclado actual
    Private tipoTeclado As String

    ' Variables para rastrear el estado de las teclas modificadoras
    Private estadoShift As Boolean = False
    Private estadoBloqMayus As Boolean = False
    Private estadoCtrl As Boolean = False
    Private estadoAlt As Boolean = False
    Private estadoAltGr As Boolean = False
    Private estadoFn As Boolean = False

    ' Importación de funciones de la API de Windows necesarias para envío LowLevel
    <DllImport("user32.dll")> Private Shared Function ShowWindow(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function
    <DllImport("user32.dll")> Private Shared Sub keybd_event(bVk As Byte, bScan As Byte, dwFlags As UInteger, dwExtraInfo As UIntPtr)
    End Sub

    Const SW_SHOWNOACTIVATE As Integer = 4
    Const KEYEVENTF_KEYUP As UInteger = &H2UI
    Const VK_SHIFT As Byte = &H10
    Const VK_CONTROL As Byte = &H11
    Const VK_MENU As Byte = &H12
    Const VK_CAPITAL As Byte = &H14

    Const WM_MOUSEACTIVATE As Integer = &H21
    Const WM_ACTIVATE As Integer = &H6
    Const MA_NOACTIVATE As Integer = &H3


    ''' <summary>
    ''' Tags must be assigned before any click arrives, since BotonControl_Click decides the key
    ''' from Tag.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el diseñador
        InitializeComponent()

        ' --- LÓGICA DE ARRANQUE (Startup) MANUAL ---
        ' 1. Buscamos si nos pasaron algo por consola (Ej: "TELF")
        Dim argumentoTipo As String = "DEFAULT"
        Dim argumentoMostrarMenu As Boolean = True
        Dim argumentoCerrarOnEnter As Boolean = False

        ' 2. Si hay argumentos, los procesamos
        If My.Application.CommandLineArgs.Count > 0 Then
            ' Argumento 1: Tipo de teclado (string)
            argumentoTipo = My.Application.CommandLineArgs(0)

            ' Once any argument is given, the defaults flip to menu hidden and Enter closing. With
            ' no arguments the menu shows and Enter does not close.
            argumentoMostrarMenu = False
            argumentoCerrarOnEnter = True

            ' Argumento 2: Mostrar menú ('true'/'false')
            If My.Application.CommandLineArgs.Count > 1 Then
                ' Boolean.TryParse writes False on unparseable text, so a value like "si" turns
                ' the option off rather than keeping the default.
                Boolean.TryParse(My.Application.CommandLineArgs(1), argumentoMostrarMenu)
            End If

            ' Argumento 3: Cerrar al presionar Enter ('true'/'false')
            If My.Application.CommandLineArgs.Count > 2 Then
                Boolean.TryParse(My.Application.CommandLineArgs(2), argumentoCerrarOnEnter)
            End If


        End If

        ' 3. Convertimos a mayúsculas para compararlo con los CASE
        tipoTeclado = argumentoTipo.ToUpper()

        ' 4. Inicializamos las opciones de visualización
        MenuVisible = argumentoMostrarMenu
        CerrarOnEnter = argumentoCerrarOnEnter

        ' 5. Asignamos las teclas de control a los botones
        InicializarTagsTeclas()

        ' 6. Configuramos la distribución visual (Numérico vs Qwerty)
        ConfigurarDistribucionVisual()

        ' 7. Enlazamos los eventos de click de botones
        EnlazarEventosBotones()

        ' 8. Actualizamos los textos
        ActualizarGraficosTeclado()


    End Sub


    Private Sub FrmTeclanteFlotante_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form and both panels each hold their own reference to the menu, so all three must be
        ' cleared to hide it.
        If MenuVisible = False Then
            Me.ContextMenuStrip = Nothing
            PanelNum.ContextMenuStrip = Nothing
            PanelQwerty.ContextMenuStrip = Nothing
        End If

        ' Configuramos para que siempre esté al frente
        Me.TopMost = True
        AjustarPosicionSegunTipo()

    End Sub
    Private Sub AjustarPosicionSegunTipo()
        Dim area = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea
        Dim x, y As Integer

        ' Para teclados numéricos (esquina inferior derecha)
        If {"NUMERIC", "TELF", "MONTO", "A"}.Contains(tipoTeclado) Then
            x = area.Right - Me.Width
            y = area.Bottom - Me.Height
        Else
            ' Para teclados default (centrado inferior)
            x = area.Left + (area.Width - Me.Width) \ 2
            y = area.Bottom - Me.Height
        End If

        Me.Location = New Point(x, y)
    End Sub

    Public Sub MostrarTeclado()
        ' SW_SHOWNOACTIVATE shows the window without activating it. Visible is then set so Windows
        ' Forms agrees with the native state.
        ShowWindow(Me.Handle, SW_SHOWNOACTIVATE)
        Me.Visible = True
    End Sub

    Public Sub CambiarTipoTeclado(nuevoTipo As String)
        If String.IsNullOrEmpty(nuevoTipo) Then Return
        tipoTeclado = nuevoTipo.ToUpper()
        ConfigurarDistribucionVisual()
    End Sub

    Private Sub InicializarTagsTeclas()
        ' Modificadoras
        btnCtrl1.Tag = Keys.ControlKey
        btnCtrl2.Tag = Keys.ControlKey
        btnMayus1.Tag = Keys.ShiftKey
        btnMayus2.Tag = Keys.ShiftKey
        btnAlt.Tag = Keys.Menu
        btnBloqMayus.Tag = Keys.CapsLock
        btnEnterQwerty.Tag = Keys.Enter
        btnTab.Tag = Keys.Tab
        btnBorrarQwerty.Tag = Keys.Back
        btnBorrarNum.Tag = Keys.Back
        ' Acciones especiales
        btnEsc.Tag = Keys.Escape
        btnSupr.Tag = Keys.Delete
        btnEspacio.Tag = Keys.Space
        ' Flechas
        btnFlechaArriba.Tag = Keys.Up
        btnFlechaAbajo.Tag = Keys.Down
        btnFlechaIzquierda.Tag = Keys.Left
        btnFlechaDerecha.Tag = Keys.Right
    End Sub

    Private Sub ConfigurarDistribucionVisual()
        panelNum.Visible = False
        panelQwerty.Visible = False

        btnPunto.Enabled = True


        Select Case tipoTeclado
            ' Any unrecognised type, including "DEFAULT", falls to Case Else and shows QWERTY.
            Case "NUMERIC", "TELF"
                panelNum.Visible = True
                ' Phone and plain numeric entry allow no decimal point. "MONTO" and "A" keep it.
                btnPunto.Enabled = False
                ' Setting Size alone can be clamped by the bounds left from the previous layout.
                ' Setting Min and Max to the same value pins the final size either way, so keep
                ' all three equal.
                Me.Size = New Size(265, 360)
                Me.MinimumSize = New Size(265, 360)
                Me.MaximumSize = New Size(265, 360)


            Case "MONTO", "A"
                panelNum.Visible = True
                btnPunto.Enabled = True
                Me.Size = New Size(265, 360)
                Me.MinimumSize = New Size(265, 360)
                Me.MaximumSize = New Size(265, 360)

            Case Else
                panelQwerty.Visible = True
                Me.Size = New Size(791, 320)
                Me.MinimumSize = New Size(791, 320)
                Me.MaximumSize = New Size(791, 320)


        End Select

        ' Position depends on Me.Width and Height, so it is recomputed after every size change.
        AjustarPosicionSegunTipo()

    End Sub

    Private Sub EnlazarEventosBotones()
        ' 1. Botones Numéricos (BtnBorrarNum y BtnAceptarNum se manejan aparte)
        For Each ctrl As Control In panelNum.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = CType(ctrl, Button)
                ' Evitamos enlazar los botones especiales
                If Not {"BtnAceptarNum", "BtnBorrarNum"}.Contains(btn.Name) Then
                    AddHandler btn.Click, AddressOf BotonCaracter_Click
                End If
            End If
        Next

        ' 2. Botones Qwerty
        ' Definimos una lista de botones especiales que NO son caracteres
        Dim botonesControl As String() = {"BtnBorrarQwerty", "BtnEspacio", "BtnEnterQwerty", "BtnTab", "BtnBloqMayus", "BtnMayus1", "BtnMayus2", "BtnSupr", "BtnEsc", "BtnFn", "BtnCtrl1", "BtnCtrl2", "BtnWin", "BtnAlt", "BtnAltGr", "BtnMenuContext", "BtnInicio", "BtnRePag", "BtnFin", "BtnAvPag", "BtnFlechaArriba", "BtnFlechaAbajo", "BtnFlechaIzquierda", "BtnFlechaDerecha"}

        For Each ctrl As Control In panelQwerty.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = CType(ctrl, Button)
                If Not botonesControl.Contains(btn.Name) Then
                    AddHandler btn.Click, AddressOf BotonCaracter_Click
                End If
            End If
        Next
    End Sub
    'Eventos de botones
    Private Sub BotonCaracter_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim textoBoton As String = btn.Text

        ' 1. COMANDOS ESPECIALES (Enviar a SendKeys)
        If textoBoton = "Esc" Then
            InyectarTeclaOComando("{ESC}")
            Return

        End If

        ' 2. TECLAS FUNCIÓN (Ej: "F1", "F5")
        If textoBoton.StartsWith("F") AndAlso textoBoton.Length >= 2 AndAlso IsNumeric(textoBoton.Substring(1)) Then

            Dim combinacion As String = ""
            If estadoCtrl Then combinacion &= "^"
            If estadoAlt Then combinacion &= "%"
            If estadoShift Then combinacion &= "+"

            ' Formato: {F1} o {F4}
            InyectarTeclaOComando($"{combinacion}{{{textoBoton}}}")
            ResetearModificadoresControl()
            Return

        End If

        ' 3. FILTRO DE NOMBRES (Omitir letras de acción)
        ' Si el texto es una palabra de acción (2 o más letras), no la enviamos como texto
        If textoBoton.Length > 1 AndAlso Regex.IsMatch(textoBoton, "^[a-zA-Z]+$") Then
            Return ' Sale del método sin escribir nada
        End If

        ' MANEJO CONTROL ALT (MAYÚSCULAS COMO PARÁMETRO)
        ' Trata la letra como una tecla virtual
        If estadoCtrl OrElse estadoAlt Then
            Dim combinacion As String = ""
            If estadoCtrl Then combinacion &= "^"
            If estadoAlt Then combinacion &= "%"
            If estadoShift Then combinacion &= "+"

            ' Lowercase, so that Shift enters the combination only through the "+" prefix.
            ' Ctrl+Shift+C becomes "^+c".
            Dim letra As String = textoBoton.ToLower() ' Enviamos en minúscula como base
            ' SendKeys treats + ^ % ~ ( ) { } [ ] as commands, so they are wrapped in braces to
            ' send them literally. For example "+" becomes "{+}" and "{" becomes "{{}".
            If "+^%~(){}[]".Contains(letra) Then letra = $"{{{letra}}}"
            InyectarTeclaOComando($"{combinacion}{letra}")
            ResetearModificadoresControl()
            Return
        End If

        ' 4. CARACTERES DE TEXTO NORMALES (Origen de la letra o símbolo)
        Dim charToSend As String = textoBoton
        If "+^%~(){}[]".Contains(textoBoton) Then charToSend = $"{{{textoBoton}}}"
        ' Bloq Mayús real ya está activo ({CAPSLOCK}) y da la mayúscula; SendKeys enviaría una
        ' mayúscula con Shift, que la invierte.
        If estadoBloqMayus Then charToSend = charToSend.ToLower()

        InyectarTeclaOComando(charToSend)

        ' Shift and AltGr are one-shot and drop after one character. Caps Lock is not touched here
        ' and stays on.
        If estadoShift OrElse estadoAltGr Then
            ResetearModificadoresControl()
        End If

    End Sub

    Private Sub BotonControl_Click(sender As Object, e As EventArgs) Handles BtnBorrarNum.Click, BtnEsc.Click, BtnBorrarQwerty.Click, BtnTab.Click, BtnEnterQwerty.Click, BtnBloqMayus.Click, BtnMayus1.Click, BtnFlechaArriba.Click, BtnMayus2.Click, BtnSupr.Click, BtnCtrl1.Click, BtnAlt.Click, BtnEspacio.Click, BtnAltGr.Click, BtnCtrl2.Click, BtnFlechaIzquierda.Click, BtnFlechaAbajo.Click, BtnFlechaDerecha.Click
        Dim btn As Button = CType(sender, Button)

        Dim colorActivo As Color = Color.FromArgb(0, 122, 204)
        Dim colorNormal As Color = Color.White


        ' AltGr has no Tag, so it is handled by name before the Tag check below.
        If btn.Name = "BtnAltGr" Then
            estadoAltGr = Not estadoAltGr
            btnAltGr.BackColor = If(estadoAltGr, colorActivo, colorNormal)
            ' AltGr and Shift select different label sets in ActualizarGraficosTeclado, so only
            ' one of them may be on.
            If estadoAltGr AndAlso estadoShift Then
                estadoShift = False
                btnMayus1.BackColor = colorNormal
                btnMayus2.BackColor = colorNormal
                ' Soltamos Shift real si estaba apretado
                keybd_event(VK_SHIFT, 0, KEYEVENTF_KEYUP, UIntPtr.Zero)
            End If

            ActualizarGraficosTeclado()
            Exit Sub
        End If

        ' Buttons without a Tag produce no key.
        If btn.Tag Is Nothing Then Exit Sub
        Dim key As Keys = CType(btn.Tag, Keys)

        Select Case key


            Case Keys.ControlKey
                estadoCtrl = Not estadoCtrl
                btnCtrl1.BackColor = If(estadoCtrl, colorActivo, colorNormal)
                btnCtrl2.BackColor = If(estadoCtrl, colorActivo, colorNormal)


            Case Keys.ShiftKey
                estadoShift = Not estadoShift
                btnMayus1.BackColor = If(estadoShift, colorActivo, colorNormal)
                btnMayus2.BackColor = If(estadoShift, colorActivo, colorNormal)

                ' Inmediata exclusión mutua
                If estadoShift AndAlso estadoAltGr Then
                    estadoAltGr = False
                    btnAltGr.BackColor = colorNormal
                End If

                ActualizarGraficosTeclado()

            Case Keys.Menu
                estadoAlt = Not estadoAlt
                btnAlt.BackColor = If(estadoAlt, colorActivo, colorNormal)

            Case Keys.CapsLock
                estadoBloqMayus = Not estadoBloqMayus
                btnBloqMayus.BackColor = If(estadoBloqMayus, colorActivo, colorNormal)

                ' Redibujar gráficos para indicar estado visual
                ActualizarGraficosTeclado()
                ' BLOQ MAYÚS = Sincronizar estado físico
                InyectarTeclaOComando("{CAPSLOCK}")


            Case Else
                ProcesarAccionControlDirecto(key, btn.Name)

        End Select

        ' Mirrors the logical Ctrl, Shift and Alt flags onto the real keys, down when on and up
        ' when off. Direct actions such as arrows add no SendKeys prefix and rely on this held key
        ' to form Ctrl+Left and similar.
        If key = Keys.ControlKey OrElse key = Keys.ShiftKey OrElse key = Keys.Menu Then
            keybd_event(VK_CONTROL, 0, If(estadoCtrl, 0UI, KEYEVENTF_KEYUP), UIntPtr.Zero)
            keybd_event(VK_SHIFT, 0, If(estadoShift, 0UI, KEYEVENTF_KEYUP), UIntPtr.Zero)
            keybd_event(VK_MENU, 0, If(estadoAlt, 0UI, KEYEVENTF_KEYUP), UIntPtr.Zero)
        End If
    End Sub

    Private Sub BtnFn_Click(sender As Object, e As EventArgs) Handles BtnFn.Click
        estadoFn = Not estadoFn
        btnFn.BackColor = If(estadoFn, Color.FromArgb(0, 122, 204), Color.White)
        ActualizarGraficosTeclado()
    End Sub
    Private Sub ProcesarAccionControlDirecto(tecla As Keys, nombreBoton As String)


        If estadoFn Then
            Select Case nombreBoton
                Case "BtnInicio" : InyectarTeclaOComando("¯") : ResetearModificadoresControl() : Exit Sub
                Case "BtnFin" : InyectarTeclaOComando("®") : ResetearModificadoresControl() : Exit Sub
            End Select
        End If
        Select Case tecla
            Case Keys.Space : InyectarTeclaOComando(" ")
            Case Keys.Tab : InyectarTeclaOComando("{TAB}")
            Case Keys.Escape : InyectarTeclaOComando("{ESC}")
            Case Keys.Back : InyectarTeclaOComando("{BACKSPACE}")
            Case Keys.Delete : InyectarTeclaOComando("{DELETE}")
            Case Keys.Enter
                InyectarTeclaOComando("{ENTER}")
                ' Hides rather than closes, so the instance can be shown again with
                ' MostrarTeclado.
                If CerrarOnEnter Then Me.Hide()
            Case Keys.Left : InyectarTeclaOComando("{LEFT}")
            Case Keys.Right : InyectarTeclaOComando("{RIGHT}")
            Case Keys.Up : InyectarTeclaOComando("{UP}")
            Case Keys.Down : InyectarTeclaOComando("{DOWN}")
            Case Keys.Home : InyectarTeclaOComando("{HOME}")
            Case Keys.End : InyectarTeclaOComando("{END}")
            Case Keys.PageUp : InyectarTeclaOComando("{PGUP}")
            Case Keys.PageDown : InyectarTeclaOComando("{PGDN}")

        End Select


        ' Every direct action ends any pending Ctrl, Alt, Shift, AltGr or Fn.
        ResetearModificadoresControl()
    End Sub


    ''' <summary>
    ''' SendKeys targets whichever window has focus. Any exception is dropped, so a failed send
    ''' never surfaces from a click.
    ''' </summary>
    Private Sub InyectarTeclaOComando(secuencia As String)
        Try
            SendKeys.Send(secuencia)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BtnAceptarNum_Click(sender As Object, e As EventArgs) Handles BtnAceptarNum.Click
        InyectarTeclaOComando("{ENTER}")
        If CerrarOnEnter Then
            Me.Hide()
        End If
    End Sub

    Private Sub ResetearModificadoresControl()
        Dim colorNormal As Color = Color.White

        ' 1. Soltamos físicamente las teclas para evitar fantasmas
        If estadoCtrl Then
            keybd_event(VK_CONTROL, 0, KEYEVENTF_KEYUP, UIntPtr.Zero)
        End If

        If estadoAlt Then
            keybd_event(VK_MENU, 0, KEYEVENTF_KEYUP, UIntPtr.Zero)
        End If

        If estadoShift Then
            keybd_event(VK_SHIFT, 0, KEYEVENTF_KEYUP, UIntPtr.Zero)
        End If

        ' 2. Reseteamos el estado lógico y visual del Ctrl
        estadoCtrl = False
        btnCtrl1.BackColor = colorNormal
        btnCtrl2.BackColor = colorNormal

        ' 3. Reseteamos el estado lógico y visual del Alt
        estadoAlt = False
        btnAlt.BackColor = colorNormal

        ' 4. EXCLUSIÓN MUTUA AltGr y Shift (Excepto BloqMayus)
        If estadoAltGr Then
            estadoAltGr = False
            btnAltGr.BackColor = colorNormal
        End If

        If estadoShift Then
            estadoShift = False
            btnMayus1.BackColor = colorNormal
            btnMayus2.BackColor = colorNormal
        End If

        If estadoFn Then
            estadoFn = False
            btnFn.BackColor = colorNormal
        End If

        ' 5. Redibujamos los gráficos para volver al estado Base
        ActualizarGraficosTeclado()
    End Sub
    Private Sub ActualizarGraficosTeclado()
        ' Caps Lock and Shift both give uppercase letters. Only Shift changes the symbol row.
        Dim esMayuscula As Boolean = (estadoBloqMayus Or estadoShift)

#Region "Letras e imágenes"

        ' --- LETRAS Y FUNCIONES ---
        ' Q
        btnQ.Text = If(estadoAltGr, "@", If(esMayuscula, "Q", "q"))
        btnW.Text = If(esMayuscula, "W", "w")
        btnE.Text = If(estadoAltGr, "€", If(esMayuscula, "E", "e"))
        btnR.Text = If(esMayuscula, "R", "r")
        btnT.Text = If(esMayuscula, "T", "t")
        btnY.Text = If(esMayuscula, "Y", "y")
        btnU.Text = If(esMayuscula, "U", "u")
        btnI.Text = If(esMayuscula, "I", "i")
        btnO.Text = If(esMayuscula, "O", "o")
        btnP.Text = If(esMayuscula, "P", "p")
        btnA.Text = If(esMayuscula, "A", "a")
        btnS.Text = If(esMayuscula, "S", "s")
        btnD.Text = If(esMayuscula, "D", "d")
        btnF.Text = If(esMayuscula, "F", "f")
        btnG.Text = If(esMayuscula, "G", "g")
        btnH.Text = If(esMayuscula, "H", "h")
        btnJ.Text = If(esMayuscula, "J", "j")
        btnK.Text = If(esMayuscula, "K", "k")
        btnL.Text = If(esMayuscula, "L", "l")
        btnNene.Text = If(esMayuscula, "Ñ", "ñ")
        btnZ.Text = If(esMayuscula, "Z", "z")
        btnX.Text = If(esMayuscula, "X", "x")
        btnC.Text = If(esMayuscula, "C", "c")
        btnV.Text = If(esMayuscula, "V", "v")
        btnB.Text = If(esMayuscula, "B", "b")
        btnN.Text = If(esMayuscula, "N", "n")
        btnM.Text = If(esMayuscula, "M", "m")
#End Region

#Region "Número y símbolos"
        ' --- NÚMEROS Y SÍMBOLOS (Lógica de Estados Excluyentes) ---
        If estadoFn Then
            ' ---- ESTADO FN ACTIVO: Teclas de Función ----
            btnExclam.Text = "F1"
            ' These labels feed the F-key branch of BotonCaracter_Click, which detects them by
            ' text.
            btnComillas.Text = "F2"
            btnHash.Text = "F3"
            btnDollar.Text = "F4"
            btnPorcent.Text = "F5"
            btnAnd.Text = "F6"
            btnSlash.Text = "F7"
            btnPar1.Text = "F8"
            btnPar2.Text = "F9"
            btnIgual.Text = "F10"
            btnInterr1.Text = "F11"
            btnInterr2.Text = "F12"
        ElseIf estadoAltGr Then
            ' ---- ESTADO ALTGR ACTIVO: Símbolos Base excluyentes ----
            btnGrado.Text = "\"
            btnExclam.Text = "|"
            btnComillas.Text = "@"
            btnHash.Text = "#"
            btnDollar.Text = "~"
            btnPorcent.Text = "%"
            btnAnd.Text = "&"
            btnSlash.Text = "/"
            btnPar1.Text = "("
            btnPar2.Text = ")"
            btnIgual.Text = "="
            btnInterr1.Text = "'"
            btnInterr2.Text = "¡"
            btnCorch1.Text = "["
            btnCorch2.Text = "]"
            btnAcento.Text = "`"
            btnAsterisco.Text = "^"
            btnComa.Text = "<"
            btnPuntoTxt.Text = ">"
            btnGuion.Text = "_"
        ElseIf estadoShift Then
            ' ---- ESTADO SHIFT ACTIVO: Símbolos Shift excluyentes ----
            btnGrado.Text = "ª"
            btnExclam.Text = "!"
            btnComillas.Text = """"
            btnHash.Text = "#"
            btnDollar.Text = "$"
            btnPorcent.Text = "%"
            btnAnd.Text = "&"
            btnSlash.Text = "/"
            btnPar1.Text = "("
            btnPar2.Text = ")"
            btnIgual.Text = "="
            btnInterr1.Text = "?"
            btnInterr2.Text = "¿"
            btnCorch1.Text = "{"
            btnCorch2.Text = "}"
            btnAcento.Text = "¨"
            btnAsterisco.Text = "*"
            btnComa.Text = ";"
            btnPuntoTxt.Text = ":"
            btnGuion.Text = "_"
        Else
            ' ---- ESTADO NORMAL (Sin Fn, AltGr ni Shift) ----
            btnGrado.Text = "°"
            btnExclam.Text = "1"
            btnComillas.Text = "2"
            btnHash.Text = "3"
            btnDollar.Text = "4"
            btnPorcent.Text = "5"
            btnAnd.Text = "6"
            btnSlash.Text = "7"
            btnPar1.Text = "8"
            btnPar2.Text = "9"
            btnIgual.Text = "0"
            btnInterr1.Text = "'"
            btnInterr2.Text = "¡"
            btnCorch1.Text = "["
            btnCorch2.Text = "]"
            btnAcento.Text = "´"
            btnAsterisco.Text = "+"
            btnComa.Text = ","
            btnPuntoTxt.Text = "."
            btnGuion.Text = "-"

        End If
#End Region

        ' REFRESCO GLOBAL:
        ' Evita que Windows congele la imagen del panel
        ' debido a la naturaleza de "Form Activado Falso" (NoActivate).
        panelQwerty.Refresh()

    End Sub

    ' --- ANULAR EL ROBO DE FOCO ---
    ' Evita que el formulario se active al hacer clic en sus controles
    ' Previene que el formulario teclado "robe el foco" al presionar cualquier botón
    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True ' No se activa al mostrarse
        End Get
    End Property

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' WS_EX_NOACTIVATE (0x08000000) y WS_EX_TOOLWINDOW (0x00000080)
            cp.ExStyle = cp.ExStyle Or &H8000000 Or &H80
            Return cp
        End Get
    End Property
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' Interceptamos el mensaje de activación por click de ratón
        If m.Msg = WM_MOUSEACTIVATE Then
            ' Retornamos MA_NOACTIVATE para que la ventana se muestre pero NO se active
            m.Result = CType(MA_NOACTIVATE, IntPtr)
            Return
        ElseIf m.Msg = WM_ACTIVATE Then
            ' Si de alguna manera Windows lo obliga a activarse (por ALT+TAB),
            ' descartamos el mensaje de activación
            If (m.WParam.ToInt32() And &HFFFF) <> 0 Then
                m.Result = IntPtr.Zero
                Return
            End If
        End If
        MyBase.WndProc(m)
    End Sub


    Private Sub ModoCompleto_Click(sender As Object, e As EventArgs) Handles ModoCompleto.Click
        CambiarTipoTeclado("DEFAULT")
    End Sub

    Private Sub NumPad_Click(sender As Object, e As EventArgs) Handles NumPad.Click
        ' Switches to the numeric pad with the decimal point enabled.
        CambiarTipoTeclado("MONTO")
    End Sub


    ''' <summary>
    ''' A click on empty background reasserts TopMost without activating the form.
    ''' </summary>
    Private Sub FrmTeclanteFlotante_Click(sender As Object, e As EventArgs) Handles Me.Click
        Me.TopMost = True
        Me.BringToFront()
    End Sub

    Private Sub PanelQwerty_Click(sender As Object, e As EventArgs) Handles PanelQwerty.Click
        Me.TopMost = True
        Me.BringToFront()
    End Sub

    Private Sub PanelNum_Click(sender As Object, e As EventArgs) Handles PanelNum.Click
        Me.TopMost = True
        Me.BringToFront()
    End Sub

End Class
