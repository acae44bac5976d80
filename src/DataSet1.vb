''' <summary>
''' The question data set: Table1 holds one row for each question of the pool.
''' </summary>
Public Class DataSet1
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSet1"
        Dim table As DataTable = Tables.Add("Table1")
        table.Columns.Add("ID", GetType(Integer))
        For Each name As String In New String() {"Question Number", "Question", "Answer A", "Answer B", _
                "Answer C", "Answer D", "Answer", "CFR Text", "Illustration"}
            table.Columns.Add(name, GetType(String))
        Next
    End Sub
End Class
