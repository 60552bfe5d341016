Imports System.Linq.Expressions

Partial Module LedgerReports

    Public Function LoadPeriodTable(ByVal reportYear As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal includeAll As Boolean) As DataTable

        Dim period As New AppInfo.PreviousPeriod(reportYear)

        Dim result As New DataTable
        Dim openingYear As Long

        If period.Month <> 12 Then
            openingYear = period.Year - 1
        Else
            openingYear = period.Year
        End If

        If Not result.Columns.Contains(openingYear & ResourceStrings.ect(2145686105)) Then
            result.Columns.Add(openingYear & ResourceStrings.ect(2145686105), Type.GetType(ResourceStrings.ect(2145760543)))
        End If

        For month As Long = 1 To toMonth
            If Not result.Columns.Contains(reportYear & month.ToString.PadLeft(2, "0")) Then
                result.Columns.Add(reportYear & month.ToString.PadLeft(2, "0"), Type.GetType(ResourceStrings.ect(2145760543)))
            End If
        Next

        Dim queryResult As New DataTable

        Dim sql As String

        sql = ResourceStrings.ect(2145686102) & period.Month & ResourceStrings.ect(2145685755) & period.Year & ResourceStrings.ect(2145685535) & reportYear & toMonth.ToString.PadLeft(2, "0") & ResourceStrings.ect(2145685859) & period.Year & period.Month.ToString.PadLeft(2, "0") & ResourceStrings.ect(2145687203)
        queryResult = QueryTable(sql)


        result.Merge(queryResult, True, MissingSchemaAction.Add)


        For Each row As DataRow In result.Rows
            Dim runningTotal As Decimal = 0
            For Each column As DataColumn In result.Columns
                Select Case column.ColumnName
                    Case ResourceStrings.ect(2145762679), ResourceStrings.ect(2145774178)
                        Continue For
                End Select
                runningTotal += IIf(IsDBNull(row(column.ColumnName)), 0, row(column.ColumnName))
                row(column.ColumnName) = runningTotal
            Next
            If Not IsDBNull(row(ResourceStrings.ect(2145762679))) Then

                AccumulateRowTotals(row(ResourceStrings.ect(2145762679)), result)
            End If
        Next

        If period.Month <> 12 Then
            sql = ResourceStrings.ect(2145687310) & openingYear & ResourceStrings.ect(2145686775) & period.Month & ResourceStrings.ect(2145685755) & period.Year & ResourceStrings.ect(2145686925) & period.Year - 1 & ResourceStrings.ect(2145686960)
            Dim openingTable As DataTable = QueryTable(sql)

            Dim openingBalances As New Hashtable
            For Each openingRow As DataRow In openingTable.Rows
                openingBalances.Add(openingRow(ResourceStrings.ect(2145774178)), openingRow(openingYear & ResourceStrings.ect(2145686105)))
            Next

            For Each resultRow As DataRow In result.Rows
                resultRow(openingYear & ResourceStrings.ect(2145686105)) = IIf(openingBalances.Contains(resultRow(ResourceStrings.ect(2145774178))), openingBalances(resultRow(ResourceStrings.ect(2145774178))), 0)
            Next
        End If

        LoadPeriodTable = result


    End Function

    Private Sub AccumulateRowTotals(ByVal parentCode As String, ByRef table As DataTable)
        Dim valueCount As Short = table.Columns.Count - 2
        Dim totals(valueCount - 1) As Decimal


        For Each row As DataRow In table.Rows
            If Not IsDBNull(row(ResourceStrings.ect(2145762679))) AndAlso row(ResourceStrings.ect(2145762679)) = parentCode Then

                Dim index As Short = 0
                For Each column As DataColumn In table.Columns
                    Select Case column.ColumnName
                        Case ResourceStrings.ect(2145762679), ResourceStrings.ect(2145774178)
                            Continue For
                    End Select


                    totals(index) += IIf(IsDBNull(row(column.ColumnName)), 0, row(column.ColumnName))
                    index += 1
                Next
            End If
        Next
        For Each target As DataRow In table.Rows
            If target(ResourceStrings.ect(2145774178)) = parentCode Then

                Dim targetIndex As Short = 0
                For Each targetColumn As DataColumn In table.Columns
                    Select Case targetColumn.ColumnName
                        Case ResourceStrings.ect(2145762679), ResourceStrings.ect(2145774178)
                            Continue For
                    End Select
                    target(targetColumn.ColumnName) = totals(targetIndex)
                    targetIndex += 1
                Next

                If Not IsDBNull(target(ResourceStrings.ect(2145762679))) Then
                    AccumulateRowTotals(target(ResourceStrings.ect(2145762679)), table)
                End If
                Exit For
            End If
        Next

    End Sub
    Public Function BuildLagTable(ByVal reportYear As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal includeAll As Boolean) As DataTable
        Dim period As New AppInfo.PreviousPeriod(AppInfo.CurrentData.StartYear)
        Dim blankTable As New DataTable
        Dim result As DataTable


        Dim sql As String

        sql = ResourceStrings.ect(2145687026) & period.Month & ResourceStrings.ect(2145685755) & period.Year & ResourceStrings.ect(2145675781) & reportYear & toMonth.ToString.PadLeft(2, "0") & ResourceStrings.ect(2145676123)
        Dim balances As Hashtable
        Dim source As DataTable = QueryTable(sql)
        result = source.Clone

        For yearValue As Long = period.Year - 1 To reportYear
            If Not result.Columns.Contains(yearValue) Then
                result.Columns.Add(yearValue, Type.GetType(ResourceStrings.ect(2145760543)))
            End If
        Next


        result.Merge(source, True, MissingSchemaAction.Add)

        sql = ResourceStrings.ect(2145675679) & period.Year - 1 & ResourceStrings.ect(2145675647) & period.Month & ResourceStrings.ect(2145702836) & period.Year & ResourceStrings.ect(2145676817) & period.Year - 1 & ResourceStrings.ect(2145676881)
        Dim previousTable As DataTable = QueryTable(sql)

        balances = New Hashtable
        For Each previousRow As DataRow In previousTable.Rows
            balances.Add(previousRow(ResourceStrings.ect(2145774178)), previousRow(CStr(period.Year - 1)))
        Next
        For Each resultRow As DataRow In result.Rows
            resultRow(CStr(period.Year - 1)) = IIf(balances.Contains(resultRow(ResourceStrings.ect(2145774178))), balances(resultRow(ResourceStrings.ect(2145774178))), 0)
        Next


        BuildLagTable = result
    End Function
    Private Function BuildMemberInitSelector(Of T, TValue)(ByVal memberList As String) As Expression(Of Func(Of T, TValue))
        Dim parameter As ParameterExpression
        parameter = Expression.Parameter(GetType(T), ResourceStrings.ect(2145677194))
        Dim newExpression As NewExpression = Expression.[New](GetType(T))
        Dim names() As String = memberList.Split(","c)
        Dim trimmedNames = From name As String In names Select name.Trim

        Dim bindings = From memberName As String In trimmedNames Select Expression.Bind(newExpression.Type.GetMember(memberName).First, Expression.Property(parameter, memberName))
        Dim memberInit As MemberInitExpression = Expression.MemberInit(newExpression, bindings)

        BuildMemberInitSelector = Expression.Lambda(Of Func(Of T, TValue))(memberInit, parameter)
    End Function
    Public Function CreateProjection(Of T)(ByVal memberList As String) As Func(Of T, T)

        Dim str() As String
        If memberList = String.Empty Then
            str = (From p As System.Reflection.PropertyInfo In GetType(T).GetProperties
            Select p.Name).ToArray
        Else
            str = memberList.Split(","c)
        End If

        Dim parameter As ParameterExpression
        parameter = Expression.Parameter(GetType(T), ResourceStrings.ect(2145677194))

        Dim newExpression As NewExpression = Expression.[New](GetType(T))
        Dim trimmedNames = From name In str Select name.Trim

        Dim bindings = From memberName In trimmedNames Select Expression.Bind(newExpression.Type.GetMember(memberName).First, Expression.Property(parameter, memberName))

        Dim memberInit As MemberInitExpression = Expression.MemberInit(newExpression, bindings)

        Dim lambda As Expression(Of Func(Of T, T)) = Expression.Lambda(Of Func(Of T, T))(memberInit, parameter)

        Dim fx As Func(Of T, T) = lambda.Compile

        CreateProjection = fx

    End Function

    Private Function CreatePropertyAccessor(Of T, TValue)(ByVal memberName As String) As Expression(Of Func(Of T, TValue))

        Dim parameter = Expression.Parameter(GetType(T), ResourceStrings.ect(2145695581))
        Dim member As MemberExpression = Expression.PropertyOrField(parameter, memberName)

        CreatePropertyAccessor = Expression.Lambda(Of Func(Of T, TValue))(member, parameter)

    End Function

    Public Function LoadAccountBalances(ByVal reportDate As Date, ByVal accountCode As String, ByVal allEntries As Boolean) As DataTable
        Dim reportYear As Integer
        reportYear = reportDate.Year
        If accountCode IsNot Nothing Then accountCode = accountCode.Replace("'", "''")

        Dim sql As String
        Dim startDate As Date
        Dim isPositive As Boolean
        Dim openingBalance As Decimal
        Dim isClosingPositive As Boolean
        Dim increase As Decimal
        Dim decrease As Decimal
        Dim closingBalance As Decimal

        If reportYear = AppInfo.CurrentData.StartYear Then
            If AppInfo.CurrentData.StartMonth = 1 Then
                If allEntries Then
                    sql = ResourceStrings.ect(2145677186) & Convert.ToDateTime(reportYear & ResourceStrings.ect(2145676480)).Date & ResourceStrings.ect(2145676543) & reportDate & ResourceStrings.ect(2145676307) & accountCode & ResourceStrings.ect(2145676343) & reportYear - 1 & ResourceStrings.ect(2145673870)

                Else
                    sql = ResourceStrings.ect(2145677186) & Convert.ToDateTime(reportYear & ResourceStrings.ect(2145676480)).Date & ResourceStrings.ect(2145676543) & reportDate & ResourceStrings.ect(2145673775) & (Not allEntries) & ResourceStrings.ect(2145673795) & accountCode & ResourceStrings.ect(2145676343) & reportYear - 1 & ResourceStrings.ect(2145673870)
                End If
            Else
                If allEntries Then
                    sql = ResourceStrings.ect(2145673830) & Convert.ToDateTime(reportYear & ResourceStrings.ect(2145768153) & AppInfo.CurrentData.StartMonth & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145676543) & reportDate & ResourceStrings.ect(2145676307) & accountCode & ResourceStrings.ect(2145673451) & AppInfo.CurrentData.StartMonth - 1 & ResourceStrings.ect(2145702836) & reportYear & ResourceStrings.ect(2145673870)
                Else
                    sql = ResourceStrings.ect(2145673830) & Convert.ToDateTime(reportYear & ResourceStrings.ect(2145768153) & AppInfo.CurrentData.StartMonth & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145676543) & reportDate & ResourceStrings.ect(2145673775) & (Not allEntries) & ResourceStrings.ect(2145673795) & accountCode & ResourceStrings.ect(2145673451) & AppInfo.CurrentData.StartMonth - 1 & ResourceStrings.ect(2145702836) & reportYear & ResourceStrings.ect(2145673870)
                End If
            End If

        Else
            If allEntries Then
                sql = ResourceStrings.ect(2145677186) & Convert.ToDateTime(reportYear & ResourceStrings.ect(2145676480)).Date & ResourceStrings.ect(2145676543) & reportDate & ResourceStrings.ect(2145676307) & accountCode & ResourceStrings.ect(2145676343) & reportYear - 1 & ResourceStrings.ect(2145673870)

            Else
                sql = ResourceStrings.ect(2145677186) & Convert.ToDateTime(reportYear & ResourceStrings.ect(2145676480)).Date & ResourceStrings.ect(2145676543) & reportDate & ResourceStrings.ect(2145673775) & (Not allEntries) & ResourceStrings.ect(2145673795) & accountCode & ResourceStrings.ect(2145676343) & reportYear - 1 & ResourceStrings.ect(2145673870)
            End If
        End If

        Dim table As DataTable
        table = QueryTable(sql)

        For Each row As DataRow In table.Rows
            openingBalance = IIf(IsDBNull(row(ResourceStrings.ect(2145673564))), 0, row(ResourceStrings.ect(2145673564)))

            increase = IIf(IsDBNull(row(ResourceStrings.ect(2145673550))), 0, row(ResourceStrings.ect(2145673550)))

            decrease = IIf(IsDBNull(row(ResourceStrings.ect(2145673596))), 0, row(ResourceStrings.ect(2145673596)))

            closingBalance = openingBalance + increase - decrease
            Select Case openingBalance
                Case Is > 0
                    row(ResourceStrings.ect(2145673571)) = ResourceStrings.ect(2145773893)
                    row(ResourceStrings.ect(2145673564)) = openingBalance

                Case Is < 0
                    row(ResourceStrings.ect(2145673571)) = ResourceStrings.ect(2145773866)
                    row(ResourceStrings.ect(2145673564)) = Math.Abs(openingBalance)
                Case 0

                    row(ResourceStrings.ect(2145673564)) = openingBalance

                    row(ResourceStrings.ect(2145673571)) = ResourceStrings.ect(2145702713)
            End Select

            Select Case closingBalance
                Case Is > 0
                    row(ResourceStrings.ect(2145688002)) = ResourceStrings.ect(2145773893)
                    row(ResourceStrings.ect(2145694176)) = closingBalance

                Case Is < 0
                    row(ResourceStrings.ect(2145688002)) = ResourceStrings.ect(2145773866)
                    row(ResourceStrings.ect(2145694176)) = Math.Abs(closingBalance)
                Case 0

                    row(ResourceStrings.ect(2145694176)) = closingBalance

                    row(ResourceStrings.ect(2145688002)) = ResourceStrings.ect(2145702713)
            End Select

            If Not IsDBNull(row(ResourceStrings.ect(2145762679))) Then
                AccumulateBalances(row(ResourceStrings.ect(2145762679)), table)

            End If
        Next

        LoadAccountBalances = table

    End Function
End Module
