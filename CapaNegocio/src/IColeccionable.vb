''' <summary>
''' Lets collection items track their pending change state and their index within the collection.
''' </summary>
Public Interface IColeccionable
    'Interfaz para objetos esquematizados en coleccion
    Enum EstadosColeccion As Integer
        SinCambio = 0
        Agregado = 1
        Borrado = 2
        Quitado = 3
        Modificado = 4
    End Enum

    Property EstadoColeccion() As EstadosColeccion
    Property IndiceColeccion() As Integer
End Interface
