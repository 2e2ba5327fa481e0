''' <summary>
''' Data set of the Answers table, the requests that UpdateLDP moved there once answered.
''' </summary>
Public Class Answered
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        DataSetName = "Answered"
        Dim tbl As DataTable = Tables.Add("Answers")
        Dim colID As DataColumn = tbl.Columns.Add("AnswerID", GetType(Integer))
        colID.AutoIncrement = True
        ' A seed and step of -1 number rows added in memory -1, -2, -3 and so on, counting down
        ' from zero.
        colID.AutoIncrementSeed = -1
        colID.AutoIncrementStep = -1
        tbl.Columns.Add("Request", GetType(String))
        tbl.Columns.Add("AnswerDate", GetType(String))
        tbl.Columns.Add("Topic", GetType(String))
        ' A row added without a count starts at 0 instead of DBNull.
        tbl.Columns.Add("PCount", GetType(Integer)).DefaultValue = 0
        tbl.Columns.Add("OrigDate", GetType(String))
        tbl.Columns.Add("ReqMemo", GetType(String))
        ' With AnswerID as the primary key, a refill can match rows by their key.
        tbl.PrimaryKey = New DataColumn() {colID}
    End Sub
End Class
