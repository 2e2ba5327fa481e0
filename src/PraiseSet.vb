''' <summary>
''' Data set of the Praise table; the praise text is column 1.
''' </summary>
Public Class PraiseSet
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        DataSetName = "PraiseSet"
        Dim tbl As DataTable = Tables.Add("Praise")
        tbl.Columns.Add("PraiseID", GetType(Integer))
        tbl.Columns.Add("Praise", GetType(String))
    End Sub
End Class
