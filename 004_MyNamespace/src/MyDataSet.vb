''' <summary>
''' The form's typed DataSet: one table, MyInfo, of Name and Value text.
''' </summary>
Public Class MyDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Adds the only table, so MyInfo below can find it under the name given in its constructor.
    ''' </summary>
    Public Sub New()
        Tables.Add(New MyInfoDataTable())
    End Sub

    Public ReadOnly Property MyInfo() As MyInfoDataTable
        Get
            ' If the table's name here and in MyInfoDataTable differ, the lookup finds nothing and
            ' this returns Nothing.
            Return CType(Tables("MyInfo"), MyInfoDataTable)
        End Get
    End Property

    Public Class MyInfoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MyInfo")
            Columns.Add("Name", GetType(String))
            Columns.Add("Value", GetType(String))
        End Sub

        Public Sub AddMyInfoRow(ByVal Name As String, ByVal Value As String)
            ' Values fill the columns in the order they were added: Name first, then Value.
            Rows.Add(Name, Value)
        End Sub
    End Class
End Class
