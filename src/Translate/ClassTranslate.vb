' Loads control-name and translation pairs for one language from MySQL and returns them as a list
' of rows. TranslateData asks TranslateSQL for a table, puts it into a new DataSet, and turns that
' table's rows into a list.
Imports POSMySQL.POSControl
Imports MySql.Data.MySqlClient
Namespace Translate
Public Class ClassTranslate
    Public Shared Function TranslateData(objDB As CDBUtil, objCnn As MySqlConnection, langID As Integer) As IList(Of DataRow)
        Dim ds1 As New DataSet()
        Dim dt As DataTable
        Dim lst1 As IList(Of DataRow)


        dt = TranslateSQL(objDB, objCnn, langID)

        ds1.Tables.Add(dt)

        lst1 = ds1.Tables(0).Rows.Cast(Of DataRow)().ToList()

        Return lst1

    End Function

    Private Shared Function TranslateSQL(objDB As CDBUtil, objCnn As MySqlConnection, langID As Integer) As DataTable

        ' The integer langID is joined into the SQL text. Only rows whose ControlID appears in
        ' both tables are returned.
        Return objDB.List("select a.ControlName,b.Translate from translatecontrolinformapplication a inner join translate b on a.ControlID=b.ControlID where langid=" & langID, objCnn)

    End Function

End Class
End Namespace
