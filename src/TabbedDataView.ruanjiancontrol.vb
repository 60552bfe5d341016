''' <summary>
''' A tab control that adds one read-only, docked grid per DataTable. Each grid sits on a tab named
''' after its ledger. Grids show column and row numbers through RowPainter and are kept in _grids.
''' </summary>
Public NotInheritable Class TabbedDataView
    Inherits System.Windows.Forms.TabControl
    Friend _grids As New List(Of System.Windows.Forms.DataGridView)
    Friend _dataSet As DataSet

    Friend Sub AddTabForTable(ByVal 数据 As DataTable, ByVal 账本名称 As String)
        Try
            Dim s As DataView = New DataView
            数据.TableName = 账本名称
            s.Table = 数据

            Dim TabPage1 As New System.Windows.Forms.TabPage With {.Text = 账本名称}
            TabPages.Add(TabPage1)

            Dim DataGridView1 As New System.Windows.Forms.DataGridView()

            Dim 数量 As New VoucherNoColumn With {.Name = "系统功能", .HeaderText = "系统功能", .DataPropertyName = "系统功能"}
            ' The grid is newly created, so this check is always false. The column is added before
            ' DataSource is bound.
            If DataGridView1.Columns.Contains("系统功能") Then
            Else
                DataGridView1.Columns.Add(数量)
            End If

            With DataGridView1
                .Dock = System.Windows.Forms.DockStyle.Fill
                .DataSource = s
                .BorderStyle = BorderStyle.None
                .ReadOnly = True
            End With

            TabPage1.Controls.Add(DataGridView1)
            RowPainter.显示列序号(DataGridView1)
            RowPainter.显示行序号(DataGridView1, False)
            ' Row numbers are drawn once now, and then again on every row repaint through this
            ' handler.
            AddHandler DataGridView1.RowPostPaint, New System.Windows.Forms.DataGridViewRowPostPaintEventHandler(AddressOf RowPainter.显示行序号)
            _grids.Add(DataGridView1)
        Catch
            Throw
        End Try
    End Sub

End Class
