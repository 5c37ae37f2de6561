Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Crea el teclado como lo hace el arranque, pulsa sus teclas como lo hace un clic real y recoge
''' lo que llega a la ventana activa y lo que se pide a keybd_event.
''' </summary>
Module Ayudas

    ' Run del marco de aplicación deja los argumentos en InternalCommandLine antes de crear el
    ' formulario; en el host de pruebas se fijan igual.
    Function CrearTeclado(ParamArray argumentos As String()) As FrmTeclanteFlotante
        Dim aplicacion = GetType(FrmTeclanteFlotante).Assembly.GetType("SelraRo.My.MyProject") _
            .GetProperty("Application", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        GetType(ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .SetValue(aplicacion, New ReadOnlyCollection(Of String)(argumentos))
        Return New FrmTeclanteFlotante()
    End Function

    ' SendKeys de Mono solo entrega a la ventana activa: se activa y se espera al gestor de ventanas.
    Function Mostrar(teclado As FrmTeclanteFlotante) As FrmTeclanteFlotante
        teclado.Show()
        teclado.Activate()
        Dim limite = Date.Now.AddSeconds(5)
        Do Until Form.ActiveForm Is teclado OrElse Date.Now > limite
            Application.DoEvents()
        Loop
        Return teclado
    End Function

    ' Las teclas no son seleccionables y PerformClick no hace nada: se levanta OnClick.
    Sub Pulsar(ParamArray teclas As Control())
        For Each tecla In teclas
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tecla, {EventArgs.Empty})
        Next
    End Sub

    ' Pulsa las teclas y devuelve las que llegan a la ventana activa, sin las modificadoras sueltas.
    Function Escribir(teclado As FrmTeclanteFlotante, ParamArray teclas As Control()) As Keys()
        Dim recibidas As New List(Of Keys)
        Dim alBajar As KeyEventHandler = Sub(s, e) If Not {Keys.ShiftKey, Keys.ControlKey, Keys.Menu, Keys.None}.Contains(e.KeyCode) Then recibidas.Add(e.KeyData)
        teclado.KeyPreview = True
        AddHandler teclado.KeyDown, alBajar
        Pulsar(teclas)
        Dim limite = Date.Now.AddMilliseconds(300)
        Do Until Date.Now > limite
            Application.DoEvents()
        Loop
        RemoveHandler teclado.KeyDown, alBajar
        Return recibidas.ToArray()
    End Function

    Function Etiquetas(ParamArray teclas As Control()) As String
        Return String.Join(" ", teclas.Select(Function(tecla) tecla.Text))
    End Function

    <DllImport("libc")> Private Function open(ruta As String, flags As Integer, modo As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup2(fd As Integer, fd2 As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function close(fd As Integer) As Integer
    End Function

    ' Lo que el stub de user32 escribe en stderr mientras se pulsan las teclas: una línea por
    ' keybd_event, como "keybd_event 0x10 down".
    Function TeclasReales(ParamArray teclas As Control()) As String()
        Dim archivo = IO.Path.GetTempFileName()
        Dim stderr = dup(2)
        Dim destino = open(archivo, &H241, &O644)
        dup2(destino, 2)
        Try
            Pulsar(teclas)
        Finally
            dup2(stderr, 2)
            close(destino)
            close(stderr)
        End Try
        Dim lineas = IO.File.ReadAllLines(archivo)
        IO.File.Delete(archivo)
        Return lineas
    End Function
End Module
