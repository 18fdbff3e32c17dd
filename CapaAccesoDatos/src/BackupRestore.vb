Option Compare Text

Imports System.Data.SqlClient

Public Class BackupRestore
    Inherits ProveedorDeDatos.Conexion

    ''' <summary>
    ''' Both paths must be set before Backup or Restore runs; they are passed as the DISK parameter,
    ''' so SQL Server resolves them on the server's file system.
    ''' </summary>
    Public Shared RutaBackup As String
    Public Shared RutaRestore As String

    Public Shared SentenciaBackup As String = "BACKUP DATABASE SIGT TO DISk =@RutaBackup"
    Public Shared SentenciaRestore = "RESTORE DATABASE [SIGT] FROM DISK =@RutaRestore WITH REPLACE"

    Public Shared Function Backup() As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim cmd = New SqlCommand(SentenciaBackup.ToString(), mCon)
        cmd.Parameters.Add("@RutaBackup", SqlDbType.NVarChar)
        cmd.Parameters("@RutaBackup").Value = RutaBackup
        ' ExecuteNonQuery returns -1 for statements that change no rows, so a finished backup
        ' yields True; False comes back only for a count of exactly 0, and a failed backup throws
        ' instead.
        Dim nRegs As Integer = cmd.ExecuteNonQuery()
        mCon.Close()
        If nRegs = 0 Then Return False
        Return True
    End Function

    Public Shared Function Restore() As Boolean
        ' mCon is closed first and then reopened, so the restore runs on a freshly opened
        ' connection; WITH REPLACE overwrites the existing SIGT database.
        mCon.Close()

        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim cmd = New SqlCommand(SentenciaRestore.ToString(), mCon)
        cmd.Parameters.Add("@RutaRestore", SqlDbType.NVarChar)
        cmd.Parameters("@RutaRestore").Value = RutaRestore
        Dim nRegs As Integer = cmd.ExecuteNonQuery()
        mCon.Close()
        If nRegs = 0 Then Return False
        Return True

    End Function

    Public Shared Sub KillProcess(ByVal processName As String)
        On Error GoTo ManejaErrores

        Dim objItems, objItem, aux
        Dim Result

        Dim objWMIService1 = GetObject("winmgmts:")
        objItems = objWMIService1.InstancesOf("win32_process")

        For Each objItem In objItems
            aux = LCase(Trim(objItem.Name & ""))
            ' This is a case-insensitive substring test, so every process whose name contains
            ' processName is terminated: "app" matches both app.exe and myapp.exe.
            If InStr(1, aux, LCase(processName)) > 0 Then
                Result = objItem.Terminate()
            End If

        Next

        objItems = Nothing

        objWMIService1 = Nothing

' Execution reaches this label both after the loop and on any error, so failures are cleared and
' never reported to the caller.
ManejaErrores:
        Err.Clear()
    End Sub
End Class
