' Fills new objects of a chosen type from DataRows by matching each column name to a public
' instance property. ConvertTo copies a table's rows into a list and passes it to ConvertToDR,
' which builds one object per row through CreateItem.
Imports System.Reflection

#Region "DataSetToList"

Namespace Translate

Public Class DataSetToList

    Private Sub New()
    End Sub

    Public Shared Function ConvertToDR(Of T)(ByVal rows As IList(Of DataRow)) As IList(Of T)
        ' A Nothing input gives back Nothing, not an empty list.
        Dim list As IList(Of T) = Nothing

        If rows IsNot Nothing Then
            list = New List(Of T)()
            For Each row As DataRow In rows
                Dim item As T = CreateItem(Of T)(row)
                list.Add(item)
            Next
        End If

        Return list
    End Function

    Public Shared Function ConvertTo(Of T)(ByVal table As DataTable) As IList(Of T)
        If table Is Nothing Then
            Return Nothing
        End If

        Dim rows As List(Of DataRow) = New List(Of DataRow)()

        For Each row As DataRow In table.Rows
            rows.Add(row)
        Next

        Return DataSetToList.ConvertToDR(Of T)(rows)
    End Function

    Public Shared Function CreateItem(Of T)(ByVal row As DataRow) As T
        Dim obj As T
        Dim objType As Type = GetType(T)

        ' T needs a public parameterless constructor. For a Nothing row, the new object is
        ' returned without any properties set.
        obj = Activator.CreateInstance(Of T)()

        If row IsNot Nothing Then

            For Each column As DataColumn In row.Table.Columns
                ' The lookup ignores case, so a column named CONTROLNAME fills a property named
                ' ControlName.
                Dim prop As PropertyInfo = objType.GetProperty(column.ColumnName, _
                BindingFlags.IgnoreCase Or BindingFlags.Public Or BindingFlags.Instance)

                prop.SetValue(obj, row(column.ColumnName), Nothing)
            Next
        End If

        Return obj
    End Function

End Class

End Namespace
#End Region
