' Holds login credentials and checks them, or the database connection, through an Integridad
' instance created in the constructor.
Imports CapaAccesoDatos

Public Class Usuario

    ''' <summary>
    ''' Shared, so the user name and password form one pair for the whole process and every Usuario
    ''' instance sees the last values set.
    ''' </summary>
    Private Shared txtUsuario As String
    Private Shared txtClave As String
    Private Da As ABMusuarios
    Private oIntegridad As Integridad

    Public Sub New()
        Da = New ABMusuarios
        oIntegridad = New Integridad
    End Sub

    Public Property Usuario() As String
        Get
            Return txtUsuario
        End Get
        Set(ByVal Usuario As String)
            txtUsuario = Usuario
        End Set
    End Property

    Public Property Clave() As String
        Get
            Return txtClave
        End Get
        Set(ByVal Clave As String)
            txtClave = Clave
        End Set
    End Property

    ''' <summary>
    ''' Passes the stored pair to ComprobarUsuario, so Usuario and Clave must be set first or
    ''' Nothing is sent.
    ''' </summary>
    Public Function ValidarLogin() As Boolean
        If oIntegridad.ComprobarUsuario(txtUsuario, txtClave) Then
            Return True
        Else
            Return False
        End If
    End Function


    Public Function ValidarConexion() As Boolean
        If oIntegridad.ComprobarConexion Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
