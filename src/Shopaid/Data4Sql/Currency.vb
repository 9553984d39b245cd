Namespace Shopaid.Data4Sql
''' <summary>A currency; bill layouts keep a field of this type.</summary>
Public Class Currency
End Class
End Namespace
