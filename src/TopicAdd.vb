''' <summary>
''' Data set of the Topics table; the topic text is column 0.
''' </summary>
Public Class TopicAdd
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        DataSetName = "TopicAdd"
        Tables.Add("Topics").Columns.Add("Topic", GetType(String))
    End Sub
End Class
