Namespace Web.Util4BillPrint
''' <summary>
''' Runs the procedures that answer a bill's print XML, and returns the text they answer: the XML,
''' or a message where the bill or the store doesn't exist.
''' </summary>
Public Class BillPrintHelper

    ''' <summary>
    ''' Runs ssp_BillCopyHeader4Print on the open connection, with the table's entries (BDate,
    ''' BSeries, BNumber, SCode) as named parameters and Prec as the decimals of the amounts.
    ''' </summary>
    Public Shared Function GetBillCopyHeader4Print(ByVal Con As Data.Common.DbConnection, ByVal Params As Hashtable, ByVal Prec As Integer) As String
        Return RunBillProcedure("ssp_BillCopyHeader4Print", Con, Params, Prec)
    End Function

    ''' <summary>Runs ssp_BillCopyDetail4Print as GetBillCopyHeader4Print runs its procedure.</summary>
    Public Shared Function GetBillCopyDetail4Print(ByVal Con As Data.Common.DbConnection, ByVal Params As Hashtable, ByVal Prec As Integer) As String
        Return RunBillProcedure("ssp_BillCopyDetail4Print", Con, Params, Prec)
    End Function

    ''' <summary>Runs the named procedure with one value on a connection of its own.</summary>
    Public Shared Function GetResult4StoredProcedure(ByVal Name As String, ByVal Value As Object) As String
        Dim Con As Data.Common.DbConnection = Help.Helper.GetConnection()
        Try
            Con.Open()
            Dim Cmd As Data.Common.DbCommand = CreateProcedureCommand(Name, Con)
            AddParameter(Cmd, "", Value)
            Return Cmd.ExecuteScalar().ToString()
        Finally
            Con.Close()
        End Try
    End Function

    Private Shared Function RunBillProcedure(ByVal Name As String, ByVal Con As Data.Common.DbConnection, ByVal Params As Hashtable, ByVal Prec As Integer) As String
        Dim Cmd As Data.Common.DbCommand = CreateProcedureCommand(Name, Con)
        For Each Entry As DictionaryEntry In Params
            AddParameter(Cmd, Entry.Key, Entry.Value)
        Next
        AddParameter(Cmd, "Prec", Prec)
        Return Cmd.ExecuteScalar().ToString()
    End Function

    Private Shared Function CreateProcedureCommand(ByVal Name As String, ByVal Con As Data.Common.DbConnection) As Data.Common.DbCommand
        Dim Cmd As Data.Common.DbCommand = Con.CreateCommand()
        Cmd.CommandType = CommandType.StoredProcedure
        Cmd.CommandText = Name
        Return Cmd
    End Function

    ''' <summary>Adds a parameter with that name and value to the command.</summary>
    Friend Shared Sub AddParameter(ByVal Cmd As Data.Common.DbCommand, ByVal Name As String, ByVal Value As Object)
        Dim Param As Data.Common.DbParameter = Cmd.CreateParameter()
        Param.ParameterName = Name
        Param.Value = Value
        Cmd.Parameters.Add(Param)
    End Sub

End Class
End Namespace
