' Writes a text report for one account to _outputStream using the system default ANSI encoding.
' First comes a header carrying the account name, the encoding name and the connection's settings
' version, then the default currency and one block per transaction row. After those come the
' account's note, the optional key, index and unique clauses, and a footer with the application
' title. Initialize stores every input through the setters and then calls Generate straight away,
' so all inputs are in place before anything is written.
Imports System.IO

Public NotInheritable Class ReportWriter6
    Inherits ReportGenerator

    ''' <summary>
    ''' The account row supplies header and footer values, and the table supplies one block per row;
    ''' both are read only through GetRow and GetTable.
    ''' </summary>
    Private _withFile_Account As DataRow
    Private _withFile_Transactions As DataTable

    Public Function GetRow() As DataRow
        Return _withFile_Account
    End Function

    Public Sub SetRow(ByVal value As DataRow)
        _withFile_Account = value
    End Sub

    Public Function GetTable() As DataTable
        Return _withFile_Transactions
    End Function

    Public Sub SetTable(ByVal value As DataTable)
        _withFile_Transactions = value
    End Sub

    Public Overrides Sub Generate()
        ' The writer is flushed at the end but never closed, which leaves _outputStream open.
        Dim tsw As New StreamWriter(_outputStream, System.Text.Encoding.Default)

        Dim defaultCurrencyName As String = String.Empty
        Dim currentAccountName As String

        ' A DBNull or empty currency name falls back to this resource value, the same fallback
        ' used per row for currency and status.
        If GetRow().Item(ResourceStrings.GetString(2145774390)) Is DBNull.Value OrElse CStr(GetRow().Item(ResourceStrings.GetString(2145774390))).Length = 0 Then
            defaultCurrencyName = ResourceStrings.GetString(2145827361)
        Else
            defaultCurrencyName = CStr(GetRow().Item(ResourceStrings.GetString(2145774390)))
        End If

        ' CStr on DBNull throws, so the account name column must hold a value.
        currentAccountName = CStr(GetRow().Item(ResourceStrings.GetString(2145818015)))

        tsw.WriteLine(ResourceStrings.GetString(2145824280))
        tsw.WriteLine(ResourceStrings.GetString(2145824277))
        ' The header names Encoding.Default's BodyName, so the declared charset matches the bytes
        ' this writer produces.
        tsw.WriteLine(ResourceStrings.GetString(2145824260) & System.Text.Encoding.Default.BodyName & ResourceStrings.GetString(2145824383))
        tsw.WriteLine(ResourceStrings.GetString(2145824372) & currentAccountName & ResourceStrings.GetString(2145824667))
        tsw.WriteLine(ResourceStrings.GetString(2145824650))
        tsw.WriteLine(ResourceStrings.GetString(2145824719))
        tsw.WriteLine(ResourceStrings.GetString(2145824767))
        tsw.WriteLine(ResourceStrings.GetString(2145823882))
        tsw.WriteLine(ResourceStrings.GetString(2145823925))
        tsw.WriteLine(ResourceStrings.GetString(2145823945))
        tsw.WriteLine(ResourceStrings.GetString(2145823755))
        ' GetConnection returns the object passed to SetConnection in Initialize.
        tsw.WriteLine(ResourceStrings.GetString(2145823785) & GetConnection().SettingsVersion() & ResourceStrings.GetString(2145823856))
        tsw.WriteLine(ResourceStrings.GetString(2145824159))
        tsw.WriteLine(ResourceStrings.GetString(2145824217))
        tsw.WriteLine(ResourceStrings.GetString(2145824199))
        tsw.WriteLine(ResourceStrings.GetString(2145824237))
        tsw.WriteLine(ResourceStrings.GetString(2145824022))
        tsw.WriteLine(ResourceStrings.GetString(2145824052) & currentAccountName & ResourceStrings.GetString(2145817996))
        tsw.WriteLine(ResourceStrings.GetString(2145824237))
        tsw.WriteLine(ResourceStrings.GetString(2145824068))
        tsw.WriteLine(ResourceStrings.GetString(2145824106))
        tsw.WriteLine(ResourceStrings.GetString(2145813670))
        tsw.WriteLine(ResourceStrings.GetString(2145821380))
        tsw.WriteLine(ResourceStrings.GetString(2145821424) & defaultCurrencyName)
        tsw.WriteLine(ResourceStrings.GetString(2145821422))

        ' With an empty table, the transaction section is skipped entirely, along with its opening
        ' lines and the closing lines after the loop.
        If GetTable().Rows.Count > 0 Then

            tsw.WriteLine(ResourceStrings.GetString(2145819418))
            tsw.WriteLine(ResourceStrings.GetString(2145821211))
            tsw.WriteLine(ResourceStrings.GetString(2145821242))
            tsw.WriteLine(ResourceStrings.GetString(2145821298))
            tsw.WriteLine(ResourceStrings.GetString(2145813506))
            tsw.WriteLine(ResourceStrings.GetString(2145813546))
            tsw.WriteLine(ResourceStrings.GetString(2145819442))
            tsw.WriteLine(ResourceStrings.GetString(2145813631))
            tsw.WriteLine(ResourceStrings.GetString(2145820779))

            For Each r As DataRow In GetTable().Rows
                Dim ItemID As String
                Dim ContacterName As String
                Dim CurrencyName As String
                Dim Status As String

                ' CStr on DBNull throws, so every row needs an item ID.
                ItemID = CStr(r(ResourceStrings.GetString(2145819508)))

                ContacterName = String.Empty
                ' With no second contact column, the name is written alone.
                If r(ResourceStrings.GetString(2145813948)) Is DBNull.Value Then
                    ContacterName = CStr(r(ResourceStrings.GetString(2145813983)))
                Else
                    Select Case CStr(r(ResourceStrings.GetString(2145813983))).ToLower
                        ' These three names, compared in lower case, are also written alone; any
                        ' other name gets the second column appended between a separator and a
                        ' closing string.
                        Case ResourceStrings.GetString(2145813967), ResourceStrings.GetString(2145698374), ResourceStrings.GetString(2145698038)
                            ContacterName = CStr(r(ResourceStrings.GetString(2145813983)))
                        Case Else
                            ContacterName = CStr(r(ResourceStrings.GetString(2145813983))) & ResourceStrings.GetString(2145667047) & CStr(r(ResourceStrings.GetString(2145813948))) & ResourceStrings.GetString(2145766860)
                    End Select
                End If

                ' Only one lower-cased currency value maps to its own label; every other value,
                ' the row's actual currency included, becomes the fallback name.
                CurrencyName = CStr(IIf(CStr(r(ResourceStrings.GetString(2145818773))).ToLower = ResourceStrings.GetString(2145818811), ResourceStrings.GetString(2145818821), ResourceStrings.GetString(2145827361)))

                ' A DBNull status is written as the fallback name.
                Status = CStr(IIf(r(ResourceStrings.GetString(2145813655)) Is DBNull.Value, ResourceStrings.GetString(2145827361), r(ResourceStrings.GetString(2145813655))))

                tsw.WriteLine(ResourceStrings.GetString(2145821082))
                ' _sectionTitle comes from the base ReportGenerator.
                tsw.WriteLine(ResourceStrings.GetString(2145822055) & _sectionTitle & ResourceStrings.GetString(2145818045) & ItemID & ResourceStrings.GetString(2145826910))
                tsw.WriteLine(ResourceStrings.GetString(2145826080) & ContacterName & ResourceStrings.GetString(2145821159))
                tsw.WriteLine(ResourceStrings.GetString(2145813824) & CurrencyName & ResourceStrings.GetString(2145821159))
                tsw.WriteLine(ResourceStrings.GetString(2145821172) & Status & ResourceStrings.GetString(2145821159))
                tsw.WriteLine(ResourceStrings.GetString(2145820779))

            Next

            tsw.WriteLine(ResourceStrings.GetString(2145820971))
            tsw.WriteLine(ResourceStrings.GetString(2145821016))
        End If

        tsw.WriteLine(ResourceStrings.GetString(2145819285))
        tsw.WriteLine(ResourceStrings.GetString(2145819298))
        ' A DBNull note becomes empty. Only Environment.NewLine sequences are replaced, so a bare
        ' line feed inside the note passes through unchanged.
        tsw.WriteLine(ResourceStrings.GetString(2145819344) & CStr(IIf(GetRow().Item(ResourceStrings.GetString(2145818019)) Is DBNull.Value, String.Empty, GetRow().Item(ResourceStrings.GetString(2145818019)))).Replace(Environment.NewLine, ResourceStrings.GetString(2145819371)))
        tsw.WriteLine(ResourceStrings.GetString(2145819366))
        tsw.WriteLine(ResourceStrings.GetString(2145822484))
        tsw.WriteLine(ResourceStrings.GetString(2145821380))

        ' Counts 1,1,0 write the primary key clause, a separator and the index clause; counts
        ' 1,0,1 write the key clause, a separator and the unique clause.
        If GetPrimaryKeyCount() > 0 Then
            tsw.WriteLine(ResourceStrings.GetString(2145822511) & GetPrimaryKeyClause() & ResourceStrings.GetString(2145822559))
            If GetIndexCount() > 0 Then
                tsw.WriteLine(ResourceStrings.GetString(2145822530))
            End If
        End If

        If GetIndexCount() > 0 Then
            tsw.WriteLine(ResourceStrings.GetString(2145822511) & GetIndexClause() & ResourceStrings.GetString(2145822584))
        End If

        If GetUniqueCount() > 0 Then
            ' This separator is written whenever unique clauses exist, so with counts 0,0,1 it
            ' comes first, before the unique clause.
            tsw.WriteLine(ResourceStrings.GetString(2145822530))
            tsw.WriteLine(ResourceStrings.GetString(2145822511) & GetUniqueClause() & ResourceStrings.GetString(2145819146))
        End If

        tsw.WriteLine(ResourceStrings.GetString(2145821888))
        tsw.WriteLine(ResourceStrings.GetString(2145821003))
        tsw.WriteLine(ResourceStrings.GetString(2145821044))
        tsw.WriteLine(ResourceStrings.GetString(2145821030) & AppInfo.AppTitle & ResourceStrings.GetString(2145822383))
        tsw.WriteLine(ResourceStrings.GetString(2145821016))
        tsw.WriteLine(ResourceStrings.GetString(2145821016))
        tsw.WriteLine(ResourceStrings.GetString(2145822242))
        tsw.WriteLine(ResourceStrings.GetString(2145822301))

        ' Flush pushes the buffered text into _outputStream; without it, text could stay in the
        ' writer's buffer.
        tsw.Flush()
    End Sub

    ''' <summary>
    ''' Calling Initialize also writes the whole report, so _outputStream must be ready before the
    ''' call.
    ''' </summary>
    Public Sub Initialize(ByVal row As DataRow, ByVal table As DataTable, ByVal connection As ResourceInstaller, ByVal primaryKeyCount As Integer, ByVal indexCount As Integer, ByVal uniqueCount As Integer)
        SetRow(row)
        SetTable(table)
        SetConnection(connection)
        SetPrimaryKeyCount(primaryKeyCount)
        SetIndexCount(indexCount)
        SetUniqueCount(uniqueCount)
        Generate()
    End Sub

End Class
