''' <summary>
''' Writes a report from a DataSet to the output stream held by the base ReportGenerator, as lines
''' that join resource strings with values from the connection, the clock and the tables. Callers
''' can set the data set and connection and call the parameterless Generate, or call the overload,
''' which sets both plus the flag and then runs it. Output is a fixed header, then three optional
''' table sections gated by bJC, then further table sections, a column section and a fixed footer.
''' Each table section appears only when its table exists and has at least one row.
''' </summary>
Public NotInheritable Class DataSetReportWriter
    Inherits ReportGenerator

    ''' <summary>
    ''' Every table section reads from this. Generate uses it without a Nothing check, so it must be
    ''' assigned through SetDataSet or the Generate overload first.
    ''' </summary>
    Private _dsTransfer As DataSet
    ''' <summary>
    ''' Gates the first three table sections. Only the Generate overload assigns it, so the
    ''' parameterless Generate uses the last value set, or False if none was set.
    ''' </summary>
    Private bJC As Boolean

    Public Function GetDataSet() As DataSet
        Return _dsTransfer
    End Function

    Public Sub SetDataSet(ByVal dsTransfer As DataSet)
        _dsTransfer = dsTransfer
    End Sub

    Public Overrides Sub Generate()

        ' The writer uses the system default encoding, the same one whose BodyName is written into
        ' the header below, so the declared name matches the bytes. The writer is flushed at the
        ' end but never closed, so _outputStream stays open after Generate returns.
        Dim sw As IO.StreamWriter = New IO.StreamWriter(CType(_outputStream, IO.Stream), Text.Encoding.Default)

        ' HTML Header区段
        sw.WriteLine(ResourceStrings.ect(2145824280))
        sw.WriteLine(ResourceStrings.ect(2145824277))
        sw.WriteLine(ResourceStrings.ect(2145824260) & Text.Encoding.Default.BodyName & ResourceStrings.ect(2145824383))
        sw.WriteLine(ResourceStrings.ect(2145824372) & GetConnection().SettingsVersion() & ResourceStrings.ect(2145824667))
        sw.WriteLine(ResourceStrings.ect(2145824650))
        ' This line and the one at the next _externalStream check are written only when the base
        ' class marks the output as external. One carries a path from LedgerReports and the other
        ' the file name.
        If _externalStream Then
            sw.WriteLine(ResourceStrings.ect(2145815016) & LedgerReports.GetExtractedFilePath(ResourceStrings.ect(2145765865)) & ResourceStrings.ect(2145814810))
        End If
        sw.WriteLine(ResourceStrings.ect(2145824719))
        sw.WriteLine(ResourceStrings.ect(2145824767))
        If _externalStream Then
            sw.WriteLine(ResourceStrings.ect(2145824628) & GetFileName() & ResourceStrings.ect(2145823897))
        End If
        sw.WriteLine(ResourceStrings.ect(2145823882))
        sw.WriteLine(ResourceStrings.ect(2145823925))
        sw.WriteLine(ResourceStrings.ect(2145823945))
        sw.WriteLine(ResourceStrings.ect(2145823755))
        sw.WriteLine(ResourceStrings.ect(2145823785) & GetConnection().SettingsVersion() & ResourceStrings.ect(2145823856))
        sw.WriteLine(ResourceStrings.ect(2145824159))
        sw.WriteLine(ResourceStrings.ect(2145824217))
        sw.WriteLine(ResourceStrings.ect(2145824199))
        sw.WriteLine(ResourceStrings.ect(2145824237))
        sw.WriteLine(ResourceStrings.ect(2145824022))
        sw.WriteLine(ResourceStrings.ect(2145824052) & GetConnection().SettingsVersion() & ResourceStrings.ect(2145814805))
        sw.WriteLine(ResourceStrings.ect(2145824237))
        sw.WriteLine(ResourceStrings.ect(2145824068))
        sw.WriteLine(ResourceStrings.ect(2145824106))
        sw.WriteLine(ResourceStrings.ect(2145814832))

        ' Now is read once so that the date, hour, minute and second all come from the same
        ' moment. Separate calls could straddle a minute boundary.
        Dim dtNow As DateTime = Now
        ' The time parts go through CStr with no zero padding, so 9:05:03 yields the pieces 9, 5
        ' and 3. CStr of the Date part follows the current culture's date format.
        sw.WriteLine(ResourceStrings.ect(2145814822) & CStr(dtNow.Date) _
                     & ResourceStrings.ect(2145816303) & CStr(dtNow.Hour) _
                     & ResourceStrings.ect(2145779059) & CStr(dtNow.Minute) _
                     & ResourceStrings.ect(2145779059) & CStr(dtNow.Second) _
                     & ResourceStrings.ect(2145816090))

        sw.WriteLine(ResourceStrings.ect(2145816127))
        sw.WriteLine(ResourceStrings.ect(2145816500))
        sw.WriteLine(ResourceStrings.ect(2145821809))
        sw.WriteLine(ResourceStrings.ect(2145816539))

        ' Every table section below follows one pattern. It is skipped when the named table is
        ' missing (the DataTableCollection indexer returns Nothing for an unknown name) or has no
        ' rows. Otherwise it writes an opening line with its clause, a fixed line, one line per
        ' row and a closing line.
        If bJC Then
            If GetDataSet().Tables(ResourceStrings.ect(2145825323)) IsNot Nothing AndAlso GetDataSet().Tables(ResourceStrings.ect(2145825323)).Rows.Count > 0 Then
                sw.WriteLine(ResourceStrings.ect(2145816526) & GetPrimaryKeyClause() & ResourceStrings.ect(2145816553))
                sw.WriteLine(ResourceStrings.ect(2145816337))
                For Each dr As DataRow In GetDataSet().Tables(ResourceStrings.ect(2145825323)).Rows
                    ' CStr throws if this column holds DBNull. That aborts Generate after earlier
                    ' lines have already gone into the writer's buffer.
                    Dim sAcc As String = CStr(dr(ResourceStrings.ect(2145871406)))
                    sw.WriteLine(ResourceStrings.ect(2145816382) & FormatPair(sAcc, ResourceStrings.ect(2145779550)) & ResourceStrings.ect(2145824383) & sAcc & ResourceStrings.ect(2145816403))
                Next
                sw.WriteLine(ResourceStrings.ect(2145816387))
            End If

            If GetDataSet().Tables(ResourceStrings.ect(2145824806)) IsNot Nothing AndAlso GetDataSet().Tables(ResourceStrings.ect(2145824806)).Rows.Count > 0 Then
                sw.WriteLine(ResourceStrings.ect(2145816526) & GetIndexClause() & ResourceStrings.ect(2145816425))
                sw.WriteLine(ResourceStrings.ect(2145816337))
                For Each dr As DataRow In GetDataSet().Tables(ResourceStrings.ect(2145824806)).Rows
                    Dim sAcc As String = CStr(dr(ResourceStrings.ect(2145871406)))
                    sw.WriteLine(ResourceStrings.ect(2145816382) & FormatPair(sAcc, ResourceStrings.ect(2145824835)) & ResourceStrings.ect(2145824383) & sAcc & ResourceStrings.ect(2145816403))
                Next
                sw.WriteLine(ResourceStrings.ect(2145816387))
            End If

            If GetDataSet().Tables(ResourceStrings.ect(2145824878)) IsNot Nothing AndAlso GetDataSet().Tables(ResourceStrings.ect(2145824878)).Rows.Count > 0 Then
                sw.WriteLine(ResourceStrings.ect(2145816526) & GetUniqueClause() & ResourceStrings.ect(2145815696))
                sw.WriteLine(ResourceStrings.ect(2145816337))
                For Each dr As DataRow In GetDataSet().Tables(ResourceStrings.ect(2145824878)).Rows
                    ' Unlike the two sections above, this one reads its value from a different
                    ' column, and each section passes its own key to FormatPair.
                    Dim sAcc As String = CStr(dr(ResourceStrings.ect(2145871037)))
                    sw.WriteLine(ResourceStrings.ect(2145816382) & FormatPair(sAcc, ResourceStrings.ect(2145825208)) & ResourceStrings.ect(2145824383) & sAcc & ResourceStrings.ect(2145816403))
                Next
                sw.WriteLine(ResourceStrings.ect(2145816387))
            End If
        End If ' End of If bJC

        ' This section and the later table sections run whatever bJC is. The FormatPair key here
        ' is the same resource id as the table name, as it is in the sequence and identity
        ' sections.
        If GetDataSet().Tables(ResourceStrings.ect(2145883023)) IsNot Nothing AndAlso GetDataSet().Tables(ResourceStrings.ect(2145883023)).Rows.Count > 0 Then
            sw.WriteLine(ResourceStrings.ect(2145816526) & GetForeignKeyClause() & ResourceStrings.ect(2145815735))
            sw.WriteLine(ResourceStrings.ect(2145816337))
            For Each dr As DataRow In GetDataSet().Tables(ResourceStrings.ect(2145883023)).Rows
                Dim sAcc As String = CStr(dr(ResourceStrings.ect(2145870942)))
                sw.WriteLine(ResourceStrings.ect(2145816382) & FormatPair(sAcc, ResourceStrings.ect(2145883023)) & ResourceStrings.ect(2145824383) & sAcc & ResourceStrings.ect(2145816403))
            Next
            sw.WriteLine(ResourceStrings.ect(2145816387))
        End If

        ' The column section has no table behind it and is always written, even when every table
        ' section was skipped.
        sw.WriteLine(ResourceStrings.ect(2145815752))
        sw.WriteLine(ResourceStrings.ect(2145816337))
        sw.WriteLine(ResourceStrings.ect(2145816382) & GetColumnClause() & ResourceStrings.ect(2145815555))
        sw.WriteLine(ResourceStrings.ect(2145816387))

        If GetDataSet().Tables(ResourceStrings.ect(2145882963)) IsNot Nothing AndAlso GetDataSet().Tables(ResourceStrings.ect(2145882963)).Rows.Count > 0 Then
            sw.WriteLine(ResourceStrings.ect(2145816526) & GetSequenceClause() & ResourceStrings.ect(2145815642))
            sw.WriteLine(ResourceStrings.ect(2145816337))
            For Each dr As DataRow In GetDataSet().Tables(ResourceStrings.ect(2145882963)).Rows
                ' Sequence rows supply two values: the code goes to FormatPair and the name is
                ' written as the visible text.
                Dim sCode As String = CStr(dr(ResourceStrings.ect(2145774178)))
                Dim sName As String = CStr(dr(ResourceStrings.ect(2145774702)))
                sw.WriteLine(ResourceStrings.ect(2145816382) & FormatPair(sCode, ResourceStrings.ect(2145882963)) & ResourceStrings.ect(2145824383) & sName & ResourceStrings.ect(2145816403))
            Next
            sw.WriteLine(ResourceStrings.ect(2145816387))
        End If

        If GetDataSet().Tables(ResourceStrings.ect(2145882215)) IsNot Nothing AndAlso GetDataSet().Tables(ResourceStrings.ect(2145882215)).Rows.Count > 0 Then
            sw.WriteLine(ResourceStrings.ect(2145816526) & GetIdentityClause() & ResourceStrings.ect(2145815673))
            sw.WriteLine(ResourceStrings.ect(2145816337))
            For Each dr As DataRow In GetDataSet().Tables(ResourceStrings.ect(2145882215)).Rows
                Dim sCode As String = CStr(dr(ResourceStrings.ect(2145876832)))
                Dim sNote As String = CStr(dr(ResourceStrings.ect(2145815966)))
                ' Identity rows write the code twice, once through FormatPair and once as text,
                ' followed by the note between two further resource strings.
                sw.WriteLine(ResourceStrings.ect(2145816382) & FormatPair(sCode, ResourceStrings.ect(2145882215)) & ResourceStrings.ect(2145824383) & sCode & ResourceStrings.ect(2145815949) & sNote & ResourceStrings.ect(2145815992))
            Next
            sw.WriteLine(ResourceStrings.ect(2145816387))
        End If

        ' The footer is fixed apart from GetFooterClause and AppInfo.ErrorCaption.
        sw.WriteLine(ResourceStrings.ect(2145815975))
        sw.WriteLine(ResourceStrings.ect(2145816337))
        sw.WriteLine(ResourceStrings.ect(2145816382) & GetFooterClause() & ResourceStrings.ect(2145816036))
        sw.WriteLine(ResourceStrings.ect(2145816387))
        sw.WriteLine(ResourceStrings.ect(2145815813))
        sw.WriteLine(ResourceStrings.ect(2145815852))
        sw.WriteLine(ResourceStrings.ect(2145815875))
        sw.WriteLine(ResourceStrings.ect(2145815925) & AppInfo.ErrorCaption & ResourceStrings.ect(2145822383))
        sw.WriteLine(ResourceStrings.ect(2145824237))
        sw.WriteLine(ResourceStrings.ect(2145824068))
        sw.WriteLine(ResourceStrings.ect(2145825080))
        sw.WriteLine(ResourceStrings.ect(2145822301))
        ' The writer is never disposed, so this Flush is what moves the buffered text into
        ' _outputStream. Without it, output still in the buffer would not reach the stream.
        sw.Flush()
    End Sub

    ''' <summary>
    ''' All three inputs are set before Generate runs, because it reads the data set, the flag and,
    ''' through GetConnection, the connection. Calling the parameterless Generate without setting
    ''' them would use whatever state was left earlier.
    ''' </summary>
    Public Overloads Sub Generate(ByVal dsTransfer As DataSet, ByVal connection As ResourceInstaller, ByVal bJC As Boolean)
        SetDataSet(dsTransfer)
        SetConnection(connection)
        Me.bJC = bJC
        Generate()
    End Sub
End Class
