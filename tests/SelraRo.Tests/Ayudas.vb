Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Crea el teclado como lo hace el arranque y pulsa sus teclas como lo hace un clic real.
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

    ' Las teclas no son seleccionables y PerformClick no hace nada: se levanta OnClick.
    Sub Pulsar(ParamArray teclas As Control())
        For Each tecla In teclas
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tecla, {EventArgs.Empty})
        Next
    End Sub
End Module
