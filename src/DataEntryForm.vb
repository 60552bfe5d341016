' Loads one code's records for the period before the current month into a grid, keeps each row's
' figures consistent while cells are edited, and saves them back. The caller sets CurrentCode
' before the form loads. Load then points every table adapter at the configured connection, fills
' the tables, sets defaults for new rows and decides column visibility from that code's record in
' recordTable. CellValidated rounds edited numbers and recomputes the dependent cells in the same
' row. Saving checks one required column, writes all tables through NavigationAdapter and leaves
' three column totals in public fields.
Imports System.Windows.Forms
Imports System.Data

Public NotInheritable Class DataEntryForm
    ''' <summary>
    ''' Load uses this code to filter the item table, as the default for new rows and as the key
    ''' into recordTable, so it has to be set before the form loads.
    ''' </summary>
    Public CurrentCode As String
    ''' <summary>
    ''' These three fields hold the rounded sums of the 2145694176, 2145892788 and 2145892772
    ''' columns. They are set only after UpdateAll succeeds, so a failed save leaves the earlier
    ''' values.
    ''' </summary>
    Public TotalAmount As Decimal
    Public TotalQuantity As Decimal
    Public TotalValue As Decimal
    ''' <summary>
    ''' This holds records keyed by code. Load fills it, and CellValidated reads it again for
    ''' CurrentCode's record.
    ''' </summary>
    Private recordTable As Hashtable

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmAddFilmData_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed as soon as it closes, so this instance cannot be shown again.
        Dispose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs before any fill, so the combo column already has its lookup source and its
        ' value and display members when data arrives.
        FillOperTypeCol()
        ' Each adapter gets the connection string from settings just before its Fill, so every
        ' table is read from the configured database.
        ScheduleAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        ScheduleAdapter.Fill13(Me.AppDataSet.GetTable14())
        UnitAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        UnitAdapter.Fill12(Me.AppDataSet.GetTable09())
        ProjectAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        ProjectAdapter.Fill7(Me.AppDataSet.GetTable36())
        PeriodAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        PeriodAdapter.Fill14(Me.AppDataSet.GetTable21())
        AccountAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        AccountAdapter.Fill(Me.AppDataSet.GetTable39())
        RateAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        RateAdapter.FillTable(Me.AppDataSet.GetTable13())
        CategoryAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        CategoryAdapter.FillAccounts(Me.AppDataSet.GetTable12())
        ItemTableAdapter.GetConnection().ConnectionString = My.Settings.accConnectionString
        Dim setr As StringJoiner.DataRecord
        ' The item table is filled for the month before the current one. For example, month 1 of
        ' year Y gives year Y-1, month 12, and month 5 of year Y gives month 4 of year Y.
        If AppInfo.CurrentData.CurrentMonth() = 1 Then
            ItemTableAdapter.FillFiltered(Me.AppDataSet.GetTable06(), CurrentCode, AppInfo.CurrentData.CurrentYear() - 1, 12)
        Else
            ItemTableAdapter.FillFiltered(Me.AppDataSet.GetTable06(), CurrentCode, AppInfo.CurrentData.CurrentYear(), AppInfo.CurrentData.CurrentMonth() - 1)
        End If

        ' coloumns header height
        EntryGrid.ColumnHeadersHeight = 60
        EntryGrid.ColumnHeadersHeightSizeMode = Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing ' to make the column high upper no more wider

        ' The merged header bands are placed by column position, not by column name, so adding or
        ' reordering grid columns changes which columns sit under each band.
        EntryGrid.AddMergedHeader(14, 7, "حالات طارئة")
        EntryGrid.AddMergedHeader(27, 3, "المواظبة علی الحضور و الانصراف")
        EntryGrid.AddMergedHeader(30, 3, "حضور اداءات")
        EntryGrid.AddMergedHeader(33, 3, "الاستعدادات")
        ' مشترك
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145774493)).DefaultValue = ResourceStrings.GetString(2145774154)
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145774144)).DefaultValue = 1
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145892025)).DefaultValue = 0
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145774441)).DefaultValue = 1
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145773845)).DefaultValue = CurrentCode
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145908601)).DefaultValue = ResourceStrings.GetString(2145897250)
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145763575)).DefaultValue = 0
        AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145694176)).DefaultValue = 0
        ' In January the form is narrowed and nine columns are hidden. The flag checks further
        ' down overwrite six of them (2145890778, 2145890810, 2145892021, 2145763538, 2145763520,
        ' 2145763459), so this branch alone keeps only 2145892788, 2145892772 and 2145673564
        ' hidden.
        If AppInfo.CurrentData.CurrentMonth() = 1 Then
            Me.Width = 450
            ' The year and month defaults match the January fill above, so new rows fall in the
            ' period being shown.
            AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145702880)).DefaultValue = AppInfo.CurrentData.CurrentYear() - 1
            AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145656286)).DefaultValue = 12

            ' ظهور او اختفاء عناوين الجداول
            EntryGrid.Columns(ResourceStrings.GetString(2145890778)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145763538)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145892788)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145890810)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145763520)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145892772)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145892021)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145763459)).Visible = False
            EntryGrid.Columns(ResourceStrings.GetString(2145673564)).Visible = False

        Else
            AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145702880)).DefaultValue = AppInfo.CurrentData.CurrentYear()
            AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145656286)).DefaultValue = AppInfo.CurrentData.CurrentMonth() - 1
            EntryGrid.Columns(ResourceStrings.GetString(2145890778)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145763538)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145892788)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145890810)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145763520)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145892772)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145892021)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145763459)).Visible = True
            EntryGrid.Columns(ResourceStrings.GetString(2145673564)).Visible = True

        End If

        ' The record for CurrentCode decides visibility below. These assignments run after the
        ' month branch, so for any column set in both places, they win.
        recordTable = LedgerReports.LoadAccountRecords()
        setr = CType(recordTable(CurrentCode), StringJoiner.DataRecord)
        EntryGrid.Columns(ResourceStrings.GetString(2145908236)).Visible = setr.IsApproved
        EntryGrid.Columns(ResourceStrings.GetString(2145891977)).Visible = setr.IsApproved
        EntryGrid.Columns(ResourceStrings.GetString(2145908307)).Visible = setr.IsReviewed
        EntryGrid.Columns(ResourceStrings.GetString(2145907843)).Visible = setr.IsDefault
        EntryGrid.Columns(ResourceStrings.GetString(2145907884)).Visible = setr.IsPosted
        EntryGrid.Columns(ResourceStrings.GetString(2145907913)).Visible = setr.IsClosed
        EntryGrid.Columns(ResourceStrings.GetString(2145907860)).Visible = setr.IsPrinted
        EntryGrid.Columns(ResourceStrings.GetString(2145773796)).Visible = setr.IsExported
        ' In a Like pattern, "?" matches exactly one character. With a prefix "AB", the code "AB7"
        ' shows the column, while "AB" and "AB12" hide it. The save check depends on this
        ' visibility.
        EntryGrid.Columns(ResourceStrings.GetString(2145891999)).Visible = CurrentCode Like AppInfo.CurrentData.CodePrefix & "?"
        EntryGrid.Columns(ResourceStrings.GetString(2145892025)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145890778)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145890810)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145892021)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145908601)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145908336)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145774441)).Visible = setr.IsDeleted
        EntryGrid.Columns(ResourceStrings.GetString(2145774493)).Visible = setr.IsActive
        EntryGrid.Columns(ResourceStrings.GetString(2145774144)).Visible = setr.IsActive
        EntryGrid.Columns(ResourceStrings.GetString(2145763575)).Visible = setr.IsActive
        EntryGrid.Columns(ResourceStrings.GetString(2145763538)).Visible = setr.IsActive
        EntryGrid.Columns(ResourceStrings.GetString(2145763520)).Visible = setr.IsActive
        EntryGrid.Columns(ResourceStrings.GetString(2145763459)).Visible = setr.IsActive

        ' A programmatic write still reaches a read-only cell. When IsActive is set, the
        ' 2145694176 column therefore changes only through the recalculations in CellValidated.
        EntryGrid.Columns(ResourceStrings.GetString(2145694176)).ReadOnly = setr.IsActive
        ' This runs last, after every column's visibility is final.
        EntryGrid.RefreshFooter()

    End Sub

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate and EndEdit push the cell being edited into the dataset first, so both the
            ' required-column check and UpdateAll see the last typed value.
            Me.Validate()
            MainBindingSource.EndEdit()
            ' This check runs only when the required column is visible. A null, DBNull or
            ' whitespace value in any grid row throws, the message box shows it, and nothing is
            ' written.
            If EntryGrid.Columns(ResourceStrings.GetString(2145891999)).Visible Then
                For Each row As DataGridViewRow In EntryGrid.Rows
                    If row.Cells(ResourceStrings.GetString(2145891999)).Value Is Nothing OrElse row.Cells(ResourceStrings.GetString(2145891999)).Value Is DBNull.Value OrElse String.IsNullOrWhiteSpace(row.Cells(ResourceStrings.GetString(2145891999)).Value.ToString()) Then
                        Throw New Exception(ResourceStrings.GetString(2145885216))
                    End If
                Next
            End If
            ' All tables are written first. The totals are then read from the grid, so they
            ' reflect what was just saved.
            NavigationAdapter.UpdateAll(AppDataSet)
            TotalAmount = findSum(EntryGrid, ResourceStrings.GetString(2145694176))
            TotalQuantity = findSum(EntryGrid, ResourceStrings.GetString(2145892788))
            TotalValue = findSum(EntryGrid, ResourceStrings.GetString(2145892772))
        Catch x As Exception
            MsgBox(x.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' This adds one column over all real grid rows. It skips the new-row placeholder and DBNull
    ''' cells. A Nothing value converts to 0 through CDec.
    ''' </summary>
    Private Function findSum(ByVal grid As DataGridView, ByVal columnName As String) As Decimal
        Dim total As Decimal = 0
        Dim row As DataGridViewRow
        For Each row In grid.Rows
            If Not row.IsNewRow Then
                If Not IsDBNull(row.Cells(columnName).Value) Then
                    total += CDec(row.Cells(columnName).Value)
                End If
            End If
        Next
        ' Math.Round with two digits rounds a midpoint to the even digit. For example, 1.005
        ' becomes 1.00 and 1.015 becomes 1.02.
        findSum = Math.Round(total, 2)
    End Function

    Private Sub EntryGrid_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EntryGrid.CellValidated
        ' For the six numeric columns, the displayed text is parsed again, cut to two decimals and
        ' written back through CurrentCell. An empty cell is left as it is.
        Select Case EntryGrid.Columns(e.ColumnIndex).Name
            Case ResourceStrings.GetString(2145694176), ResourceStrings.GetString(2145763575), ResourceStrings.GetString(2145892788), ResourceStrings.GetString(2145763538), ResourceStrings.GetString(2145892772), ResourceStrings.GetString(2145763520)
                Dim txtSUB As String = EntryGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue.ToString
                If Not String.IsNullOrEmpty(txtSUB) Then
                    Dim i As Double = Double.Parse(txtSUB)
                    ' For example, 3.14159 formats as "3.14", which converts back to 3.14.
                    i = Convert.ToDouble(i.ToString("#####0.00"))
                    EntryGrid.CurrentCell.Value = i
                End If
        End Select
        ' This block keeps two row rules: the 2145694176 value equals 2145763575 times 2145774144,
        ' and 2145763575 equals 2145892025 times 2145774441. Whichever of these cells was edited
        ' decides which of the others are recomputed.
        Select Case EntryGrid.Columns(e.ColumnIndex).Name
            Case ResourceStrings.GetString(2145694176)
                ' When 2145694176 is edited, 2145763575 is worked back by dividing. With 60 and
                ' 2145774144 = 3, 2145763575 becomes 20. If 2145892025 is 4, 2145774441 becomes 5.
                ' A zero or DBNull 2145892025 leaves 2145774441 unchanged.
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145694176)).Value / EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774144)).Value
                If Not IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value) AndAlso EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value <> 0 Then
                    EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774441)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value / EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value
                End If
            ' When 2145763575 or 2145774144 is edited, 2145694176 is recomputed as their product,
            ' with a DBNull 2145763575 read as 0. 2145774441 is recomputed the same way as above.
            Case ResourceStrings.GetString(2145763575), ResourceStrings.GetString(2145774144)
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145694176)).Value = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value) * EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774144)).Value
                If Not IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value) AndAlso EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value <> 0 Then
                    EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774441)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value / EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value
                End If
            ' Both products are redone. With 2145892025 = 4, 2145774441 = 2.5 and 2145774144 = 3,
            ' 2145763575 becomes 10 and 2145694176 becomes 30.
            Case ResourceStrings.GetString(2145892025)
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value * EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774441)).Value
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145694176)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value * EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774144)).Value
            Case ResourceStrings.GetString(2145774441)
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value * EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774441)).Value
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145694176)).Value = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value * EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774144)).Value
            ' Picking a value here copies field 2145704617 from GridBindingSource's current item
            ' into 2145774144. It also stores both values as column defaults, so the next new row
            ' starts with them.
            Case ResourceStrings.GetString(2145774493)
                EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774144)).Value = CType(GridBindingSource.Current, DataRowView)(ResourceStrings.GetString(2145704617))
                AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145774493)).DefaultValue = EntryGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
                AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145774144)).DefaultValue = EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145774144)).Value
            ' The chosen value becomes the default for later new rows.
            Case ResourceStrings.GetString(2145908601)
                AppDataSet.GetTable06().Columns(ResourceStrings.GetString(2145908601)).DefaultValue = EntryGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value

        End Select
        ' Three result columns are recomputed from nine inputs, with DBNull read as 0. This also
        ' runs after the cells that the block above just recomputed.
        Select Case EntryGrid.Columns(e.ColumnIndex).Name
            Case ResourceStrings.GetString(2145694176), ResourceStrings.GetString(2145763575), ResourceStrings.GetString(2145892025), ResourceStrings.GetString(2145890778), ResourceStrings.GetString(2145892788), ResourceStrings.GetString(2145763538), ResourceStrings.GetString(2145890810), ResourceStrings.GetString(2145892772), ResourceStrings.GetString(2145763520)

                Dim trafficFees1 As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145694176)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145694176)).Value)
                Dim trafficFees2 As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763575)).Value)
                Dim trafficFees3 As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892025)).Value)
                Dim feesAmount As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892788)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892788)).Value)
                Dim feesNum1 As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763538)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763538)).Value)
                Dim feesStd As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145890778)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145890778)).Value)
                Dim feesNum As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892772)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145892772)).Value)
                Dim feesNum2 As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763520)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145763520)).Value)
                Dim feesNum3 As Decimal = IIf(IsDBNull(EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145890810)).Value), 0, EntryGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetString(2145890810)).Value)

                Dim repRow As DataGridViewRow = EntryGrid.Rows(e.RowIndex)
                Dim repType As StringJoiner.DataRecord = CType(recordTable(CurrentCode), StringJoiner.DataRecord)
                ' Each result is a base value, minus one input, plus another. For example,
                ' 2145694176 = 30, 2145892788 = 5 and 2145892772 = 2 give 2145673564 = 27.
                repRow.Cells(ResourceStrings.GetString(2145673564)).Value = trafficFees1 - feesAmount + feesNum
                repRow.Cells(ResourceStrings.GetString(2145763459)).Value = trafficFees2 - feesNum1 + feesNum2
                repRow.Cells(ResourceStrings.GetString(2145892021)).Value = trafficFees3 - feesStd + feesNum3
        End Select
    End Sub

    Private Sub EntryGrid_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EntryGrid.CellValueChanged

    End Sub

    ''' <summary>
    ''' Because a handler is attached, the grid does not show its default error dialog. Conversion
    ''' and commit errors stop here without a message.
    ''' </summary>
    Private Sub EntryGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles EntryGrid.DataError
    End Sub

    ''' <summary>
    ''' This loads the lookup table for the 2145773796 combo column and sets which lookup fields are
    ''' stored and displayed.
    ''' </summary>
    Private Sub FillOperTypeCol()
        Try
            Dim ipType1Table As DataTable = LedgerReports.QueryTable(ResourceStrings.GetString(2145895226))
            LookupBindingSource.DataSource = ipType1Table

            Dim opColumn As DataGridViewColumn = EntryGrid.Columns(ResourceStrings.GetString(2145773796))

            ' The cast needs 2145773796 to be a combo box column. Otherwise, the exception goes to
            ' the message box below, the member settings are skipped, and Load carries on.
            With CType(opColumn, DataGridViewComboBoxColumn)
                .ValueMember = ResourceStrings.GetString(2145896232)
                .DisplayMember = ResourceStrings.GetString(2145896231)

            End With
        Catch x As Exception
            ' A failed query or cast is reported here, and the form keeps loading without the
            ' lookup settings.
            MsgBox(x.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, AppInfo.AppTitle)
        End Try
    End Sub
End Class
