' Stand-in for DevExpress.DataAccess.Sql: the design-time SqlDataSource the report designers build.
' It is kept as the designers set it and never queried: every caller gives the report its data.
Namespace DevExpress.DataAccess.Sql
    Public Class SqlDataSource
        Inherits Component
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class SqlQuery
        Public Property Name As String
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Tables As New List(Of Table)
        Public ReadOnly Property Columns As New List(Of Column)
    End Class

    Public Class Table
        Public Property Name As String
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class

    Public Class ColumnExpression
        Public Property ColumnName As String
        Public Property Table As Table
    End Class
End Namespace
