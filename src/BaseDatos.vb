Imports System.Data.OleDb

Module BaseDatos
    ''' <summary>
    ''' Runs an insert on its connection and always closes it. A database error is shown and
    ''' gives False, so the caller neither reports success nor moves on.
    ''' </summary>
    Function Almacenar(cmdAgregar As OleDbCommand) As Boolean
        Try
            cmdAgregar.Connection.Open()
            cmdAgregar.ExecuteReader.Close()
            Return True
        Catch ex As Common.DbException
            MsgBox("No Se Pudieron Almacenar Los Datos. " & ex.Message)
            Return False
        Finally
            cmdAgregar.Connection.Close()
        End Try
    End Function
End Module
