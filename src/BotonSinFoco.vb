''' <summary>
''' Tecla del teclado en pantalla: un botón que no toma el foco al hacer clic, para que la
''' ventana en la que se escribe lo conserve.
''' </summary>
Public Class BotonSinFoco
    Inherits Button

    Public Sub New()
        SetStyle(ControlStyles.Selectable, False)
    End Sub
End Class
