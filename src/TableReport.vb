''' <summary>
''' Writes a report as text lines onto the inherited output stream, mostly fixed strings fetched
''' from ResourceStrings.ect, with the encoding name, connection values and one block per detail row
''' spliced in. Callers load state through the Set methods, or through ExportWithOptions, and then
''' Generate reads it back. Generate reads the detail table through GetTable and calls GetConnection
''' several times, so a connection must be set before it runs. The three extra tables and the master
''' row are only stored and returned by their accessor pairs.
''' </summary>
Public NotInheritable Class TableReport

    Inherits ReportGenerator

    ''' <summary>
    ''' Master row, set and read only through SetRow and GetRow; only the reference is stored, so
    ''' later edits to the row are seen here.
    ''' </summary>
    Private drMaster As DataRow

    ''' <summary>
    ''' Detail table whose rows become the repeated blocks in Generate; it may be Nothing.
    ''' </summary>
    Private dtDetails As DataTable

    ''' <summary>
    ''' Three further tables, each stored and returned by one of the Secondary, Tertiary and
    ''' Quaternary accessor pairs below.
    ''' </summary>
    Private _datatblGoodsList As DataTable
    Private _datatblBankList As DataTable
    Private _datatblMoneyList As DataTable


    Public Sub New()
        MyBase.New()
    End Sub

    Public Function GetRow() As DataRow
        Return Me.drMaster
    End Function

    Public Sub SetRow(ByVal vdr As DataRow)
        Me.drMaster = vdr
    End Sub

    Public Function GetTable() As DataTable
        Return Me.dtDetails
    End Function

    Public Sub SetTable(ByVal vdt As DataTable)
        Me.dtDetails = vdt
    End Sub

    Public Function GetSecondaryTable() As DataTable
        Return Me._datatblGoodsList
    End Function
    Public Sub SetSecondaryTable(ByVal datatblGoodsList As DataTable)
        Me._datatblGoodsList = datatblGoodsList
    End Sub

    Public Function GetTertiaryTable() As DataTable
        Return Me._datatblBankList
    End Function
    Public Sub SetTertiaryTable(ByVal datatblBankList As DataTable)
        Me._datatblBankList = datatblBankList
    End Sub

    Public Function GetQuaternaryTable() As DataTable
        Return Me._datatblMoneyList
    End Function
    Public Sub SetQuaternaryTable(ByVal datatblMoneyList As DataTable)
        Me._datatblMoneyList = datatblMoneyList
    End Sub

    Public Overrides Sub Generate()
        Dim sw As New System.IO.StreamWriter(Me._outputStream, System.Text.Encoding.Default)
        Dim dr As DataRow

        ' Fetched once because it is spliced into two separate lines, at 74 and 91.
        Dim BillsNo As String = ResourceStrings.ect(2145871226)
        sw.WriteLine(ResourceStrings.ect(2145824280))
        sw.WriteLine(ResourceStrings.ect(2145824277))
        sw.WriteLine(ResourceStrings.ect(2145824260) & System.Text.Encoding.Default.BodyName & ResourceStrings.ect(2145824383))
        sw.WriteLine(ResourceStrings.ect(2145824372) & BillsNo & ResourceStrings.ect(2145824667))
        sw.WriteLine(ResourceStrings.ect(2145824650))
        sw.WriteLine(ResourceStrings.ect(2145824719))
        sw.WriteLine(ResourceStrings.ect(2145824767))
        If Me._externalStream Then
            sw.WriteLine(ResourceStrings.ect(2145824628) & Me.GetFileName() & ResourceStrings.ect(2145823897))
        End If
        sw.WriteLine(ResourceStrings.ect(2145823882))
        sw.WriteLine(ResourceStrings.ect(2145823925))
        sw.WriteLine(ResourceStrings.ect(2145823945))
        sw.WriteLine(ResourceStrings.ect(2145823755))
        sw.WriteLine(ResourceStrings.ect(2145823785) & Me.GetConnection().SettingsVersion() & ResourceStrings.ect(2145823856))
        sw.WriteLine(ResourceStrings.ect(2145824159))
        sw.WriteLine(ResourceStrings.ect(2145824217))
        sw.WriteLine(ResourceStrings.ect(2145824199))
        sw.WriteLine(ResourceStrings.ect(2145824237))
        sw.WriteLine(ResourceStrings.ect(2145824022))
        sw.WriteLine(ResourceStrings.ect(2145824052) & BillsNo & ResourceStrings.ect(2145824075))
        sw.WriteLine(ResourceStrings.ect(2145824237))
        sw.WriteLine(ResourceStrings.ect(2145824068))
        sw.WriteLine(ResourceStrings.ect(2145824106))
        sw.WriteLine(ResourceStrings.ect(2145821319))
        sw.WriteLine(ResourceStrings.ect(2145821380))
        ' Three connection values are turned into text with CStr and joined into a single line,
        ' separated by fixed strings.
        sw.WriteLine(ResourceStrings.ect(2145821424) & CStr(Me.GetConnection().SequenceNumber) & ResourceStrings.ect(2145773616) & CStr(Me.GetConnection().Generation) & ResourceStrings.ect(2145772170) & CStr(Me.GetConnection().Attempts) & ResourceStrings.ect(2145673195))
        sw.WriteLine(ResourceStrings.ect(2145821422))
        sw.WriteLine(ResourceStrings.ect(2145821211))
        sw.WriteLine(ResourceStrings.ect(2145821242))
        sw.WriteLine(ResourceStrings.ect(2145821298))
        sw.WriteLine(ResourceStrings.ect(2145821583))
        sw.WriteLine(ResourceStrings.ect(2145821604))
        sw.WriteLine(ResourceStrings.ect(2145821689))
        sw.WriteLine(ResourceStrings.ect(2145821502))
        sw.WriteLine(ResourceStrings.ect(2145821567))
        sw.WriteLine(ResourceStrings.ect(2145820860))
        sw.WriteLine(ResourceStrings.ect(2145820913))
        sw.WriteLine(ResourceStrings.ect(2145821604))
        sw.WriteLine(ResourceStrings.ect(2145820714))
        sw.WriteLine(ResourceStrings.ect(2145820779))

        ' When the table is Nothing or has no rows, the loop is skipped and only the fixed opening
        ' and closing lines are written. Otherwise each row adds 11 lines, from 119 to 129, so a
        ' table of 3 rows adds 33 lines.
        If (Not Me.GetTable() Is Nothing AndAlso Me.GetTable().Rows.Count > 0) Then
            For Each dr In Me.GetTable().Rows
                Dim linkBase As String = Me._sectionTitle
                ' CStr throws if either of these two columns holds DBNull, which ends Generate
                ' partway through with the stream half written.
                Dim itemText As String = CStr(dr(ResourceStrings.ect(2145774702)))
                Dim itemKey As String = CStr(dr(ResourceStrings.ect(2145774178)))

                sw.WriteLine(ResourceStrings.ect(2145821082))
                ' The link text joins the inherited _sectionTitle and the row key as formatted by
                ' FormatPair, followed by the row's item text.
                sw.WriteLine(ResourceStrings.ect(2145821057) & linkBase & ResourceStrings.ect(2145821148) & Me.FormatPair(itemKey, ResourceStrings.ect(2145882963)) & ResourceStrings.ect(2145824383) & itemText & ResourceStrings.ect(2145821124))
                sw.WriteLine(ResourceStrings.ect(2145821172) & dr(ResourceStrings.ect(2145673571)) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & String.Format(ResourceStrings.ect(2145778632), dr(ResourceStrings.ect(2145673564))) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & String.Format(ResourceStrings.ect(2145778632), dr(ResourceStrings.ect(2145673550))) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & String.Format(ResourceStrings.ect(2145778632), dr(ResourceStrings.ect(2145673596))) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & String.Format(ResourceStrings.ect(2145778632), dr(ResourceStrings.ect(2145702684))) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & String.Format(ResourceStrings.ect(2145778632), dr(ResourceStrings.ect(2145702670))) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & dr(ResourceStrings.ect(2145688002)) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820947) & String.Format(ResourceStrings.ect(2145778632), dr(ResourceStrings.ect(2145694176))) & ResourceStrings.ect(2145821159))
                sw.WriteLine(ResourceStrings.ect(2145820779))
            Next
        End If

        sw.WriteLine(ResourceStrings.ect(2145820971))
        sw.WriteLine(ResourceStrings.ect(2145821016))
        ' The inherited WriteHeader writes into the same writer, so its output lands between the
        ' fixed lines written here.
        Me.WriteHeader(sw)
        sw.WriteLine(ResourceStrings.ect(2145821003))
        sw.WriteLine(ResourceStrings.ect(2145821044))
        sw.WriteLine(ResourceStrings.ect(2145821030) & AppInfo.ErrorCaption & ResourceStrings.ect(2145822383))
        sw.WriteLine(ResourceStrings.ect(2145821016))
        sw.WriteLine(ResourceStrings.ect(2145821016))
        sw.WriteLine(ResourceStrings.ect(2145822242))
        sw.WriteLine(ResourceStrings.ect(2145822301))

        ' Flush pushes the buffered text into _outputStream. The writer is not closed here, so the
        ' stream itself is left open.
        sw.Flush()

    End Sub

    ''' <summary>
    ''' Stores the table, the three counts and the connection before calling Generate, because
    ''' Generate reads the table and connection back from this state. The counts go into inherited
    ''' fields.
    ''' </summary>
    Public Sub ExportWithOptions(ByVal table As DataTable, ByVal connection As ResourceInstaller _
                                      , ByVal foreignKeyCount As Integer, ByVal extraCount As Integer, ByVal sequenceCount As Integer)
        Me.SetTable(table)
        Me._foreignKeyCount = foreignKeyCount
        Me._extraCount = extraCount
        Me._sequenceCount = sequenceCount
        Me.SetConnection(connection)
        Me.Generate()
    End Sub

End Class
