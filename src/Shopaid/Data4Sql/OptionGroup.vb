Namespace Shopaid.Data4Sql
''' <summary>
''' An option group, such as the one described as 'Bill', and its parameters for each store.
''' </summary>
Public Class OptionGroup
    Private Con As Data.Common.DbConnection
    Private GroupCode As Integer
    Private GroupDescription As String = ""

    ''' <summary>
    ''' Loads the option group that matches Filter, a SQL condition on the OptionGroup table that
    ''' the caller writes, on the open connection it is given; the first by code where several do.
    ''' </summary>
    Public Sub New(ByVal Filter As String, ByVal Con As Data.Common.DbConnection)
        Me.Con = Con
        Dim Cmd As Data.Common.DbCommand = Con.CreateCommand()
        Cmd.CommandText = "SELECT OptionGroupCode, OptionGroupDescription FROM OptionGroup WHERE " & Filter & " ORDER BY OptionGroupCode"
        Using rdr As Data.Common.DbDataReader = Cmd.ExecuteReader()
            If rdr.Read() Then
                GroupCode = rdr.GetInt32(0)
                GroupDescription = rdr.GetString(1)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The group's parameters for the store, as
    ''' &lt;BillOptions&gt;&lt;Parameter ParameterKey="…" ParameterValue="…"/&gt;…&lt;/BillOptions&gt;,
    ''' the root named after the group's description.
    ''' </summary>
    Public Function GetOptionParametersXML(ByVal StoreCode As Integer) As String
        Dim Cmd As Data.Common.DbCommand = Con.CreateCommand()
        Cmd.CommandText = "SELECT xmlagg(xmlelement(name ""Parameter"", xmlattributes(ParameterKey AS ""ParameterKey"", ParameterValue AS ""ParameterValue"")) ORDER BY ParameterKey)::text FROM OptionParameter WHERE OptionGroupCode = @GroupCode AND StoreCode = @StoreCode"
        Web.Util4BillPrint.BillPrintHelper.AddParameter(Cmd, "GroupCode", GroupCode)
        Web.Util4BillPrint.BillPrintHelper.AddParameter(Cmd, "StoreCode", StoreCode)
        Dim Root As String = GroupDescription & "Options"
        Return "<" & Root & ">" & Convert.ToString(Cmd.ExecuteScalar()) & "</" & Root & ">"
    End Function

End Class
End Namespace
