''' <summary>
''' The project file's data set. Table 0 RamChlor holds the scalar parameters in one row, table 1
''' RateConst the 36 decay rate constants (component, zone, time period) and table 2 Conc the
''' output grid and times in one row. RamInputFile reads the tables by index, so the order stays.
''' </summary>
<System.ComponentModel.DesignerCategory("code")> _
Public Class XMLSchemaRamChlorINIT
    Inherits DataSet

    ''' <summary>
    ''' Tables are added in a fixed order: the two typed tables first, then the plain Conc table.
    ''' Within each table, the columns keep the order in which they are added, and that is the order
    ''' a column index reaches.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Tables.Add(New RamChlorDataTable)
        Tables.Add(New RateConstDataTable)
        Dim conc As New DataTable("Conc")
        ' Conc has no typed row class, so its values are reached through the generic DataRow Item,
        ' by name or by index. The four counts are Integer and the eight bounds are Double.
        AddColumns(conc, GetType(Integer), "nx", "ny", "nz", "nt")
        AddColumns(conc, GetType(Double), "xMin", "xMax", "yMin", "yMax", "zMin", "zMax", "tMin", "tMax")
        Tables.Add(conc)
    End Sub

    ''' <summary>
    ''' Adds one column of the given type for each name, in argument order. DataColumnCollection.Add
    ''' throws DuplicateNameException when the name is already in the table, so a name listed twice
    ''' stops the constructor. The method is Shared and Friend so that XMLSchemaRamChlorOutput1
    ''' builds its tables with it as well.
    ''' </summary>
    Friend Shared Sub AddColumns(ByVal table As DataTable, ByVal type As System.Type, ByVal ParamArray names() As String)
        For Each name As String In names
            table.Columns.Add(name, type)
        Next
    End Sub

    ''' <summary>
    ''' Holds 37 columns: 15 Double, then ntubes as Integer, then 17 Double, then the four component
    ''' names as String.
    ''' </summary>
    Public Class RamChlorDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("RamChlor")
            AddColumns(Me, GetType(Double), "czero", "tzeromass", "gamma", "xremove", "t1", "t2", "rates", _
                "ysource", "zsource", "vd", "porosity", "retard", "sigmav", "vmin", "vmax")
            ' ntubes is added on its own call so that it gets Integer while keeping its place
            ' between vmax and alphay in the column order.
            AddColumns(Me, GetType(Integer), "ntubes")
            AddColumns(Me, GetType(Double), "alphay", "alphaz", "distZoneX1", "distZoneX2", "tPlume1", "tPlume2", _
                "slopef1", "slopef2", "slopef3", "slopef4", "slopef11", "slopef21", "slopef31", "slopef41", _
                "yield21", "yield32", "yield43")
            AddColumns(Me, GetType(String), "Component1", "Component2", "Component3", "Component4")
        End Sub

        ''' <summary>
        ''' Together with NewRowFromBuilder, this makes the table create its rows as RamChlorRow. A
        ''' row taken from this table can then be cast to RamChlorRow to reach the typed getters.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(RamChlorRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New RamChlorRow(builder)
        End Function
    End Class

    Public Class RamChlorRow
        Inherits DataRow

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates these rows; the builder ties each row to its
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' Only six columns have typed getters; the rest are read through Item by name. Each getter
        ''' converts the stored object to Double as it returns. A cell holding DBNull, never set or
        ''' missing from the loaded file, throws InvalidCastException rather than giving 0.
        ''' </summary>
        Public ReadOnly Property t1() As Double
            Get
                Return Item("t1")
            End Get
        End Property

        Public ReadOnly Property t2() As Double
            Get
                Return Item("t2")
            End Get
        End Property

        Public ReadOnly Property tPlume1() As Double
            Get
                Return Item("tPlume1")
            End Get
        End Property

        Public ReadOnly Property tPlume2() As Double
            Get
                Return Item("tPlume2")
            End Get
        End Property

        Public ReadOnly Property distZoneX1() As Double
            Get
                Return Item("distZoneX1")
            End Get
        End Property

        Public ReadOnly Property distZoneX2() As Double
            Get
                Return Item("distZoneX2")
            End Get
        End Property
    End Class

    Public Class RateConstDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("RateConst")
            ' The table has no primary key, so nothing here stops a component, zone and time
            ' period combination from appearing in more than one row.
            AddColumns(Me, GetType(String), "Component")
            AddColumns(Me, GetType(Integer), "Zone", "TimePeriod")
            AddColumns(Me, GetType(Double), "RateConstant")
        End Sub

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(RateConstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New RateConstRow(builder)
        End Function
    End Class

    Public Class RateConstRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' Like the RamChlorRow getters, these convert on return, so a DBNull cell throws
        ''' InvalidCastException rather than giving an empty string or 0.
        ''' </summary>
        Public ReadOnly Property Component() As String
            Get
                Return Item("Component")
            End Get
        End Property

        Public ReadOnly Property Zone() As Integer
            Get
                Return Item("Zone")
            End Get
        End Property

        Public ReadOnly Property TimePeriod() As Integer
            Get
                Return Item("TimePeriod")
            End Get
        End Property

        ''' <summary>
        ''' The only settable typed property. The write goes through Item, so an Unchanged row
        ''' becomes Modified, and the new value is what the data set holds when it is written out.
        ''' </summary>
        Public Property RateConstant() As Double
            Get
                Return Item("RateConstant")
            End Get
            Set(ByVal value As Double)
                Item("RateConstant") = value
            End Set
        End Property
    End Class
End Class
