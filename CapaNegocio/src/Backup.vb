' Hands a backup or restore path to the data-access class BackupRestore, then runs its Backup or
' Restore call and reports success as a Boolean.
Imports CapaAccesoDatos

Public Class Backup
    ''' <summary>
    ''' Shared, so all Backup instances share one path, and the same holds for RutaRestore.
    ''' </summary>
    Private Shared RutaBackup As String
    Public Property StringRutaBackup() As String
        Get
            Return RutaBackup
        End Get
        Set(ByVal Ruta As String)
            RutaBackup = Ruta
        End Set
    End Property

    Private Shared RutaRestore As String
    Public Property StringRutaRestore() As String
        Get
            Return RutaRestore
        End Get
        Set(ByVal Ruta As String)
            RutaRestore = Ruta
        End Set
    End Property

    Public Function HacerBackupBase() As Boolean
        BackupRestore.RutaBackup = StringRutaBackup
        ' On a False result the function ends without a Return and yields False, the Boolean
        ' default.
        If BackupRestore.Backup() Then
            Return True
        Else

        End If
    End Function

    Public Function HacerRestoreBase() As Boolean
        BackupRestore.RutaRestore = StringRutaRestore
        If BackupRestore.Restore() Then
            Return True
        Else

        End If
    End Function
End Class
