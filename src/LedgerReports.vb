' Brings an OleDb-backed ledger database from its stored schema level up to level 42, one numbered
' step at a time, and declares two report enums. RunUpgradeSteps receives the level by reference
' and tests it against each step in ascending order, so one call runs every step from the starting
' level onward. Each step runs statements looked up through ResourceStrings.ect, then raises the
' level and writes it back before the next test. Some steps instead load a table through an
' OleDbDataAdapter, edit its rows in memory and send them back with an OleDbCommandBuilder.
' Several steps rewrite shared values on AppInfo.CurrentData that later steps read, and they write
' those values to the database in the same step.
Imports System.Data.OleDb

Partial Module LedgerReports

    ''' <summary>
    ''' Where a report definition comes from (ShowReport, ConfigureReportViewer).
    ''' </summary>
    Public Enum ReportSource
        ''' <summary>
        ''' Each member has an explicit value, so its integer stays the same even if members are
        ''' reordered or new ones are inserted. The values run from 0 to 6 with no gaps.
        ''' </summary>
        Embedded = 0
        Url = 1
        新单 = 2
        订货单加数量 = 3
        订货单加数量2 = 4
        physical = 5
        embedded_new = 6
    End Enum

    ''' <summary>
    ''' What OutputReport does with the report.
    ''' </summary>
    Public Enum ReportGroupKind
        ''' <summary>
        ''' The values are fixed explicitly, 0 to 2, so each kind keeps its number whatever order
        ''' the members are listed in.
        ''' </summary>
        Preview = 0
        Print = 1
        Export = 2
    End Enum

    ''' <summary>
    ''' e is both input and output. The caller's variable ends up holding the last level reached,
    ''' and this also holds when an exception stops the run partway.
    ''' </summary>
    Sub RunUpgradeSteps(ByRef e As Integer)
        ' The start level is kept because every step overwrites e. It is used only in the closing
        ' message.
        Dim startLevel As Integer = e

        ' Any exception from any step ends up in the Catch below. Steps that finished have already
        ' written their level, so a later run resumes at the failed step and repeats whichever of
        ' its statements had already run.
        Try

            ' Levels below 4 are not upgraded here. Application.Exit only asks the message loops
            ' to close and then returns, so the Return is what stops the steps below from running.
            If e < 4 Then
                MsgBox(ResourceStrings.ect(2145764184), MsgBoxStyle.Information, AppInfo.AppTitle)
                Application.Exit()
                Return
            End If

            If e = 4 Then
                ' Six names are each placed into the same template together with two fixed strings
                ' and 0, and each result is run as its own statement.
                Dim lcm() As String = {ResourceStrings.ect(2145763459), ResourceStrings.ect(2145763507), ResourceStrings.ect(2145763490), ResourceStrings.ect(2145763538), ResourceStrings.ect(2145763520), ResourceStrings.ect(2145763575)}
                For Each lcj In lcm
                    Dim lct = String.Format(ResourceStrings.ect(2145763559), ResourceStrings.ect(2145763383), lcj, ResourceStrings.ect(2145763421), 0)
                    ExecuteNonQuery(lct)
                Next
                e = 5
                ' Every step ends like this. The level is raised first and then placed between the
                ' same two fixed strings and run, so the stored level only advances after the
                ' step's own statements have succeeded.
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 5 Then
                Dim sql = String.Format(ResourceStrings.ect(2145763719), ResourceStrings.ect(2145763836), ResourceStrings.ect(2145763836))
                ExecuteNonQuery(sql)
                Dim mysql As String = ResourceStrings.ect(2145763821)
                ' Fill opens and closes the connection itself, and the Using block disposes it
                ' once the step's table work is done.
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    ' AddWithKey loads the primary key, which OleDbCommandBuilder needs to build
                    ' the update and delete commands. Without key columns in the select, those Get
                    ' calls throw.
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)

                    sql = ResourceStrings.ect(2145763639)
                    Dim daru = QueryTable(sql)
                    ' For each source row a new row is added. Its first column is fixed at 4, and
                    ' five columns are copied across by name, so the source query must return all
                    ' five of them.
                    For Each row As DataRow In daru.Rows
                        Dim myrow As DataRow = t.NewRow()
                        With myrow
                            .Item(ResourceStrings.ect(2145766126)) = 4
                            .Item(ResourceStrings.ect(2145765909)) = row(ResourceStrings.ect(2145765909))
                            .Item(ResourceStrings.ect(2145777028)) = row(ResourceStrings.ect(2145777028))
                            .Item(ResourceStrings.ect(2145777115)) = row(ResourceStrings.ect(2145777115))
                            .Item(ResourceStrings.ect(2145772192)) = row(ResourceStrings.ect(2145772192))
                            .Item(ResourceStrings.ect(2145772245)) = row(ResourceStrings.ect(2145772245))
                        End With
                        t.Rows.Add(myrow)
                    Next

                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    ' Update sends only changed rows. The copied rows are all Added, so this step
                    ' issues inserts only, and the rows that Fill loaded are not written back.
                    da.Update(t)
                End Using
                e = 6
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 6 Then
                ExecuteNonQuery(ResourceStrings.ect(2145765049))
                ExecuteNonQuery(ResourceStrings.ect(2145765284))
                e = 7
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 7 Then
                ' These statements run in the order listed. If one fails, the earlier ones stay
                ' applied while the level remains 7.
                ExecuteNonQuery(ResourceStrings.ect(2145764491))
                ExecuteNonQuery(ResourceStrings.ect(2145764626))
                ExecuteNonQuery(ResourceStrings.ect(2145764679))
                ExecuteNonQuery(ResourceStrings.ect(2145770164))
                ExecuteNonQuery(ResourceStrings.ect(2145770229))
                ExecuteNonQuery(ResourceStrings.ect(2145770031))
                ExecuteNonQuery(ResourceStrings.ect(2145770080))
                ExecuteNonQuery(ResourceStrings.ect(2145770410))
                ExecuteNonQuery(ResourceStrings.ect(2145770255))

                e = 8
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 8 Then
                ExecuteNonQuery(ResourceStrings.ect(2145769668))
                e = 9
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 9 Then
                ExecuteNonQuery(ResourceStrings.ect(2145769521))
                e = 10
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 10 Then
                ExecuteNonQuery(ResourceStrings.ect(2145769591))
                ExecuteNonQuery(ResourceStrings.ect(2145769906))
                ExecuteNonQuery(ResourceStrings.ect(2145769965))
                ExecuteNonQuery(ResourceStrings.ect(2145769816))
                ExecuteNonQuery(ResourceStrings.ect(2145771150))
                ExecuteNonQuery(ResourceStrings.ect(2145771256))

                e = 11
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 11 Then
                ExecuteNonQuery(ResourceStrings.ect(2145771013))
                ExecuteNonQuery(ResourceStrings.ect(2145770534))
                ExecuteNonQuery(ResourceStrings.ect(2145770937))
                e = 12
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            ' Step 12 does no work other than advancing the level.
            If e = 12 Then

                e = 13
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 13 Then

                ExecuteNonQuery(ResourceStrings.ect(2145770868))

                ' maxDate, parsed from a fixed string, is the ceiling for the end date computed
                ' below. Convert.ToDateTime parses using the current culture.
                Dim maxDate As DateTime = Convert.ToDateTime(ResourceStrings.ect(2145768104))
                ' te2 is the start of the books, built from StartYear and StartMonth joined by two
                ' fixed strings. te3 below is built the same way from the current year and month.
                Dim nowData As DateTime = Convert.ToDateTime(AppInfo.CurrentData.StartYear & ResourceStrings.ect(2145768153) & AppInfo.CurrentData.StartMonth & ResourceStrings.ect(2145768145))
                Dim te2 As Date = nowData.Date

                nowData = Convert.ToDateTime(AppInfo.CurrentData.CurrentYear & ResourceStrings.ect(2145768153) & AppInfo.CurrentData.CurrentMonth & ResourceStrings.ect(2145768145))
                Dim te3 As Date = nowData.Date

                ' The end date is four months on, less one day. For a current value that parses to
                ' the first of March, te3 becomes the first of July and te4 the last day of June.
                te3 = te3.AddMonths(4)
                Dim te4 As Date = te3.AddDays(-1)
                ' If the start is already at or past the ceiling, the window is measured from the
                ' start date instead of the current period, and this branch applies no cap.
                If te2 >= maxDate Then

                    nowData = te2.Date
                    te3 = nowData.AddMonths(4)
                    te4 = te3.AddDays(-1)

                ElseIf te4 > CDate(ResourceStrings.ect(2145768104)) Then
                    ' Otherwise the end date is clipped: an end past the ceiling becomes the
                    ' ceiling, and an earlier end is kept.
                    te4 = CDate(ResourceStrings.ect(2145768104))
                End If

                ' Region holds te4 as a short date string passed through Execute with True.
                ' ToShortDateString follows the current culture, and step 30 reverses this with
                ' False and parses the text back into a date.
                AppInfo.CurrentData.Region = HashUtilities.Execute(te4.ToShortDateString, True, True)
                ExecuteNonQuery(ResourceStrings.ect(2145768143))
                ExecuteNonQuery(ResourceStrings.ect(2145767995) & AppInfo.CurrentData.Region & ResourceStrings.ect(2145768063))

                ExecuteNonQuery(ResourceStrings.ect(2145768052))
                ' SupportUrl is produced the same way, from HDID plus a fixed suffix, and is
                ' written by the statement pair that follows.
                AppInfo.CurrentData.SupportUrl = HashUtilities.Execute(SettingsHelper.GetSettings().HDID & ResourceStrings.ect(2145768363), True, True)
                ExecuteNonQuery(ResourceStrings.ect(2145768355))
                ExecuteNonQuery(ResourceStrings.ect(2145768223) & AppInfo.CurrentData.SupportUrl & ResourceStrings.ect(2145768063))

                e = 14
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 14 Then
                ExecuteNonQuery(ResourceStrings.ect(2145768275))
                e = 15
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 15 Then
                ExecuteNonQuery(ResourceStrings.ect(2145767563))
                e = 16
                ' Theme becomes a new upper-case GUID. It is written in the same statement as the
                ' level, using a different middle string, so both are stored together.
                AppInfo.CurrentData.Theme = Guid.NewGuid.ToString.ToUpper
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145767628) & AppInfo.CurrentData.Theme & ResourceStrings.ect(2145768063))
            End If

            If e = 16 Then
                ExecuteNonQuery(ResourceStrings.ect(2145767648))
                ExecuteNonQuery(ResourceStrings.ect(2145767514))
                ExecuteNonQuery(ResourceStrings.ect(2145767839))
                ExecuteNonQuery(ResourceStrings.ect(2145767893))
                ExecuteNonQuery(ResourceStrings.ect(2145767680))
                ExecuteNonQuery(ResourceStrings.ect(2145767801))
                ExecuteNonQuery(ResourceStrings.ect(2145769141))
                ExecuteNonQuery(ResourceStrings.ect(2145769198))

                e = 17
                ' This level write uses a different closing string from the other steps.
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145768998))
            End If

            If e = 17 Then
                ExecuteNonQuery(ResourceStrings.ect(2145769409))
                e = 18
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 18 Then
                ExecuteNonQuery(ResourceStrings.ect(2145769264))
                e = 19
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 19 Then
                ExecuteNonQuery(ResourceStrings.ect(2145769323))
                ExecuteNonQuery(ResourceStrings.ect(2145768624))

                e = 20
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 20 Then
                ExecuteNonQuery(ResourceStrings.ect(2145768450))
                Dim mysql = ResourceStrings.ect(2145768515)

                ' Fill opens the connection that CreateCommand is bound to. The row count of the
                ' result alone decides which branch runs.
                Using dt As OleDb.OleDbConnection = New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da = dt.CreateCommand()
                    da.CommandText = mysql
                    Dim ada = New OleDb.OleDbDataAdapter(da)
                    Dim b = New DataTable()
                    ada.Fill(b)
                    ' Exactly one row runs the first statement and sets Threads to 2. Zero rows or
                    ' several rows run the other statement and set Threads to 1.
                    If b.Rows.Count = 1 Then
                        ExecuteNonQuery(ResourceStrings.ect(2145768904))
                        AppInfo.CurrentData.Threads = 2
                    Else
                        ExecuteNonQuery(ResourceStrings.ect(2145768715))
                        AppInfo.CurrentData.Threads = 1
                    End If
                End Using
                e = 21
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 21 Then

                ExecuteNonQuery(ResourceStrings.ect(2145768778))
                ExecuteNonQuery(ResourceStrings.ect(2145757851))

                ExecuteNonQuery(ResourceStrings.ect(2145757871))

                e = 22
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 22 Then
                ExecuteNonQuery(ResourceStrings.ect(2145757949))
                e = 23
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 23 Then
                ExecuteNonQuery(ResourceStrings.ect(2145757742))
                e = 24
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 24 Then

                ExecuteNonQuery(ResourceStrings.ect(2145757814))
                e = 25
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 25 Then

                ExecuteNonQuery(ResourceStrings.ect(2145758136))
                ExecuteNonQuery(ResourceStrings.ect(2145758002))
                ExecuteNonQuery(ResourceStrings.ect(2145757332))
                ExecuteNonQuery(ResourceStrings.ect(2145757244))
                ExecuteNonQuery(ResourceStrings.ect(2145757570))
                ExecuteNonQuery(ResourceStrings.ect(2145757695))

                e = 26
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 26 Then
                ExecuteNonQuery(ResourceStrings.ect(2145757486))
                ExecuteNonQuery(ResourceStrings.ect(2145757545))

                e = 27
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 27 Then

                ExecuteNonQuery(ResourceStrings.ect(2145758903))
                ExecuteNonQuery(ResourceStrings.ect(2145758963))
                ExecuteNonQuery(ResourceStrings.ect(2145758779))

                e = 28
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 28 Then

                ExecuteNonQuery(ResourceStrings.ect(2145758825))

                ExecuteNonQuery(ResourceStrings.ect(2145759147))
                ExecuteNonQuery(ResourceStrings.ect(2145759229))
                ExecuteNonQuery(ResourceStrings.ect(2145759021))

                ' The template is filled with one fixed string twice and the numbers 4 and 2. Then
                ' step 5's row copy is repeated from a different source query.
                Dim lcj = String.Format(ResourceStrings.ect(2145758365), ResourceStrings.ect(2145758444), ResourceStrings.ect(2145758444), 4, 2)
                ExecuteNonQuery(lcj)
                Dim mysql As String = ResourceStrings.ect(2145763821)
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)

                    lcj = ResourceStrings.ect(2145758225)
                    Dim daru = QueryTable(lcj)
                    For Each row As DataRow In daru.Rows
                        Dim myrow As DataRow = t.NewRow()
                        With myrow
                            ' This is the same copy as step 5, but the first column is fixed at 5
                            ' instead of 4.
                            .Item(ResourceStrings.ect(2145766126)) = 5
                            .Item(ResourceStrings.ect(2145765909)) = row(ResourceStrings.ect(2145765909))
                            .Item(ResourceStrings.ect(2145777028)) = row(ResourceStrings.ect(2145777028))
                            .Item(ResourceStrings.ect(2145777115)) = row(ResourceStrings.ect(2145777115))
                            .Item(ResourceStrings.ect(2145772192)) = row(ResourceStrings.ect(2145772192))
                            .Item(ResourceStrings.ect(2145772245)) = row(ResourceStrings.ect(2145772245))
                        End With
                        t.Rows.Add(myrow)
                    Next

                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    da.Update(t)
                End Using

                e = 29
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 29 Then
                ExecuteNonQuery(ResourceStrings.ect(2145758619))

                e = 30
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 30 Then
                ' t.Rows(0) throws if the query returns no rows. The exception reaches the Catch,
                ' which exits.
                Dim t As DataTable = QueryTable(ResourceStrings.ect(2145758629))
                Dim row = t.Rows(0)
                AppInfo.CurrentData.Theme = CStr(row(ResourceStrings.ect(2145758719)))
                AppInfo.CurrentData.Region = CStr(row(ResourceStrings.ect(2145758697)))

                Dim maxDate As DateTime = Convert.ToDateTime(AppInfo.CurrentData.StartYear & ResourceStrings.ect(2145768153) & AppInfo.CurrentData.StartMonth & ResourceStrings.ect(2145768145))
                Dim te2 As Date
                Dim te3 As Date
                te2 = maxDate.Date
                ' te3 comes from reversing Region with Execute and False and parsing the whole
                ' text as a date, which fits the single-date form that step 13 stored.
                te3 = Convert.ToDateTime(HashUtilities.Execute(AppInfo.CurrentData.Region, False, True)).Date
                ' Region now holds two dates joined by a fixed separator, each formatted with its
                ' own pattern. The separator sits between the dates here, whereas in the MD5 input
                ' below it follows both dates.
                AppInfo.CurrentData.Region = HashUtilities.Execute(Format(te2, ResourceStrings.ect(2145758482)) & ResourceStrings.ect(2145768363) & Format(te3, ResourceStrings.ect(2145758477)), True, True)
                ' ContactEmail is an MD5 hex over the two dates, Theme and GetKeyPart(2). It must be
                ' recomputed whenever any of them changes, and levels 31 and 35 do so.
                AppInfo.CurrentData.ContactEmail = HashUtilities.Md5Hex(Format(te2, ResourceStrings.ect(2145758482)) & Format(te3, ResourceStrings.ect(2145758477)) & ResourceStrings.ect(2145768363) & AppInfo.CurrentData.Theme & GetKeyPart(2))


                ' Region and ContactEmail are written together in one statement, so the stored
                ' pair stays consistent.
                ExecuteNonQuery(ResourceStrings.ect(2145767995) & AppInfo.CurrentData.Region & ResourceStrings.ect(2145758514) & AppInfo.CurrentData.ContactEmail & ResourceStrings.ect(2145768063))
                ExecuteNonQuery(ResourceStrings.ect(2145758545))
                ExecuteNonQuery(ResourceStrings.ect(2145755786))
                e = 31
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 31 Then

                ' This reloads Theme and Region fresh from the database rather than trusting the
                ' values step 30 left in memory, since a run can start at this step.
                Dim t As DataTable = QueryTable(ResourceStrings.ect(2145758629))
                Dim row = t.Rows(0)
                AppInfo.CurrentData.Theme = CStr(row(ResourceStrings.ect(2145758719)))
                AppInfo.CurrentData.Region = CStr(row(ResourceStrings.ect(2145758697)))

                Dim maxDate As DateTime = Convert.ToDateTime(AppInfo.CurrentData.StartYear & ResourceStrings.ect(2145768153) & AppInfo.CurrentData.StartMonth & ResourceStrings.ect(2145768145))
                Dim te2 As Date
                Dim te3 As Date
                te2 = maxDate.Date
                ' After step 30 the decoded Region has two parts, so it is split on "|" and index
                ' 1 is parsed. A value with no "|" raises an index error that the Catch handles.
                te3 = Convert.ToDateTime(HashUtilities.Execute(AppInfo.CurrentData.Region, False, True).Split("|"c)(1)).Date
                ' te3 is now formatted with the invariant culture, so that date's text no longer
                ' depends on machine settings. te2 still goes through Format, which uses the
                ' current culture.
                AppInfo.CurrentData.Region = HashUtilities.Execute(Format(te2, ResourceStrings.ect(2145758482)) & ResourceStrings.ect(2145768363) & te3.ToString(ResourceStrings.ect(2145758477), Globalization.CultureInfo.InvariantCulture), True, True)
                AppInfo.CurrentData.ContactEmail = HashUtilities.Md5Hex(Format(te2, ResourceStrings.ect(2145758482)) & te3.ToString(ResourceStrings.ect(2145758477), Globalization.CultureInfo.InvariantCulture) & ResourceStrings.ect(2145768363) & AppInfo.CurrentData.Theme & GetKeyPart(2))


                ExecuteNonQuery(ResourceStrings.ect(2145767995) & AppInfo.CurrentData.Region & ResourceStrings.ect(2145758514) & AppInfo.CurrentData.ContactEmail & ResourceStrings.ect(2145768063))
                e = 32
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 32 Then
                ExecuteNonQuery(ResourceStrings.ect(2145755844))
                ExecuteNonQuery(ResourceStrings.ect(2145755660))
                ExecuteNonQuery(ResourceStrings.ect(2145755719))
                ExecuteNonQuery(ResourceStrings.ect(2145756089))
                e = 33
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 33 Then
                ExecuteNonQuery(ResourceStrings.ect(2145756148))
                ExecuteNonQuery(ResourceStrings.ect(2145755938))
                ExecuteNonQuery(ResourceStrings.ect(2145756020))
                ' Steps 33 and 37 both load their table with this same select.
                Dim mysql As String = ResourceStrings.ect(2145755270)
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)


                    ' Each row's column is set to its zero-based position, 0 to n-1, in the order
                    ' Fill returned the rows, so the select's ordering decides the numbering.
                    For i = 0 To t.Rows.Count - 1
                        Dim myrow As DataRow = t.Rows(i)
                        myrow(ResourceStrings.ect(2145755359)) = i
                    Next

                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    da.Update(t)


                End Using
                e = 34
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If


            If e = 34 Then

                ExecuteNonQuery(ResourceStrings.ect(2145755349))
                ExecuteNonQuery(ResourceStrings.ect(2145755167))

                e = 35
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 35 Then

                ' Random.Next excludes its upper bound, so myNum is 1 to 8. The Theme then ends
                ' with a fixed separator and that digit.
                Dim myNum As Integer = New Random().Next(1, 9)
                AppInfo.CurrentData.Theme &= ResourceStrings.ect(2145772170) & myNum

                ExecuteNonQuery(ResourceStrings.ect(2145755173) & AppInfo.CurrentData.Theme & ResourceStrings.ect(2145773768))
                ' te2 is kept as the exact stored text of part 0 instead of being re-parsed.
                ' Together with the invariant te3, this rebuilds the same input layout as step 31,
                ' and ContactEmail must be recomputed because Theme just changed.
                Dim te2 As String = HashUtilities.Execute(AppInfo.CurrentData.Region, False, True).Split("|"c)(0)
                Dim te3 As Date = Convert.ToDateTime(HashUtilities.Execute(AppInfo.CurrentData.Region, False, True).Split("|"c)(1)).Date
                AppInfo.CurrentData.ContactEmail = HashUtilities.Md5Hex(te2 & te3.ToString(ResourceStrings.ect(2145758477), Globalization.CultureInfo.InvariantCulture) & ResourceStrings.ect(2145768363) & AppInfo.CurrentData.Theme & GetKeyPart(2))
                ' Only ContactEmail is written here, since the new Theme was already stored two
                ' lines up.
                ExecuteNonQuery(ResourceStrings.ect(2145755238) & AppInfo.CurrentData.ContactEmail & ResourceStrings.ect(2145768063))

                e = 36
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 36 Then
                ExecuteNonQuery(ResourceStrings.ect(2145755565))

                e = 37
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 37 Then
                ExecuteNonQuery(ResourceStrings.ect(2145755623))

                ' This is the same select as step 33, loaded again because step 34's statements
                ' ran in between.
                Dim mysql As String = ResourceStrings.ect(2145755270)
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)


                    For i = 0 To t.Rows.Count - 1
                        Dim myrow As DataRow = t.Rows(i)
                        ' VB Like wildcard patterns are tested in order and the first match wins.
                        ' A row matching none gets the default at the end, so every row receives a
                        ' value.
                        If myrow(ResourceStrings.ect(2145755483)) Like ResourceStrings.ect(2145755464) Then
                            myrow(ResourceStrings.ect(2145755461)) = ResourceStrings.ect(2145755502)
                        ElseIf myrow(ResourceStrings.ect(2145755483)) Like ResourceStrings.ect(2145756831) Then
                            myrow(ResourceStrings.ect(2145755461)) = ResourceStrings.ect(2145756812)
                        ElseIf myrow(ResourceStrings.ect(2145755483)) Like ResourceStrings.ect(2145756861) Then
                            myrow(ResourceStrings.ect(2145755461)) = ResourceStrings.ect(2145756834)
                        Else
                            myrow(ResourceStrings.ect(2145755461)) = ResourceStrings.ect(2145756883)

                        End If

                    Next

                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    da.Update(t)
                End Using
                e = 38
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 38 Then

                Dim mysql As String = ResourceStrings.ect(2145756864)
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)


                    For i = 0 To t.Rows.Count - 1
                        Dim myrow As DataRow = t.Rows(i)
                        ' The trimmed text of one column is compared against five values, and
                        ' DBNull.ToString gives an empty string. A match sets two or four columns,
                        ' and rows matching none are left unchanged, so Update does not write
                        ' them.
                        If myrow(ResourceStrings.ect(2145776906)).ToString.Trim = ResourceStrings.ect(2145756683) Then
                            myrow(ResourceStrings.ect(2145772230)) = ResourceStrings.ect(2145756730)
                            myrow(ResourceStrings.ect(2145772275)) = ResourceStrings.ect(2145756709)
                        ElseIf myrow(ResourceStrings.ect(2145776906)).ToString.Trim = ResourceStrings.ect(2145756740) Then
                            myrow(ResourceStrings.ect(2145772192)) = ResourceStrings.ect(2145756791)
                            myrow(ResourceStrings.ect(2145772245)) = ResourceStrings.ect(2145757078)
                            myrow(ResourceStrings.ect(2145772230)) = ResourceStrings.ect(2145757105)
                            myrow(ResourceStrings.ect(2145772275)) = ResourceStrings.ect(2145757132)

                        ElseIf myrow(ResourceStrings.ect(2145776906)).ToString.Trim = ResourceStrings.ect(2145756955) Then
                            myrow(ResourceStrings.ect(2145772192)) = ResourceStrings.ect(2145756942)
                            myrow(ResourceStrings.ect(2145772245)) = ResourceStrings.ect(2145756969)
                        ElseIf myrow(ResourceStrings.ect(2145776906)).ToString.Trim = ResourceStrings.ect(2145757000) Then
                            myrow(ResourceStrings.ect(2145772192)) = ResourceStrings.ect(2145757051)
                            myrow(ResourceStrings.ect(2145772245)) = ResourceStrings.ect(2145756314)
                        ElseIf myrow(ResourceStrings.ect(2145776906)).ToString.Trim = ResourceStrings.ect(2145756293) Then
                            myrow(ResourceStrings.ect(2145772230)) = ResourceStrings.ect(2145756330)
                            myrow(ResourceStrings.ect(2145772275)) = ResourceStrings.ect(2145756373)
                        End If
                    Next i

                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    da.Update(t)
                End Using

                e = 39
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If


            If e = 39 Then
                ' Steps 39 and 40 both load the single row returned by this select, and only the
                ' first row is edited.
                Dim mysql As String = ResourceStrings.ect(2145756404)
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)
                    Dim row = t.Rows(0)
                    ' The count column sets how many numbered columns exist. For a count of 3,
                    ' prefix1 to prefix3 are checked and any 0 becomes 2. A count of 0 or less
                    ' skips the loop.
                    For i As Integer = 1 To CInt(row(ResourceStrings.ect(2145756217)))

                        If row(ResourceStrings.ect(2145756201) & i) = 0 Then
                            row(ResourceStrings.ect(2145756201) & i) = 2
                        End If

                    Next i


                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    da.Update(t)
                End Using

                e = 40
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 40 Then
                Dim mysql As String = ResourceStrings.ect(2145756404)
                Using dt As OleDbConnection = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(mysql, dt)
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.MissingMappingAction = MissingMappingAction.Passthrough
                    Dim t As DataTable = New DataTable
                    da.Fill(t)

                    Dim row = t.Rows(0)
                    ' The eight fields are overwritten only when the flag column equals the given
                    ' value. Otherwise the row stays unchanged and Update writes nothing.
                    If row(ResourceStrings.ect(2145756250)) = ResourceStrings.ect(2145756244) Then
                        row(ResourceStrings.ect(2145756225)) = ResourceStrings.ect(2145756275)
                        row(ResourceStrings.ect(2145756270)) = ResourceStrings.ect(2145756568)

                        row(ResourceStrings.ect(2145756567)) = ResourceStrings.ect(2145756550)
                        row(ResourceStrings.ect(2145756605)) = ResourceStrings.ect(2145756591)

                        row(ResourceStrings.ect(2145756634)) = ResourceStrings.ect(2145756630)
                        row(ResourceStrings.ect(2145756621)) = ResourceStrings.ect(2145756665)
                        row(ResourceStrings.ect(2145756660)) = ResourceStrings.ect(2145756646)

                        row(ResourceStrings.ect(2145756445)) = ResourceStrings.ect(2145756428)


                    End If

                    Dim myCb As OleDbCommandBuilder
                    myCb = New OleDbCommandBuilder(da)
                    da.UpdateCommand = myCb.GetUpdateCommand()
                    da.DeleteCommand = myCb.GetDeleteCommand()
                    da.InsertCommand = myCb.GetInsertCommand()

                    da.Update(t)
                End Using
                e = 41
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            If e = 41 Then

                ' Two final statements, after which the level reaches 42, the highest level this
                ' method knows.
                ExecuteNonQuery(ResourceStrings.ect(2145756475))

                ExecuteNonQuery(ResourceStrings.ect(2145756485))
                e = 42
                ExecuteNonQuery(ResourceStrings.ect(2145763404) & e & ResourceStrings.ect(2145763727))
            End If

            ' e is now the final level: 42 for any start from 4 to 42, and unchanged for a start
            ' above 42. This part runs even when no step ran.
            With AppInfo.CurrentData
                .Precision = e
                ' Language is an MD5 over the company name, start year, start month, level and
                ' GetKeyPart(1), so a change to any of these requires recomputing it.
                .Language = HashUtilities.Md5Hex(AppInfo.CurrentData.CompanyName & AppInfo.CurrentData.StartYear & AppInfo.CurrentData.StartMonth & e & GetKeyPart(1))
            End With


            ' This stores the application's revision number and Language in one statement.
            ExecuteNonQuery(ResourceStrings.ect(2145761802) & My.Application.Info.Version.Revision.ToString() & ResourceStrings.ect(2145761870) & AppInfo.CurrentData.Language & ResourceStrings.ect(2145768063))
            ' The message reports the start level and the final level. Equal numbers mean no step
            ' ran.
            MsgBox(ResourceStrings.ect(2145761901) & startLevel & ResourceStrings.ect(2145762192) & e, MsgBoxStyle.Information, AppInfo.AppTitle)

        Catch ex As Exception

            ' Application.Exit returns to this code, so the caller continues after this method
            ' with e holding the last level that was written.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Application.Exit()
        End Try
    End Sub


End Module
