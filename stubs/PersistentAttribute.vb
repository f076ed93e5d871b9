' Stand-in for Telerik OpenAccess, which no package registry serves: only the attribute
' that marks a class as stored. The ORM itself is not rebuilt.
Namespace Global.Telerik.OpenAccess
    <AttributeUsage(AttributeTargets.Class)>
    Public Class PersistentAttribute
        Inherits Attribute
    End Class
End Namespace
