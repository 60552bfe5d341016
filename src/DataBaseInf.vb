' Manages the program's shared OLE DB connection and creates new account-set database files.
' GetSQLConnect makes sure mbean_Conn exists and hands it to gfs_SQLConnect, which reads
' Setting.xml from the application's base folder through gfb_Read_SettingXML, builds the
' connection string from the stored provider text and password, and opens the connection if it is
' not already usable. Disconnect, also reached through gfs_Close, closes the connection and sets
' it to Nothing, so the next GetSQLConnect builds a fresh one. CreateAccountSet works on its own
' connection to the new file.
Imports System.Data.OleDb
Imports System.Data
Imports System.Xml


Module DataBaseInf
    Public mbean_Conn As OleDbConnection = New OleDbConnection  ' 数据库连接 
    Public mbean_Trans As OleDbTransaction
    Dim _strBasProvider As String
    Dim _strBasPoster As String
    Dim _DatabaseConnectionLine As String

    Public g_strDsn As String   ' 数据库名称。
    Public Function GetSQLConnect(Optional ByVal _Prefer As Boolean = True) As Boolean
        ' Rebuilds the shared connection after Disconnect has cleared it, so callers can connect
        ' again after closing.
        If mbean_Conn Is Nothing Then
            mbean_Conn = New OleDbConnection
        End If

        GetSQLConnect = gfs_SQLConnect(mbean_Conn, _Prefer)

    End Function
    Public Function GetSQLConnectANeW(Optional ByVal _Prefer As Boolean = True) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Creates an account-set database at path (an existing file there is replaced) with the
    ''' program's tables (AccountSetSchema), its row of table 31 (named after the file, starting
    ''' this month, as SetupWizardForm starts) and its administrator (password "FFO", as
    ''' AccountManagerForm knows him; level 14 of the payment accounts it lists him with).
    ''' </summary>
    Public Sub CreateAccountSet(ByVal path As String)
        ' Writes an empty file at path, replacing any existing one, before the Jet provider opens
        ' it.
        IO.File.WriteAllBytes(path, New Byte() {})
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path)
            con.Open()
            AccountSetSchema.CreateTables(con)
            ' OLE DB commands bind ? placeholders by position, not by name, so the four
            ' AddWithValue calls must stay in the column order wrp, biy, bdc, bhr.
            Using cmd As New OleDbCommand("INSERT INTO [" & New TempAccDataSet.USysInformationDataTable().TableName & "] (wrp, biy, bdc, bhr) VALUES (?, ?, ?, ?)", con)
                cmd.Parameters.AddWithValue("wrp", IO.Path.GetFileNameWithoutExtension(path))
                ' biy and bdc both take the current year and bhr the month; a set created in March
                ' gets that year twice and 3.
                cmd.Parameters.AddWithValue("biy", Today.Year)
                cmd.Parameters.AddWithValue("bdc", Today.Year)
                cmd.Parameters.AddWithValue("bhr", Today.Month)
                cmd.ExecuteNonQuery()
            End Using
            Dim users As New TempAccDataSet.ContactDataTable()
            ' The stored password is the MD5 hex of the plain text with "#" appended; the first
            ' column is left Nothing.
            users.Rows.Add(Nothing, "Administrator", HashUtilities.Md5Hex("FFO" & "#"), 14)
            Dim adapter As New AccountTableAdapter11()
            adapter.SetConnection(con)
            ' The rows are still in the Added state, so the adapter inserts them into the new file
            ' through con.
            adapter.UpdateRows(users.Select())
            Dim kinds As New TempAccDataSet.ChartOfAccountsDataTable()
            ' Seeds the table with one row: number 0, name "无", baseskm 0.
            Dim kind As DataRow = kinds.NewRow()
            kind("basevno") = 0
            kind("basename") = "无"
            kind("baseskm") = 0
            kinds.Rows.Add(kind)
            Dim kindAdapter As New AccountTableAdapter14()
            kindAdapter.SetConnection(con)
            kindAdapter.UpdateRows(kinds.Select())
        End Using
    End Sub

