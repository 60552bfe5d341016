''' <summary>
''' The account-set database: the tables the program's plain SQL reads and writes (the script below,
''' one CREATE TABLE per table, with the columns that SQL and the code around it name), and one table
''' for each table of TempAccDataSet, named by its TableName and with its columns and primary key, which
''' the table adapters fill and update. DataBaseInf.CreateAccountSet makes a file with it.
''' </summary>
Friend Module AccountSetSchema

    Friend Const Script As String =
        "CREATE TABLE zt (inter INTEGER PRIMARY KEY AUTOINCREMENT, sx VARCHAR(50), nd INT, yf INT, kjsj DATETIME, czjg VARCHAR(50), sfjs BIT, [2145694176] BIT, sjjz DATETIME, sfjz BIT, jzsj DATETIME, sfjj BIT, kssl DOUBLE, mrjg DOUBLE, csl DOUBLE, csj DOUBLE);" &
        "CREATE TABLE 收费记录 (编号 INTEGER PRIMARY KEY AUTOINCREMENT, 单号 INT, 拼音码 VARCHAR(50), 品名 VARCHAR(255), 代码 VARCHAR(50), 其它 VARCHAR(255), 日期 DATETIME, 单位 VARCHAR(50), 仓库库 VARCHAR(50), 数量 DOUBLE, 单价 CURRENCY, 单文本6 VARCHAR(255), 副数量 DOUBLE, 副单价 CURRENCY, 副单文本6 VARCHAR(255), 相关单号 VARCHAR(50), 业务员 VARCHAR(50), 摘要 VARCHAR(255), 附注 VARCHAR(255), 供应商 VARCHAR(255), 修改时间 DATETIME);" &
        "CREATE TABLE 单位 (ID INTEGER PRIMARY KEY AUTOINCREMENT, Description VARCHAR(50), UpperLevelUnit INT, IsMainUnits BIT, Ratio DOUBLE);" &
        "CREATE TABLE t记账凭证 (记录ID INTEGER PRIMARY KEY AUTOINCREMENT);" &
        "CREATE TABLE 项目 (单号 VARCHAR(50), 名称 VARCHAR(255));" &
        "CREATE TABLE 销售 (单号 VARCHAR(50), 名称 VARCHAR(255));" &
        "CREATE TABLE 仓库 (单号 VARCHAR(50), 名称 VARCHAR(255));" &
        "CREATE TABLE FPInvoices (CUSTOMERID VARCHAR(50), DateDeclared DATETIME);" &
        "CREATE TABLE Валюта (НомерДока INT, ГодУчёта INT, МесяцУчёта INT, КодПодразделения INT, ОстПроц BIT, Счет VARCHAR(50));" &
        "CREATE TABLE Счета (НомерДока INT, ГодУчёта INT, МесяцУчёта INT, КодПодразделения INT, ОстПроц BIT, Счет VARCHAR(50));" &
        "CREATE TABLE fyed (fdate DATETIME, fkhch VARCHAR(50), fyf VARCHAR(10), fyr VARCHAR(10), fdzh VARCHAR(50), frowno INT, rowno VARCHAR(10));" &
        "CREATE TABLE unitandpro (Sid VARCHAR(255));" &
        "CREATE TABLE 账套数据 (账套ID INT);" &
        "CREATE TABLE 科目表 (帐套ID INT);" &
        "CREATE TABLE 金额表 (period INT, periodYear INT, TypeCode INT, codedate DATETIME, Code VARCHAR(50), Title1 VARCHAR(255), Amount1 DOUBLE, Title3 VARCHAR(255), Title4 VARCHAR(255), title5 VARCHAR(255), title6 VARCHAR(255), Amount2 DOUBLE);" &
        "CREATE TABLE 帐证汇总摘要 (科目码 VARCHAR(50));" &
        "CREATE TABLE tally (user INTEGER PRIMARY KEY AUTOINCREMENT, username VARCHAR(50), passwd VARCHAR(50));" &
        "CREATE TABLE tally1 (ID INTEGER PRIMARY KEY AUTOINCREMENT, username VARCHAR(50), user INT, date5 DATETIME, bzcode VARCHAR(50), amtgr CURRENCY, amtgb CURRENCY, amtgu CURRENCY, amtnb CURRENCY, amtsb CURRENCY, amtbb CURRENCY, amtpb CURRENCY, amtmb CURRENCY, amtzb CURRENCY, amt3b CURRENCY, amtjb CURRENCY);" &
        "CREATE TABLE 账单 (客户编号 VARCHAR(50), 客户名称 VARCHAR(255));" &
        "CREATE TABLE biaovcd (basehsfb DOUBLE, basevcllx DOUBLE, baseqfcf DOUBLE);" &
        "CREATE TABLE Leinfo (RECORDID INT, RECORDNAME VARCHAR(255), YEAR VARCHAR(4), PERIOD INT, LEIXING INT);" &
        "CREATE TABLE Lmember (RECORDID INT, RECORDNAME VARCHAR(255), YEAR VARCHAR(4), PERIOD INT, LEIXING INT);" &
        "CREATE TABLE vinvo (bmh INT, bmi INT, bkF INT, bkg VARCHAR(255), bjo VARCHAR(255), blK VARCHAR(255), bMm VARCHAR(255), bMn VARCHAR(255), bfi VARCHAR(255), bgX VARCHAR(255), bek VARCHAR(255), bkb VARCHAR(255), bkU CURRENCY, bem CURRENCY, bka VARCHAR(255), Account VARCHAR(255), bLd VARCHAR(255), bPI VARCHAR(255), bPO VARCHAR(255));" &
        "CREATE TABLE vjtnl (bmh INT, bmi INT, bmd INT, bME INT, bkF INT, bkg VARCHAR(255), bjo VARCHAR(255), blK VARCHAR(255), bMm VARCHAR(255), bMn VARCHAR(255), bfi VARCHAR(255), bgX VARCHAR(255), bek VARCHAR(255), bkb VARCHAR(255), bkU CURRENCY, bem CURRENCY, bka VARCHAR(255), bNv VARCHAR(255), bnd VARCHAR(255), bAA VARCHAR(255), bmx VARCHAR(255));" &
        "CREATE TABLE vpi (bmh INT, bmi INT, bkF INT, bkg VARCHAR(255), bjo VARCHAR(255), blK VARCHAR(255), bMm VARCHAR(255), bMn VARCHAR(255), bfi VARCHAR(255), bgX VARCHAR(255), bek VARCHAR(255), bkb VARCHAR(255), bkU CURRENCY, bem CURRENCY, bka VARCHAR(255), bLd VARCHAR(255), bMo VARCHAR(255), bMp VARCHAR(255));" &
        "CREATE TABLE vgev (bfP INT, bfQ INT, bkF INT, bkg VARCHAR(255), bjo VARCHAR(255), blK VARCHAR(255), bMm VARCHAR(255), bMn VARCHAR(255), bfi VARCHAR(255), bgX VARCHAR(255), bek VARCHAR(255), bkb VARCHAR(255), bkU CURRENCY, bem CURRENCY, bka VARCHAR(255), bFa VARCHAR(255));" &
        "CREATE TABLE 凭证默认 (ID INTEGER PRIMARY KEY AUTOINCREMENT);"

    ''' <summary>Creates the tables in the open connection's database.</summary>
    Friend Sub CreateTables(ByVal connection As System.Data.OleDb.OleDbConnection)
        Dim statements As New List(Of String)(Script.Split(";"c).Where(Function(s) s.Trim() <> ""))
        ' A table that declares no columns (its adapter's fill brings them) cannot be made ahead.
        For Each table As DataTable In New TempAccDataSet().Tables
            If table.Columns.Count > 0 Then statements.Add(CreateTableSql(table))
        Next
        Using tx As System.Data.OleDb.OleDbTransaction = connection.BeginTransaction()
            For Each sql As String In statements
                Using cmd As New System.Data.OleDb.OleDbCommand(sql, connection, tx)
                    cmd.ExecuteNonQuery()
                End Using
            Next
            tx.Commit()
        End Using
    End Sub

    ''' <summary>The CREATE TABLE for a DataSet table: its columns, and its primary key.</summary>
    Friend Function CreateTableSql(ByVal table As DataTable) As String
        Dim key As DataColumn() = table.PrimaryKey
        Dim counter As Boolean = key.Length = 1 AndAlso key(0).AutoIncrement
        Dim columns As New List(Of String)
        For Each c As DataColumn In table.Columns
            If c.Expression <> "" Then Continue For
            If counter AndAlso c Is key(0) Then
                columns.Add("[" & c.ColumnName & "] INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                columns.Add("[" & c.ColumnName & "] " & SqlType(c))
            End If
        Next
        If key.Length > 0 AndAlso Not counter Then
            columns.Add("PRIMARY KEY (" & String.Join(", ", key.Select(Function(c) "[" & c.ColumnName & "]")) & ")")
        End If
        Return "CREATE TABLE IF NOT EXISTS [" & table.TableName & "] (" & String.Join(", ", columns) & ")"
    End Function

    Private Function SqlType(ByVal c As DataColumn) As String
        Select Case Type.GetTypeCode(c.DataType)
            Case TypeCode.Int32 : Return "INT"
            Case TypeCode.Int16, TypeCode.Byte : Return "SMALLINT"
            Case TypeCode.Int64 : Return "INTEGER"
            Case TypeCode.Boolean : Return "BIT"
            Case TypeCode.DateTime : Return "DATETIME"
            Case TypeCode.Decimal : Return "CURRENCY"
            Case TypeCode.Double : Return "DOUBLE"
            Case TypeCode.Single : Return "REAL"
            Case TypeCode.String : Return If(c.MaxLength > 0 AndAlso c.MaxLength <= 255, "VARCHAR(" & c.MaxLength & ")", "MEMO")
        End Select
        If c.DataType Is GetType(Byte()) Then Return "BLOB"
        Return "MEMO"
    End Function

End Module
