''' <summary>
''' Datos del usuario que inició la sesión, cargados por FormLogin, y los globales que leen los
''' formularios (ABMClientes lee Idioma y escribe IDCliente).
''' </summary>
Public Module VariablesGlobales
    Public UsuarioLogueado As String
    Public IDUsuario As Integer
    Public Tecnico As String
    Public Idioma As String = "Español"
    Public IDCliente As Integer
End Module
