Namespace Shopaid.Data4Sql
''' <summary>The client's setup, one row of the Setup table.</summary>
Public Class Setup

    ''' <summary>The client's name, read on the open connection it is given.</summary>
    Public Shared Function GetClientName(ByVal Con As Data.Common.DbConnection) As String
        Dim Cmd As Data.Common.DbCommand = Con.CreateCommand()
        Cmd.CommandText = "SELECT ClientName FROM Setup"
        Return Convert.ToString(Cmd.ExecuteScalar())
    End Function

End Class
End Namespace
