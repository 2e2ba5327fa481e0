''' <summary>
''' Data set of the Requests table. RequestID stays at column 0 and PCount at column 4, where
''' Timer1_Elapsed reads them. New rows get temporary negative keys; the database gives the real
''' one, which a refill brings back.
''' </summary>
Public Class DSRequests
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        DataSetName = "DSRequests"
        Dim tbl As DataTable = Tables.Add("Requests")
        Dim colID As DataColumn = tbl.Columns.Add("RequestID", GetType(Integer))
        colID.AutoIncrement = True
        colID.AutoIncrementSeed = -1
        colID.AutoIncrementStep = -1
        tbl.Columns.Add("PrayChk", GetType(Boolean)).DefaultValue = False
        tbl.Columns.Add("Request", GetType(String))
        tbl.Columns.Add("Topic", GetType(String))
        tbl.Columns.Add("PCount", GetType(Integer)).DefaultValue = 0
        tbl.Columns.Add("LastDatePray", GetType(String))
        tbl.Columns.Add("LastTimePray", GetType(String))
        tbl.Columns.Add("Priority", GetType(Boolean)).DefaultValue = False
        tbl.Columns.Add("Answered", GetType(Boolean)).DefaultValue = False
        tbl.Columns.Add("ReqDate", GetType(String))
        tbl.Columns.Add("ReqMemo", GetType(String))
        tbl.PrimaryKey = New DataColumn() {colID}
    End Sub
End Class
