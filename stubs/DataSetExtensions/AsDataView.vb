' Stand-in for LINQ to DataSet's AsDataView over a query (an EnumerableRowCollection), which Mono's
' System.Data.DataSetExtensions leaves unimplemented: it throws PlatformNotSupportedException. It
' is declared in the program's namespace so that the program's calls find it before Mono's.
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace TwittXClient

    Public Module LinqDataViews

        ''' <summary>A view of the query's rows, in the query's order: a copy of them in a table like theirs.</summary>
        <Extension()>
        Public Function AsDataView(Of T As DataRow)(ByVal source As EnumerableRowCollection(Of T)) As DataView
            Dim table As DataTable = CType(GetType(EnumerableRowCollection(Of T)).GetField("_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(source), DataTable)
            Dim rows As DataTable = table.Clone()
            For Each row As T In source
                rows.ImportRow(row)
            Next
            Return New DataView(rows)
        End Function

    End Module

End Namespace
