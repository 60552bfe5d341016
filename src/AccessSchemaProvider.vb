''' <summary>
''' Reads schema information and query results from an OLE DB connection and returns them as
''' DataTables. The constructor registers a settings object whose connection string Open uses to
''' create and open the single connection held in drv. Every method except GetByName and GetRecent
''' reads through drv, so Open must run first and Close releases it. The schema methods catch any
''' exception and return Nothing, so a missing connection looks the same to callers as a failed
''' schema call. GetByCode and GetByDate reshape the raw schema rows into smaller tables with fixed
''' columns, while GetRecent builds a fixed table without touching the connection.
''' </summary>
<ExportInfo("Microsoft Access 2003", "MsAccess2003")>
Public NotInheritable Class AccessSchemaProvider
    Inherits TableAdapterBase

    ''' <summary>
    ''' 数据库连接对象
    ''' </summary>
    Private drv As OleDb.OleDbConnection

    ''' <summary>
    ''' 构造函数
    ''' </summary>
    Sub New()
        '初始化数据库连接属性
        SetAdapterManager(New ReportSettings())
    End Sub

    ''' <summary>
    ''' Builds a new connection from the connection string of the settings object registered in the
    ''' constructor, so that object must already be in place.
    ''' </summary>
    Public Overrides Sub Open()
        ' 初始化数据库连接
        drv = New OleDb.OleDbConnection(GetAdapterManager().DBConnectionString())
        ' 打开服务器数据库连接
        drv.Open()
    End Sub

    ''' <summary>
    ''' Needs an earlier Open, since drv is Nothing otherwise; after clearing, later schema calls
    ''' fail inside their Try blocks and return Nothing.
    ''' </summary>
    Public Overrides Sub Close()
        ' 关闭连接
        drv.Close()
        ' 清空连接对象
        drv = Nothing
    End Sub

    Public Overrides Function GetTables() As DataTable
        ' Only the fourth restriction, the table type, is set, so rows from every catalog, schema
        ' and table name pass and only the type filter applies.
        Try
            ' 获取架构表得到表名称
            Return drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, ResourceStrings.ect(2145805162)})
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetViews() As DataTable
        Try
            ' New Object(2) {} is a three-element array of Nothing, so no restriction filters the
            ' views.
            Return drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Views, New Object(2) {})
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetAll() As DataTable
        Try
            ' The four Nothing elements leave every restriction open, so all procedures are
            ' returned.
            Return drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Procedures, New Object(3) {})
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetByKey(ByVal tblName As String) As DataTable
        Try
            ' The table name goes in the third restriction slot; the other slots stay Nothing and
            ' do not filter.
            Return drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Foreign_Keys, New Object() {Nothing, Nothing, tblName, Nothing})
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing without touching the connection, the same value the other methods give on
    ''' failure.
    ''' </summary>
    Public Overrides Function GetByName(ByVal tblName As String) As DataTable
        ' 不支持此方法
        Return Nothing
    End Function

    Public Overrides Function GetByCode(ByVal tblName As String) As DataTable
        Try
            ' 查询指定表的字段
            Dim data As DataTable = drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, tblName, Nothing})
            ' 对查询出的字段按照字段序号排序, 因为默认是按升序方式排序的, 所以START_DATE/END_DATE倒序也跑到列表的前头,很不爽, 排序一下感觉好多了,
            Dim dv As New DataView(data)
            dv.Sort = ResourceStrings.ect(2145805158)
            ' 生成特定结构的表
            Dim table As New DataTable(ResourceStrings.ect(2145804429))
            ' Columns are added by name only, so all nine are string-typed and copied values are
            ' stored as text.
            table.Columns.Add(ResourceStrings.ect(2145804479))
            table.Columns.Add(ResourceStrings.ect(2145871406))
            table.Columns.Add(ResourceStrings.ect(2145819508))
            table.Columns.Add(ResourceStrings.ect(2145818649))
            table.Columns.Add(ResourceStrings.ect(2145818773))
            table.Columns.Add(ResourceStrings.ect(2145813983))
            table.Columns.Add(ResourceStrings.ect(2145813948))
            table.Columns.Add(ResourceStrings.ect(2145813655))
            table.Columns.Add(ResourceStrings.ect(2145818801))
            ' 加载数据
            Dim i As Integer
            ' Rows are read from the sorted view rather than from data, so the output keeps the
            ' view's order; a failure on any row discards the whole table and the call returns
            ' Nothing.
            For i = 0 To dv.Count - 1
                Dim drr As DataRowView = dv(i)
                Dim dr As DataRow = table.NewRow
                dr(ResourceStrings.ect(2145804479)) = drr(ResourceStrings.ect(2145804479))
                dr(ResourceStrings.ect(2145871406)) = drr(ResourceStrings.ect(2145871406))
                dr(ResourceStrings.ect(2145819508)) = drr(ResourceStrings.ect(2145819508))
                dr(ResourceStrings.ect(2145818649)) = drr(ResourceStrings.ect(2145818649))
                ' IIf evaluates both candidate strings, then stores one of the two depending on
                ' whether the source value equals the compared string; CStr on a null value throws
                ' and ends the call.
                dr(ResourceStrings.ect(2145818773)) = IIf(CStr(drr(ResourceStrings.ect(2145818773))) = ResourceStrings.ect(2145804454), ResourceStrings.ect(2145804509), ResourceStrings.ect(2145774967))
                ' The numeric type code is not copied. It is replaced by the readable name from
                ' GetDataTypeName.
                dr(ResourceStrings.ect(2145813983)) = GetDataTypeName(drr)
                dr(ResourceStrings.ect(2145813948)) = drr(ResourceStrings.ect(2145813948))
                dr(ResourceStrings.ect(2145813655)) = drr(ResourceStrings.ect(2145813655))
                ' The ninth column gets the same constant for every row instead of a value from
                ' the schema.
                dr(ResourceStrings.ect(2145818801)) = ResourceStrings.ect(2145657668)
                table.Rows.Add(dr)
            Next
            Return table
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' 将数据类型代码转换为字符串
    ''' </summary>
    ''' <param name="drr">DataRowView实例</param>
    ''' <returns>字符串</returns>
    Private Function GetDataTypeName(ByVal drr As DataRowView) As String
        Dim str As String
        ' Reads the code from the same column name that GetByCode overwrites in its output row
        ' with this method's result; codes not listed fall to Case Else.
        Select Case CInt(drr(ResourceStrings.ect(2145813983)))
            Case 2 '  Smallint
                str = ResourceStrings.ect(2145804491)
            Case 3 '  Int
                str = ResourceStrings.ect(2145804487)
            Case 4 '  Real
                str = ResourceStrings.ect(2145804530)
            Case 5 '  Float
                str = ResourceStrings.ect(2145804527)
            Case 6 '  Money
                str = ResourceStrings.ect(2145763421)
            Case 7 '  DateTime
                str = ResourceStrings.ect(2145804312)
            Case 11 '  Bit
                str = ResourceStrings.ect(2145804299)
            Case 17 '  TinyInt
                str = ResourceStrings.ect(2145804289)
            Case 72
                str = ResourceStrings.ect(2145804348)
            Case 128
                ' The length picks the name: 300 gives the name for 510 and under, 600 the name
                ' for 4000 and under, while 0 or 5000 share the first name.
                Dim max As Int32 = Convert.ToInt32(drr(ResourceStrings.ect(2145813948)))
                If max = 0 OrElse max = 0 Then
                    str = ResourceStrings.ect(2145804331)
                ElseIf max <= 510 Then
                    str = ResourceStrings.ect(2145804376)
                ElseIf max <= 4000 Then
                    str = ResourceStrings.ect(2145804360)
                Else
                    str = ResourceStrings.ect(2145804331)
                End If
            Case 130
                ' A length of 100 gives the name for 255 and under, while 0 or 300 give the same
                ' name as Case Else.
                Dim max As Int32 = Convert.ToInt32(drr(ResourceStrings.ect(2145813948)))
                If max = 0 OrElse max = 0 Then
                    str = ResourceStrings.ect(2145804408)
                ElseIf max <= 255 Then
                    str = ResourceStrings.ect(2145804395)
                Else
                    str = ResourceStrings.ect(2145804408)
                End If
            Case 131
                str = ResourceStrings.ect(2145804389)
            Case Else
                str = ResourceStrings.ect(2145804408)
        End Select
        Return str
    End Function

    Public Overrides Function GetByDate(ByVal tblName As String) As DataTable
        Try
            ' 查询主键
            Dim data As DataTable = drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Primary_Keys, New Object() {Nothing, Nothing, tblName})
            ' 创建主键表
            Dim table As New DataTable(ResourceStrings.ect(2145804695))
            table.Columns.Add(ResourceStrings.ect(2145871406))
            table.Columns.Add(ResourceStrings.ect(2145819508))
            ' 遍历数据
            Dim row As DataRow
            ' Rows whose key name does not match are skipped, so a table without a matching key
            ' yields an empty two-column table rather than Nothing.
            For Each data_loopVariable As DataRow In data.Rows
                row = data_loopVariable
                ' MS-ACCESS 主键名称是"Primary key"
                If CStr(row(ResourceStrings.ect(2145804679))) = ResourceStrings.ect(2145804721) Then
                    Dim dr As DataRow = table.NewRow
                    dr(ResourceStrings.ect(2145871406)) = row(ResourceStrings.ect(2145871406))
                    dr(ResourceStrings.ect(2145819508)) = row(ResourceStrings.ect(2145819508))
                    table.Rows.Add(dr)
                End If
            Next
            Return table
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetByCategory(ByVal tblName As String) As DataTable
        Try
            ' The table name fills the fifth restriction slot, leaving the index-name and type
            ' slots open, so every index of that table is returned.
            Return drv.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Indexes, New Object() {Nothing, Nothing, Nothing, Nothing, tblName})
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetRecent() As DataTable
        ' Builds three fixed rows without using the connection, so it works before Open; each row
        ' holds the same string in both columns.
        Dim table As New DataTable(ResourceStrings.ect(2145883023))
        table.Columns.Add(ResourceStrings.ect(2145870942))
        table.Columns.Add(ResourceStrings.ect(2145822076))
        Dim dr As DataRow
        dr = table.NewRow
        dr(0) = ResourceStrings.ect(2145870926)
        dr(1) = ResourceStrings.ect(2145870926)
        table.Rows.Add(dr)
        dr = table.NewRow
        dr(0) = ResourceStrings.ect(2145889913)
        dr(1) = ResourceStrings.ect(2145889913)
        table.Rows.Add(dr)
        dr = table.NewRow
        dr(0) = ResourceStrings.ect(2145870975)
        dr(1) = ResourceStrings.ect(2145870975)
        table.Rows.Add(dr)
        Return table
    End Function

    Public Overrides Function GetActive() As DataTable
        ' Passing String.Empty keeps whatever name the query result already carries.
        Return Me.GetByRange(ResourceStrings.ect(2145804710), String.Empty)
    End Function

    Public Overrides Function GetByRange(ByVal cmdText As String, Optional ByVal tblName As String = "") As DataTable
        Dim table As New DataTable
        Try
            ' On success the query result replaces the empty placeholder table; any exception,
            ' including a call before Open, returns Nothing instead.
            table = QueryRunner.GetDataTable(drv, CommandType.Text, cmdText)
            ' The name is set only when one is given, so an empty tblName leaves the result's name
            ' unchanged.
            If tblName <> String.Empty Then table.TableName = tblName
            Return table
        Catch
            Return Nothing
        End Try
    End Function

End Class
