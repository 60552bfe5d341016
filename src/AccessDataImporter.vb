''' <summary>
''' Appends accounting-period rows to tables in an OleDb database, one routine per scenario. Each
''' routine loads its target table into a DataTable through an OleDbDataAdapter that carries key
''' schema, adds one new row per record of a source query, then lets an OleDbCommandBuilder generate
''' the commands and calls Update to write them back. AppendNewRecords stamps rows with the period
''' before the current data's period. AppendFilteredRecords copies the rows of the period before a
''' given month and year into that month and year. CopyRecordsForPeriod copies source rows into the
''' current year with month fixed at 12, and each routine opens and disposes its own connection.
''' </summary>
Module AccessDataImporter
    Public Sub AppendNewRecords() '本年某期末建立下一会计期间的所有账套
        Dim _dbp As New RecordCursor(SettingsHelper.GetSettings().accConnectionString)
        Dim _db As New RecordCursor(SettingsHelper.GetSettings().accConnectionString)
        ' Two statements from ResourceStrings run through LedgerReports before zt is read, so
        ' their effects are already in the database when the table is filled.
        LedgerReports.ExecuteNonQuery(ResourceStrings.ect(2145869594))
        LedgerReports.ExecuteNonQuery(ResourceStrings.ect(2145869624))
        Dim tl As System.Data.OleDb.OleDbDataAdapter, sql As String, dt As DataTable, builder As System.Data.OleDb.OleDbCommandBuilder
        sql = "SELECT * FROM zt"
        Dim conn As New System.Data.OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
        Try
            tl = New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            ' AddWithKey loads the primary key into the DataTable; OleDbCommandBuilder needs that
            ' key to build update and delete commands.
            tl.MissingSchemaAction = MissingSchemaAction.AddWithKey  '自增主键自动增1
            tl.MissingMappingAction = MissingMappingAction.Passthrough
            dt = New DataTable '使用DataAdapter.Fill方法填充数据给DataTable
            ' Fill loads every existing row unchanged, so a later Update only inserts the rows
            ' this routine adds, which are in the Added state.
            tl.Fill(dt)
            Dim months, year As Integer
            Dim dr As System.Data.DataRow
            ' With top 1 ordered by inter descending, the cursor holds at most one row, so the
            ' loop below adds at most one record.
            _db.OpenTable("select top 1 sx from zt order by inter desc")
            ' Exit Sub here still runs the Finally block, so the connection is disposed and
            ' nothing is written.
            If _db.GetRowCount = 0 Then Exit Sub
            ' Picks the target period. When StartMonth is 1, the row goes to month 12 of the
            ' previous year; otherwise it takes CurrentMonth minus 1 of the current year, so
            ' CurrentMonth 5 gives yf 4.
            If AppInfo.CurrentData.StartMonth = 1 Then
                year = AppInfo.CurrentData.CurrentYear - 1
                months = 12
            Else
                year = AppInfo.CurrentData.CurrentYear
                months = AppInfo.CurrentData.CurrentMonth - 1
            End If
            Do Until _db.IsPastEnd
                dr = dt.NewRow()
                With dr
                    .Item("nd") = year
                    .Item("yf") = months
                    ' sx comes from the first column of the cursor row, which is the only column
                    ' the query selects.
                    .Item("sx") = _db.GetFieldByIndex(0)
                    .Item("kjsj") = AppInfo.CurrentData.CurrentDate
                    .Item("czjg") = AppInfo.AppVersion
                    dt.Rows.Add(dr)
                End With
                _db.MoveNext()
            Loop
            builder = New System.Data.OleDb.OleDbCommandBuilder(tl)
            tl.UpdateCommand = builder.GetUpdateCommand()
            tl.DeleteCommand = builder.GetDeleteCommand()
            tl.InsertCommand = builder.GetInsertCommand()
            ' Update sends one INSERT per added row; the fetched rows are Unchanged and produce no
            ' commands.
            tl.Update(dt)
            _db = Nothing
        Finally
            conn.Dispose()
        End Try
    End Sub
    Public Sub AppendFilteredRecords(ByVal month As Integer, ByVal year As Integer) '添加指定会计年份的会计期间
        Dim filterSql As String, dr As System.Data.DataRow, tl As System.Data.OleDb.OleDbDataAdapter, builder As System.Data.OleDb.OleDbCommandBuilder, dt As DataTable
        Dim sql As String = "SELECT * FROM zt"
        Dim conn As New System.Data.OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
        Try
            tl = New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            tl.MissingSchemaAction = MissingSchemaAction.AddWithKey  '自增主键自动增1
            tl.MissingMappingAction = MissingMappingAction.Passthrough
            dt = New DataTable
            tl.Fill(dt)
            ' The source period is the one before the target. Month 1 reads rows of the previous
            ' year, with a suffix taken from resources; any other month reads month minus 1 of the
            ' same year, so month 7 reads month 6.
            If month = 1 Then
                filterSql = "SELECT * FROM zt WHERE nd=" & year - 1 & ResourceStrings.ect(2145660731)
            Else
                filterSql = ResourceStrings.ect(2145807613) & month - 1 & ResourceStrings.ect(2145702836) & year & ResourceStrings.ect(2145660731)
            End If
            Dim cursor As New RecordCursor(SettingsHelper.GetSettings().accConnectionString)
            cursor.OpenTable(filterSql)
            ' With no source rows the routine exits before any Update; the Finally block still
            ' disposes the connection.
            If cursor.GetRowCount = 0 Then Exit Sub
            Do Until cursor.IsPastEnd
                dr = dt.NewRow
                With dr
                    ' Each copy takes the target year and month, while the period's status fields
                    ' are carried over from the source row.
                    .Item("nd") = year
                    .Item("yf") = month
                    .Item("sx") = cursor.GetField("sx")
                    .Item("kjsj") = cursor.GetField("kjsj")
                    .Item("sfjs") = cursor.GetField(ResourceStrings.ect(2145694176))
                    .Item("sjjz") = cursor.GetField("sjjz")
                    .Item("sfjz") = cursor.GetField("sfjz")
                    .Item("jzsj") = cursor.GetField("jzsj")
                    .Item("sfjj") = cursor.GetField("sfjj")
                    ' czjg is set to the running AppVersion instead of being copied.
                    .Item("czjg") = AppInfo.AppVersion
                    dt.Rows.Add(dr)
                End With
                cursor.MoveNext()
            Loop
            builder = New System.Data.OleDb.OleDbCommandBuilder(tl)
            tl.UpdateCommand = builder.GetUpdateCommand()
            tl.DeleteCommand = builder.GetDeleteCommand()
            tl.InsertCommand = builder.GetInsertCommand()
            tl.Update(dt)
            cursor = Nothing
        Finally
            conn.Dispose()
        End Try

    End Sub
    Public Sub CopyRecordsForPeriod(ByVal month As Integer, ByVal year As Integer) '复制年初会计期
        Dim filterSql As String, tl As System.Data.OleDb.OleDbDataAdapter, dr As System.Data.DataRow
        Dim builder As System.Data.OleDb.OleDbCommandBuilder, dt As DataTable
        Dim drcs As System.Data.DataRow
        Dim dbcsq As DataTable
        ' Both the target table query and the source filter are built from ResourceStrings, so the
        ' tables involved are set there.
        Dim sql As String = ResourceStrings.ect(2145807394)
        Dim conn As New System.Data.OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
        Try
            tl = New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            tl.MissingSchemaAction = MissingSchemaAction.AddWithKey  '自增主键自动增1
            tl.MissingMappingAction = MissingMappingAction.Passthrough
            dt = New DataTable
            tl.Fill(dt)
            If month = 1 Then
                filterSql = ResourceStrings.ect(2145891416) & year - 1 & ResourceStrings.ect(2145660731)
            Else
                filterSql = ResourceStrings.ect(2145891837) & month - 1 & ResourceStrings.ect(2145894024) & year & ResourceStrings.ect(2145660731)
            End If

            ' QueryTable returns the source rows as a DataTable; when it is empty the loop adds
            ' nothing and Update writes nothing.
            dbcsq = LedgerReports.QueryTable(filterSql)
            For Each drcs In dbcsq.Rows
                dr = dt.NewRow
                With dr
                    ' Every copied row gets the current year and month 12, whatever month and year
                    ' are passed in; those parameters only choose the source period.
                    .Item("nd") = AppInfo.CurrentData.CurrentYear
                    .Item("yf") = 12
                    .Item("sx") = drcs("sx")
                    .Item(ResourceStrings.ect(2145774493)) = drcs(ResourceStrings.ect(2145774493))
                    ' IIf evaluates both branches, and a DBNull source value becomes 1.
                    .Item(ResourceStrings.ect(2145774144)) = IIf(IsDBNull(drcs(ResourceStrings.ect(2145774144))), 1, drcs(ResourceStrings.ect(2145774144)))
                    .Item(ResourceStrings.ect(2145907860)) = drcs(ResourceStrings.ect(2145907860))
                    .Item(ResourceStrings.ect(2145907843)) = drcs(ResourceStrings.ect(2145907843))
                    .Item("kssl") = drcs("kssl")
                    .Item("mrjg") = drcs("mrjg")
                    .Item("csl") = drcs("csl")
                    .Item("csj") = drcs("csj")
                    .Item(ResourceStrings.ect(2145908336)) = drcs(ResourceStrings.ect(2145908336))
                    .Item(ResourceStrings.ect(2145908307)) = drcs(ResourceStrings.ect(2145908307))
                    .Item(ResourceStrings.ect(2145773796)) = drcs(ResourceStrings.ect(2145773796))
                    .Item(ResourceStrings.ect(2145891999)) = drcs(ResourceStrings.ect(2145891999))
                    .Item("sfjs") = drcs(ResourceStrings.ect(2145694176))
                    ' The source column key here and on the next line differs from the target key,
                    ' so values move between differently keyed columns.
                    .Item(ResourceStrings.ect(2145763459)) = drcs(ResourceStrings.ect(2145763575))
                    .Item(ResourceStrings.ect(2145892021)) = drcs(ResourceStrings.ect(2145892025))
                    dt.Rows.Add(dr)
                End With
            Next
            builder = New System.Data.OleDb.OleDbCommandBuilder(tl)
            tl.UpdateCommand = builder.GetUpdateCommand()
            tl.DeleteCommand = builder.GetDeleteCommand()
            tl.InsertCommand = builder.GetInsertCommand()
            tl.Update(dt)
            dbcsq = Nothing
        Finally
            ' Disposing closes the connection on normal completion, early exit or exception.
            conn.Dispose()
        End Try
    End Sub
End Module
