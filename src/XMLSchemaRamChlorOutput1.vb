''' <summary>
''' The model output data set. Table 0 Output holds concentration or risk rows (time, x, y, z, the
''' four components and the total), table 1 Output1 the mass discharge rows (time, x, the four
''' components and the total) and table 2 OutTime the times of risk.out. The forms read the tables
''' by index, so the order stays.
''' </summary>
<System.ComponentModel.DesignerCategory("code")> _
Public Class XMLSchemaRamChlorOutput1
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Tables.Add(New OutputDataTable)
        Dim discharge As New DataTable("Output1")
        XMLSchemaRamChlorINIT.AddColumns(discharge, GetType(Double), "Time", "X", "C1", "C2", "C3", "C4", "Total")
        Tables.Add(discharge)
        Dim times As New DataTable("OutTime")
        XMLSchemaRamChlorINIT.AddColumns(times, GetType(Double), "Time")
        Tables.Add(times)
    End Sub

    Public ReadOnly Property Output() As OutputDataTable
        Get
            Return Tables(0)
        End Get
    End Property

    Public Class OutputDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Output")
            XMLSchemaRamChlorINIT.AddColumns(Me, GetType(Double), "Time", "X", "Y", "Z", "C1", "C2", "C3", "C4", "Total")
        End Sub

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(OutputRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New OutputRow(builder)
        End Function
    End Class

    Public Class OutputRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
    End Class
End Class
