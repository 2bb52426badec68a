Imports System.Data
Imports Translate

''' <summary>
''' Shares the "UI" collection with the form tests, so xUnit never runs this class in parallel with
''' them.
''' </summary>
<Collection("UI")>
Public Class DataSetToListTests
    Public Class Row
        Public Property Name As String
        Public Property Count As Integer
    End Class

    Private Shared Function Table(ParamArray columns As String()) As DataTable
        Dim t As New DataTable()
        For Each c In columns
            t.Columns.Add(c, If(c = "COUNT", GetType(Integer), GetType(String)))
        Next
        Return t
    End Function

    <Fact>
    Public Sub ConvertToMapsEachColumnToThePropertyOfTheSameName()
        ' "name" and "COUNT" differ in case from Name and Count, so this passes only if ConvertTo
        ' matches columns to properties without regard to case.
        Dim t = Table("name", "COUNT")
        t.Rows.Add("a", 1)
        t.Rows.Add("b", 2)
        Dim list = DataSetToList.ConvertTo(Of Row)(t)
        Assert.Equal({"a", "b"}, list.Select(Function(r) r.Name))
        Assert.Equal({1, 2}, list.Select(Function(r) r.Count))
    End Sub

    <Fact>
    Public Sub NothingGivesNothingAndAnEmptyTableAnEmptyList()
        Assert.Null(DataSetToList.ConvertTo(Of Row)(Nothing))
        Assert.Null(DataSetToList.ConvertToDR(Of Row)(Nothing))
        Assert.Empty(DataSetToList.ConvertTo(Of Row)(Table("name")))
    End Sub

    <Fact>
    Public Sub AColumnWithoutPropertyReachesTheCaller()
        Dim t = Table("name", "other")
        t.Rows.Add("a", "b")
        ' Row has no property for "other", and ConvertTo lets the resulting exception, of whatever
        ' type, reach the caller.
        Assert.ThrowsAny(Of Exception)(Sub() DataSetToList.ConvertTo(Of Row)(t))
    End Sub
End Class
