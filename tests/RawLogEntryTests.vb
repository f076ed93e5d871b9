Imports System.Reflection
Imports LogAnalyzer.DM
Imports Telerik.OpenAccess
Imports Xunit

Public Class RawLogEntryTests
    <Fact>
    Public Sub StoresOneReadingAsPersistentFields()
        Dim t = GetType(RawLogEntry)
        Assert.NotNull(t.GetCustomAttribute(Of PersistentAttribute)())
        ' Only writable properties count as stored fields; grouping their names by property type
        ' lets each assertion count one type.
        Dim fields = t.GetProperties().Where(Function(p) p.CanWrite).ToLookup(Function(p) p.PropertyType, Function(p) p.Name)
        ' Exactly one writable Date property is allowed, and it must be named LogTimestamp.
        Assert.Equal({"LogTimestamp"}, fields(GetType(Date)))
        Assert.Equal(8, fields(GetType(Single)).Count())
        Assert.Equal(7, fields(GetType(Boolean)).Count())
    End Sub
End Class
