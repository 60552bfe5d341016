' Loads an RDLC report definition into a WinForms ReportViewer in local mode and shows one table
' of data in it. The definition comes either from a resource name used directly, or from XML that
' is loaded and rewritten first: AppendParameterNode merges fixed page markup into file templates,
' and UpdateReportSettings writes display options into fixed nodes of embedded templates.
' ShowReport then binds one named data source, sets the parameters, shows print layout at 40
' percent zoom, and can also write a PDF and add a print button. BuildReportFromGrid builds a
' definition from a grid's visible columns by cloning the template's first field, column, cells
' and member once per column. Each XML routine binds the same namespace prefix on the document's
' name table and returns the document it changed in place.
Imports System.Text
Imports System.Xml
Imports Microsoft.Reporting.WinForms

Partial Module LedgerReports

    ''' <summary>
    ''' 打印预览必须要内嵌报表，实测rdlc作为xml格式在项目中作为普通文件，内嵌其中的constant和Parameter值不正确。
    ''' </summary>
    Public Sub ShowReport(ByVal viewer As ReportViewer, ByVal source As ReportSource, ByVal reportPath As String, ByVal tableName As String, ByVal dataSourceName As String, ByVal parameters As ReportParameter(), ByVal displayName As String, ByVal customizeToolbar As Boolean, ByVal exportPdf As Boolean, ByVal options As AppInfo.DisplayOptions)
        ' Any exception from loading, binding, rendering or toolbar work is shown in a message box
        ' and not passed to the caller, so the viewer can be left half set up.
        Try

            viewer.ProcessingMode = ProcessingMode.Local
            ' Reset runs before a definition is assigned, so nothing from a report shown earlier
            ' in this viewer stays.
            viewer.Reset()

            ' Any ReportSource value other than these three loads no definition, and the later
            ' steps then run against whatever the viewer holds.
            Select Case source
                Case ReportSource.embedded
                    viewer.LocalReport.ReportEmbeddedResource = reportPath
                Case ReportSource.physical
                    '处理rdlc模板文件,嵌入程序中
                    Dim XmlDoc As XmlDocument = New XmlDocument
                    XmlDoc.Load(reportPath)
                    ' Passing an empty title means only the fixed margin, column and style
                    ' elements are merged. The rewritten XML is serialized to UTF-8 bytes because
                    ' LoadReportDefinition reads a stream.
                    Dim bytes As Byte() = Encoding.UTF8.GetBytes(AppendParameterNode(XmlDoc, String.Empty).OuterXml)
                    Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream(bytes)
                    viewer.LocalReport.LoadReportDefinition(ms)
                Case ReportSource.embedded_new
                    '处理rdlc模板文件,嵌入程序中
                    Dim XmlDoc As XmlDocument = New XmlDocument
                    ' An unknown resource name gives no stream, so Load fails and control passes
                    ' to the Catch below.
                    Using resourceStream As System.IO.Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(reportPath)
                        XmlDoc.Load(resourceStream)
                    End Using
                    ' The options set the margins, page size, the third-title expression, the
                    ' header title and the widths written by UpdateReportSettings.
                    Dim bytes As Byte() = Encoding.UTF8.GetBytes(UpdateReportSettings(XmlDoc, options).OuterXml)
                    Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream(bytes)
                    viewer.LocalReport.LoadReportDefinition(ms)

            End Select

            viewer.LocalReport.Refresh()
            ' Clearing leaves exactly one data source. Its name must match a data set name in the
            ' definition, or the report finds no data.
            viewer.LocalReport.DataSources.Clear()

            Dim RdvDataSourceSalesTicketDetailTotal As ReportDataSource
            Dim bindingSourceSalesTicketDetailTotal As BindingSource = New BindingSource()
            ' The result of QueryTable for tableName is wrapped in a BindingSource, which becomes
            ' the data source's value.
            bindingSourceSalesTicketDetailTotal.DataSource = QueryTable(tableName)
            RdvDataSourceSalesTicketDetailTotal = New ReportDataSource
            RdvDataSourceSalesTicketDetailTotal.Name = dataSourceName
            RdvDataSourceSalesTicketDetailTotal.Value = bindingSourceSalesTicketDetailTotal
            viewer.LocalReport.DataSources.Add(RdvDataSourceSalesTicketDetailTotal)
            viewer.LocalReport.DisplayName = displayName

            ' Parameters are set only after the definition is loaded, because each name must exist
            ' in it. An unknown name raises an error that ends in the Catch.
            viewer.LocalReport.SetParameters(parameters)
            viewer.RefreshReport()

            '设置显示模式，改用ProcessingMode.Local时SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)报错SetDisplayMode can only be used with DisplayMode.PrintLayout
            viewer.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

            '设置缩放模式
            viewer.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ' Percent zoom mode must be set before ZoomPercent takes effect. Here the report is
            ' shown at 40 percent.
            viewer.ZoomPercent = 40

            If exportPdf Then
                Dim mimeType As String = String.Empty
                Dim encodingName As String = String.Empty
                Dim extension As String = String.Empty
                Dim streamids As String() = Nothing
                Dim warnings As Warning() = Nothing

                ' The out values for MIME type, encoding, extension, streams and warnings are
                ' filled by Render but not used afterwards.
                Dim bytes As Byte() = viewer.LocalReport.Render("PDF", String.Empty, mimeType, encodingName, extension, streamids, warnings)
                ' The file name is displayName plus ".pdf", relative to the current working
                ' directory. FileMode.Create overwrites an existing file.
                Using fs As New System.IO.FileStream(displayName & ".pdf", System.IO.FileMode.Create)
                    fs.Write(bytes, 0, bytes.Length)
                End Using
            End If


            If customizeToolbar Then
                ' The toolbar strip is reached by fixed positions in the viewer's nested Controls
                ' collections, and item 12 of that strip is taken as the print button. If the
                ' control tree differs, these lookups throw and end in the Catch.
                Dim aList As ToolStrip = viewer.Controls(0).Controls(0).Controls(2).Controls(1).Controls(0)
                '原来的打印按钮"Print..."
                Dim printButton As ToolStripButton = aList.Items(12)

                ' A single delegate bound to the original print button's PerformClick serves both
                ' the added button and the menu item below, so all three start the same print.
                Dim ReportViewer1_Items_Click = New EventHandler(AddressOf printButton.PerformClick)
                viewer.Controls(0).Controls(0).Controls(2).Controls(1).Cursor = Cursors.Default

                '往预览窗口增加"Print..."按键
                Dim miExportToText As ToolStripButton = New ToolStripButton()

                With miExportToText
                    .DisplayStyle = ToolStripItemDisplayStyle.Text
                    .Name = "NewPrint..."
                    .Size = New Size(23, 22)
                    .Text = "Print..."
                    .Visible = True
                    .Enabled = True
                End With
                aList.Items.Add(miExportToText)

                ' Click handlers are attached only when the viewer sits on a form. Otherwise the
                ' added button appears but does nothing.
                If Not viewer.ParentForm Is Nothing Then
                    ' Clicking the added button clicks the viewer's own print button.
                    AddHandler miExportToText.Click, ReportViewer1_Items_Click
                    AddHandler My.Forms.MainForm7.打印PToolStripMenuItem.Click, AddressOf printButton.PerformClick
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' 改变模板文件中的标题
    ''' </summary>
    ''' <param name="XmlDoc"></param>
    ''' <param name="title"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AppendParameterNode(ByVal XmlDoc As XmlDocument, ByVal title As String) As XmlDocument
        ' The markup holds fixed margins, a single column and an empty Style. Any title is
        ' appended as raw markup through InnerXml, so it must be well-formed elements, not plain
        ' text.
        Dim header As String = "<LeftMargin>0.24in</LeftMargin>"
        header &= "<RightMargin>0.31in</RightMargin>"
        header &= "<TopMargin>0.24in</TopMargin>"
        header &= "<BottomMargin>0.24in</BottomMargin>"
        header &= "<Columns>1</Columns>"
        header &= "<ColumnSpacing>0.1in</ColumnSpacing>"
        header &= "<Style />"
        Dim nsMgr As New XmlNamespaceManager(XmlDoc.NameTable)
        '第一个是自己取的名字，第二个是返回的文档类型定义
        Dim namesp As String = "http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition"
        nsMgr.AddNamespace("nsReport", namesp)

        ' A template with no Page under its first ReportSection gets the whole element appended
        ' instead of merged.
        Dim pageNode As XmlNode = XmlDoc.SelectSingleNode("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection/nsReport:Page", nsMgr)

        ' The element is created in the report namespace without a prefix. The children parsed
        ' from InnerXml therefore fall in that namespace too, which the lookup by namesp in the
        ' loop relies on.
        Dim TitleElement As XmlElement = XmlDoc.CreateElement("Page", namesp)
        TitleElement.InnerXml = header & title
        If pageNode Is Nothing Then
            '把自定义的"<Page>..</Page>添加到节点的尾部
            XmlDoc.SelectSingleNode("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection", nsMgr). _
                  AppendChild(TitleElement)
        Else
            ' Each element of the markup takes the place of the Page child of the same name, so
            ' the template's page size, header and footer stay.
            Do While TitleElement.HasChildNodes
                ' The indexer returns the first Page child with that local name in the report
                ' namespace. AppendChild moves the node out of TitleElement, which is why the loop
                ' ends. For example, a Page with a LeftMargin of 1in and a PageWidth ends with a
                ' LeftMargin of 0.24in placed last and its PageWidth kept.
                Dim oldNode As XmlNode = pageNode(TitleElement.FirstChild.LocalName, namesp)
                If oldNode IsNot Nothing Then pageNode.RemoveChild(oldNode)
                pageNode.AppendChild(TitleElement.FirstChild)
            Loop
        End If

        Return XmlDoc
    End Function

    ''' <summary>
    ''' 改变模板文件或是嵌入文件中的标题、页眉等固定数值
    ''' </summary>
    ''' <param name="XmlDoc"></param>
    ''' <param name="pa"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UpdateReportSettings(ByVal XmlDoc As XmlDocument, ByVal pa As AppInfo.DisplayOptions) As XmlDocument

        '第一个是自己取的名字，第二个是返回的文档类型定义
        Dim nsMgr As New XmlNamespaceManager(XmlDoc.NameTable)
        nsMgr.AddNamespace("nsReport", "http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition")

        ' Every lookup below assumes its node exists. A missing one gives Nothing, and the
        ' resulting exception reaches the caller's handler.
        Dim sectionNode As XmlNode = XmlDoc.SelectSingleNode("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection", nsMgr)
        Dim pageNode As XmlNode

        Dim leftMarginNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:LeftMargin", nsMgr)
        ' Each value is written as CStr of the number plus "%". For example, a ScaleX of 5 gives
        ' "5%". CStr uses the current culture, so the decimal separator follows it.
        leftMarginNode.InnerText = CStr(pa.ScaleX) & "%"
        Dim rightMarginNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:RightMargin", nsMgr)
        rightMarginNode.InnerText = CStr(pa.ScaleY) & "%"
        Dim topMarginNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:TopMargin", nsMgr)
        topMarginNode.InnerText = CStr(pa.OffsetX) & "%"
        Dim bottomMarginNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:BottomMargin", nsMgr)
        bottomMarginNode.InnerText = CStr(pa.OffsetY) & "%"
        Dim pageWidthNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:PageWidth", nsMgr)
        pageWidthNode.InnerText = CStr(pa.Width) & "%"
        Dim pageHeightNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:PageHeight", nsMgr)
        pageHeightNode.InnerText = CStr(pa.Height) & "%"

        pageNode = sectionNode.SelectSingleNode(String.Format("nsReport:{0}/nsReport:ReportItems", "Body"), nsMgr)
        ' The target Value is reached by child positions 5, 1 and 2 under the Body's ReportItems.
        ' It therefore depends on the exact order of items in the template.
        pageNode = pageNode.ChildNodes(5).ChildNodes(1).ChildNodes(2).SelectSingleNode(String.Format("nsReport:{0}", "Value"), nsMgr)
        ' With ShowGrid set, that textbox shows the ThirdTitle parameter. Otherwise it is emptied
        ' and shows nothing.
        If pa.ShowGrid Then
            pageNode.InnerText = String.Format("=Parameters!{0}.Value", "ThirdTitle")
        Else
            pageNode.InnerText = ""
        End If

        '页眉
        Dim headerNode As XmlNode = XmlDoc.SelectSingleNode("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection/nsReport:Page/nsReport:PageHeader//nsReport:Value", nsMgr)
        ' The title goes into the first value of the page header, so the margin and size nodes set
        ' above stay.
        If pa.ShowLegend Then
            ' When ShowLegend is off, the header keeps the template's own text.
            headerNode.InnerText = pa.Title
        End If

        Dim itemsNode As XmlNode = sectionNode.SelectSingleNode(String.Format("nsReport:{0}/nsReport:ReportItems", "Body"), nsMgr)
        ' The first body item's first child gets 0.489 plus Opacity. For example, an Opacity of
        ' 0.5 gives "0.989%".
        itemsNode.ChildNodes(0).ChildNodes(0).InnerText = CStr(0.489 + pa.Opacity) & "%"
        ' This is the same query as itemsNode and resolves to the same node. The ninth child, at
        ' index 8, gets 0.25 plus Spacing.
        Dim itemsNode2 As XmlNode = sectionNode.SelectSingleNode(String.Format("nsReport:{0}/nsReport:ReportItems", "Body"), nsMgr)
        itemsNode2.ChildNodes(8).ChildNodes(0).InnerText = CStr(0.25 + pa.Spacing) & "%"

        Dim widthNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Width", nsMgr)
        ' The section width is Opacity plus Spacing plus 6.1407. For example, 0.5 and 0.25 give
        ' "6.8907%". The footer Textbox57 width at 204 gets the same value, so both match.
        widthNode.InnerText = CStr(pa.Opacity + pa.Spacing + 6.1407) & "%"

        Dim footerNode As XmlNode = sectionNode.SelectSingleNode("nsReport:Page/nsReport:PageFooter/nsReport:ReportItems/nsReport:*[@Name='Textbox57']/nsReport:Width", nsMgr)
        footerNode.InnerText = CStr(pa.Opacity + pa.Spacing + 6.1407) & "%"

        Return XmlDoc

    End Function

    ''' <summary>
    ''' 将rdlc的模板文件读到Xml中,用XmlNode的CloneNode()方法复制，再修改几处变化，最后作为Xml的ChildNode添加
    ''' </summary>
    ''' <param name="resourceName">嵌入的rdlc模板资源名</param>
    ''' <param name="ReportName_">rdlc模板中表的名字</param>
    ''' <param name="dc">任意一个DGV，按其可见列生成报表列</param>
    ''' <param name="data">图片数据，为空时不修改</param>
    ''' <param name="use_imge"></param>
    ''' <returns>返回一个设置好的Xmldocument</returns>
    Public Function BuildReportFromGrid(ByVal resourceName As String, ByVal ReportName_ As String, ByVal dc As DataGridView, ByVal data As String, ByVal use_imge As Boolean) As XmlDocument
        ' index counts the grid columns added so far. The width check below uses it to tell the
        ' first added column from later ones.
        Dim index As Integer
        '从程序集中获得路径的文件到XmlDocument中
        Dim x As XmlDocument = New XmlDocument
        Using resourceStream As System.IO.Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
            x.Load(resourceStream)
        End Using

        Dim nsMgr As New XmlNamespaceManager(x.NameTable)
        nsMgr.AddNamespace("nsReport", "http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition")

        Dim pic As XmlNode = x.SelectSingleNode(String.Format("/nsReport:Report/nsReport:EmbeddedImages/nsReport:EmbeddedImage[@Name='{0}']", "Logo"), nsMgr)
        ' An empty data string leaves the Logo image as the template has it.
        If data <> String.Empty Then
            pic.InnerText = data
        End If

        ' These lookups take the prototypes to clone: the first Field of the first DataSet, the
        ' first TableColumn, the first TableMember, and the first header and detail cells.
        Dim field_cat As XmlNode = x.SelectSingleNode(String.Format("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection/nsReport:Body/nsReport:ReportItems/nsReport:Tablex00[@Name='{0}']/nsReport:TableColumns", ReportName_), nsMgr)
        Dim ApplicaitonField_bb As XmlNode = x.SelectSingleNode("/nsReport:Report/nsReport:DataSets/nsReport:DataSet/nsReport:Fields/nsReport:Field", nsMgr)
        Dim column_member As XmlNode = x.SelectSingleNode(String.Format("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection/nsReport:Body/nsReport:ReportItems/nsReport:Tablex00[@Name='{0}']/nsReport:TableColumnHierarchy/nsReport:TableMembers/nsReport:TableMember", ReportName_), nsMgr)
        Dim t_table_tablefirstcell As XmlNode = x.SelectSingleNode(String.Format("/nsReport:Report/nsReport:ReportSections/nsReport:ReportSection/nsReport:Body/nsReport:ReportItems/nsReport:Tablex00[@Name='{0}']/nsReport:Header/nsReport:TableRows/nsReport:TableRow[1]", ReportName_), nsMgr)
        ' The row after the first header row is treated as the detail row. It must be read before
        ' the next line reassigns t_table_tablefirstcell.
        Dim t_table_table As XmlNode = t_table_tablefirstcell.NextSibling.SelectSingleNode("nsReport:TableCells", nsMgr)
        t_table_tablefirstcell = t_table_tablefirstcell.SelectSingleNode("nsReport:TableCells", nsMgr)
        Dim field_cat_item As XmlNode = field_cat.SelectSingleNode("nsReport:TableColumn", nsMgr)
        Dim header_cell As XmlNode = t_table_tablefirstcell.SelectSingleNode("nsReport:TableCell", nsMgr)
        Dim detail_cell As XmlNode = t_table_table.SelectSingleNode("nsReport:TableCell", nsMgr)

        Dim table_width As Decimal = 0
        Dim col_width As Decimal = 0
        Dim maxcolumn_width As Decimal = 220
        Dim check_width As Boolean = True

        For Each column As DataGridViewColumn In dc.Columns
            ' Only the first grid row is inspected. A grid with no rows, or an empty first cell,
            ' keeps the column.
            If column.Visible AndAlso Not (dc.Rows.Count > 0 AndAlso Convert.ToString(dc.Rows(0).Cells(column.Index).Value).Contains("=CHAR")) Then
                ' The field is named "F_" plus HashUtilities.Md5Hex of DataPropertyName. The
                ' detail cell expression at 292 builds the same name, so cell and field refer to
                ' each other. The field's Value holds the property name itself.
                Dim ApplicaitonField_bb_new As XmlNode = ApplicaitonField_bb.CloneNode(True)
                ApplicaitonField_bb_new.SelectSingleNode("nsReport:Value", nsMgr).InnerText = column.DataPropertyName
                ApplicaitonField_bb_new.Attributes("Name").Value = "F_" & HashUtilities.Md5Hex(column.DataPropertyName)

                '重复的不插入，在Fields的Field中查找是否有相同的Value
                Dim totaladd_flag As Boolean = False
                ' The scan covers every existing field, the prototype included. Two grid columns
                ' with the same DataPropertyName therefore add one field but still two table
                ' columns.
                For Each fieldNode As XmlNode In ApplicaitonField_bb.ParentNode.ChildNodes
                    If fieldNode.FirstChild.InnerText = column.DataPropertyName Then
                        totaladd_flag = True
                        Exit For
                    End If
                Next
                If Not totaladd_flag Then
                    ApplicaitonField_bb.ParentNode.AppendChild(ApplicaitonField_bb_new)
                End If

                Dim field_cat_new As XmlNode = field_cat_item.CloneNode(True)
                Dim t_table_tablefirstcell_new As XmlNode = header_cell.CloneNode(True)
                Dim t_table_table_new As XmlNode = detail_cell.CloneNode(True)

                ' Widths are three quarters of the grid column width in px. For example, a grid
                ' width of 100 gives "75px".
                field_cat_new.SelectSingleNode("nsReport:Width", nsMgr).InnerText = CStr(column.Width * 0.75) & "px"
                t_table_tablefirstcell_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142", nsMgr).Attributes("Name").Value = "data_" & HashUtilities.Md5Hex(column.DataPropertyName)
                t_table_table_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142", nsMgr).Attributes("Name").Value = "data_price_" & HashUtilities.Md5Hex(column.DataPropertyName)

                col_width = CDec(column.Width * 0.75)
                table_width += column.Width * 0.75
                ' maxcolumn_width starts at 220. It changes at most once, when the running total
                ' first passes 220 at a column after the first. For example, widths of 150 and 150
                ' make the total 300 at index 1, so the maximum becomes 300. A first column of 300
                ' alone stops the check and keeps 220.
                If check_width Then
                    If table_width > maxcolumn_width Then
                        If index > 0 Then
                            maxcolumn_width = table_width
                        End If
                        check_width = False
                    End If
                End If

                Dim column_des As String = column.HeaderText

                t_table_tablefirstcell_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142/nsReport:Value", nsMgr).InnerText = column_des
                t_table_table_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142/nsReport:Value", nsMgr).InnerText = String.Format("=Fields!{0}.Value", "F_" & HashUtilities.Md5Hex(column.DataPropertyName))

                t_table_table_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142/nsReport:Style/nsReport:Format", nsMgr).InnerText = column.DefaultCellStyle.Format

                ' Alignment follows the column's index in the grid, not its place among the added
                ' columns.
                Select Case column.Index
                    Case 2, 3, 6, 7
                        t_table_table_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142/nsReport:Style/nsReport:TextAlign", nsMgr).InnerText = "Right"
                    Case 1, 5
                        t_table_table_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142/nsReport:Style/nsReport:TextAlign", nsMgr).InnerText = "Center"
                    Case Else
                        t_table_table_new.SelectSingleNode("nsReport:CellContents/nsReport:Textbox142/nsReport:Style/nsReport:TextAlign", nsMgr).InnerText = "General"
                End Select

                field_cat.AppendChild(field_cat_new)
                t_table_tablefirstcell.AppendChild(t_table_tablefirstcell_new)
                t_table_table.AppendChild(t_table_table_new)

                ' One TableMember is added per column, keeping the hierarchy count equal to the
                ' TableColumns count.
                column_member.ParentNode.AppendChild(column_member.CloneNode(True))
                index += 1

            End If
        Next

        '删除模板中原有的第一个节点
        field_cat.RemoveChild(field_cat.ChildNodes(0))
        ' The prototypes sit at position 0 because every clone was appended after them. If no
        ' column qualifies, these collections end up empty.
        t_table_tablefirstcell.RemoveChild(t_table_tablefirstcell.ChildNodes(0))
        t_table_table.RemoveChild(t_table_table.ChildNodes(0))
        column_member.ParentNode.RemoveChild(column_member.ParentNode.ChildNodes(0))

        Dim width_node1 As XmlNode = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Width", "Logo"), nsMgr)
        ' Logo and Textbox91 span the whole table. col_width holds the last added column's width.
        width_node1.InnerText = Convert.ToString(table_width) & "px"
        Dim width_node2 As XmlNode = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Width", "Textbox91"), nsMgr)
        width_node2.InnerText = Convert.ToString(table_width) & "px"
        Dim width_node3 As XmlNode = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Width", "Textbox57"), nsMgr)
        width_node3.InnerText = Convert.ToString(col_width) & "px"
        ' Textbox57 and Textbox103 get the last column's width and a Left of the total minus that
        ' width, so they sit over the last column. For example, columns of 75 and 150 give a Left
        ' of 75px.
        width_node3 = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Left", "Textbox57"), nsMgr)
        width_node3.InnerText = Convert.ToString(table_width - col_width) & "px"
        Dim width_node4 As XmlNode = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Width", "Rectangle52"), nsMgr)
        ' Rectangle52 gets the width chosen by the check in the loop above.
        width_node4.InnerText = Convert.ToString(maxcolumn_width) & "px"
        Dim width_node5 As XmlNode = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Width", "Textbox103"), nsMgr)
        width_node5.InnerText = Convert.ToString(col_width) & "px"
        width_node5 = x.SelectSingleNode(String.Format("//nsReport:*[@Name='{0}']/nsReport:Left", "Textbox103"), nsMgr)
        width_node5.InnerText = Convert.ToString(table_width - col_width) & "px"

        If use_imge Then
            ' With use_imge set, the first KeepWithGroup under Tablex00 becomes Before and its
            ' first FixedRows becomes 0.
            Dim title As XmlNode = x.SelectSingleNode("//nsReport:Tablex00/nsReport:KeepWithGroup", nsMgr)
            title.InnerText = "Before"
            Dim frozenrows As XmlNode = x.SelectSingleNode("//nsReport:Tablex00/nsReport:FixedRows", nsMgr)
            frozenrows.InnerText = "0"
        End If

        ' The document is only returned. Loading it into a viewer is left to the caller.
        Return x
    End Function
End Module
