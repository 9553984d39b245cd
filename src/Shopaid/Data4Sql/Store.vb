Namespace Shopaid.Data4Sql
''' <summary>A store; bill layouts keep a field of this type.</summary>
Public Class Store
End Class
End Namespace
