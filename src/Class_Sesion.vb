''' <summary>
''' Inserts one row into eventos from the given strings and returns the inserted row, read back
''' through RETURNING, as a DataSet.
''' </summary>
Public Class Class_Sesion
    Public Shared Function LlenarElementos(ParamArray valores() As String) As Data.DataSet
        Dim ds As New Data.DataSet
        Using cn As New Data.Odbc.OdbcConnection(Web.Configuration.WebConfigurationManager.AppSettings("Conexion"))
            Dim cmd As New Data.Odbc.OdbcCommand("INSERT INTO eventos VALUES (?, ?, ?, ?, ?, ?, ?, ?) RETURNING *", cn)
            For Each valor In valores
                ' ODBC placeholders are positional, so values bind in the order passed, one per
                ' question mark.
                cmd.Parameters.AddWithValue("", valor)
            Next
            Call New Data.Odbc.OdbcDataAdapter(cmd).Fill(ds)
        End Using
        Return ds
    End Function
End Class
