Imports CapaAccesoDatos
Imports System.Data.SqlClient

''' <summary>
''' Holds only a model name, with no id and no database operations of its own.
''' </summary>
Public Class EquiposRelacionados

#Region "Atributos"
    ' En esta parte cargar las variables (ej: Dim nombre As String)
    Private mEquipo As String ' Siempre que se utilice una variable no cargada, por ejemplo mDetalle,
    'puede crear error.
#End Region

#Region "Propiedades"

    Public Property Equipo() As String
        Get
            Equipo = mEquipo
        End Get
        Set(ByVal value As String)
            mEquipo = value
        End Set
    End Property

#End Region

End Class
