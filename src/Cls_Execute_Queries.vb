Imports System.Data.SqlClient

''' <summary>
''' Runs a one-value lookup for a record id (e.g. a client's name for the default client id).
''' </summary>
Public Class Cls_Execute_Queries
    ''' <summary>
    ''' Returns the first column of the first row of sql as text, or "" when there is no row or the
    ''' value is NULL. The id is also passed as @ID for a query that uses the parameter.
    ''' </summary>
    Public Shared Function Execute_By_Id(ByVal id As String, ByVal sql As String) As String
        Using con As New SqlConnection(Configuration.ConfigurationManager.AppSettings.Get(0))
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", If(id, ""))
            con.Open()
            Dim value As Object = cmd.ExecuteScalar()
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString
        End Using
    End Function
End Class
