''' <summary>
''' The report configuration kept in xmlReporting.cfg: table Config maps each Dataset name (the
''' primary key) to the Report file that prints it.
''' </summary>
Public Class dsConfiguration
    Inherits DataSet

    ''' <summary>
    ''' Created once in the constructor and handed out by Config, so the property always returns the
    ''' table that the constructor added to Tables.
    ''' </summary>
    Private tableConfig As ConfigDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsConfiguration"
        tableConfig = New ConfigDataTable
        Me.Tables.Add(tableConfig)
    End Sub

    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return tableConfig
        End Get
    End Property

    Public Class ConfigDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Config")
            Dim colDataset As DataColumn = Me.Columns.Add("Dataset", GetType(String))
            Me.Columns.Add("Report", GetType(String))
            ' Dataset must be non-null and is the primary key, so adding or reading a second row
            ' with the same Dataset name throws ConstraintException, and Rows.Find can look rows
            ' up by this column.
            colDataset.AllowDBNull = False
            Me.PrimaryKey = New DataColumn() {colDataset}
        End Sub

        Public Function FindByDataset(ByVal Dataset As String) As ConfigRow
            ' Rows.Find relies on the primary key set in the constructor and returns Nothing when
            ' no row has that name; CType passes Nothing through, so callers get Nothing rather
            ' than an exception.
            Return CType(Me.Rows.Find(New Object() {Dataset}), ConfigRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a ConfigRow, which is what lets the CType in
        ''' FindByDataset succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ConfigRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(ConfigRow)
        End Function
    End Class

    Public Class ConfigRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public ReadOnly Property Report() As String
            Get
                ' A row whose Report was left empty holds DBNull, and converting DBNull to String
                ' throws InvalidCastException instead of giving Nothing.
                Return CType(Me("Report"), String)
            End Get
        End Property
    End Class
End Class