#Region " 连接数据库 "
    Public Function gfs_SQLConnect(ByVal con As OleDbConnection, Optional ByVal _Prefer As Boolean = True) As Boolean

        Dim strCurrentDirectory As String
        strCurrentDirectory = System.AppDomain.CurrentDomain.BaseDirectory()
        Dim TempString As String = "Setting.xml"
        Dim _provide As Boolean = gfb_Read_SettingXML(strCurrentDirectory & TempString)
        If _provide Then
        Else
            MsgBox("读取配置文件不成功，请配置设置2", MsgBoxStyle.OkOnly, "错误")
            Return False
        End If
        _DatabaseConnectionLine = _strBasProvider
        ' Mid counts from 1, so the database password is the passWord text with its first 12
        ' characters dropped; a text of 12 characters or fewer yields an empty value.
        Dim extended_Section As String = ";Jet Oledb:Database password=" & Mid(_strBasPoster, 13)
        Dim _Database As String = _DatabaseConnectionLine & extended_Section

        Try
            If con Is Nothing Then
                con = New OleDbConnection

            End If
            ' Only a closed, connecting or broken connection gets the new string and is opened; an
            ' open one keeps its old string, and the function still returns True.
            If con.State = ConnectionState.Closed Or con.State = ConnectionState.Connecting Or con.State() = ConnectionState.Broken Then
                con.ConnectionString = _Database
                'Provider=Microsoft.ACE.OLEDB.12.0 ; Data Source="" ;Jet Oledb:Database password=密码
                con.Open()
            End If
            gfs_SQLConnect = True   '如果连接数据库成功  
            Exit Function

        Catch ex As Exception

            Select Case Err.Number
                Case Else
                    MsgBox("连接错误, 可能是数据源服务器名或帐号、密码出错")

            End Select
            gfs_SQLConnect = False
            Exit Function
        End Try

    End Function


    Private Function gfb_Read_SettingXML(ByVal spath As String) As Boolean
        Dim doc As XmlDocument = New XmlDocument
        ' With no resolver, the loader does not fetch external DTDs or entities referenced in
        ' Setting.xml.
        doc.XmlResolver = Nothing
        Try
            '加载XML文档
            doc.Load(spath)
            ' Cleared only after a successful load; a missing login, passWord or Provider node
            ' raises an exception caught below, and the function returns False.
            _strBasPoster = ""
            _strBasProvider = ""


            Dim root As XmlElement = doc.DocumentElement
            'Get to find the node  
            Dim login As XmlNode = root.SelectSingleNode("login")

            Dim _Password As XmlNode = login.SelectSingleNode("passWord")
            Dim _Provider As XmlNode = login.SelectSingleNode("Provider")

            _strBasPoster = _Password.InnerText
            _strBasProvider = _Provider.InnerText

            Return True


        Catch ex As Exception
            MsgBox("读取配置文件不成功，请配置设置1", MsgBoxStyle.OkOnly, "错误")
            Return False
        End Try

    End Function

#End Region

#Region "======关闭连接================="
    Public Sub gfs_Close()
        Disconnect()
    End Sub


    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' 功能:   关闭连接 
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub Disconnect()

        On Error GoTo Err
        If mbean_Conn Is Nothing Then
            mbean_Conn = Nothing
            Exit Sub
        End If

        ' Closes only in states that mean an open or opening connection, but drops the object in
        ' every case.
        If mbean_Conn.State = ConnectionState.Open Or mbean_Conn.State = ConnectionState.Executing Or mbean_Conn.State = ConnectionState.Fetching Or mbean_Conn.State() = ConnectionState.Connecting Then

            mbean_Conn.Close()
        End If

        mbean_Conn = Nothing

        Exit Sub

Err:
        MsgBox("发生错误: " & Err.Description)
        Exit Sub

    End Sub
#End Region


End Module
