' Builds RDLC report definitions from the visible columns of a DataGridView and loads them, or a
' ready-made report, into a ReportViewer. BuildTableReport and BuildGroupedReport each load an
' embedded template, clone one prototype field, column size and row cell for every visible column,
' drop the prototypes, and write the summed column width into report parameters.
' BuildGroupedReport also fills a third row and adds a Hidden element to one report parameter.
' ConfigureReportViewer picks the definition by ReportSource, serializing a built XmlDocument to
' UTF-8 when one is needed, then binds data, sets parameters, can export a PDF and adds a print
' button to the viewer's toolbar. When the builders are called from ConfigureReportViewer, their
' exceptions end in its message box.
Imports Microsoft.Reporting.WinForms
Imports System.Reflection
Imports System.Xml
Imports System.Xml.XPath
Imports System.IO
Imports System.Text

Partial Module LedgerReports

    ''' <summary>
    ''' 产生下单单打印报表
    ''' </summary>
    ''' <param name="报表位置">内置报表的路径，备用XML的路径</param>
    ''' <param name="名称">报表上的单据名称</param>
    ''' <param name="窗体列">窗体的数据格</param>
    ''' <param name="表头">标题头</param>
    ''' <param name="列宽限制">是否开启列宽限制</param>
    ''' <returns>返回生成好的XML文档</returns>
    ''' <remarks>生成销售单、生产单用</remarks>
    Public Function BuildTableReport(ByVal 报表位置 As String, ByVal 名称 As String, ByVal 窗体列 As DataGridView, ByVal 表头 As String, ByVal 列宽限制 As Boolean) As System.Xml.XmlDocument
        Dim xmlDoc As New System.Xml.XmlDocument(), xnu As XmlNamespaceManager
        ' 报表位置 is used as a manifest resource name of the executing assembly; an unknown name
        ' gives Nothing and Load then throws.
        Using resourceStream As System.IO.Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(报表位置)
            xmlDoc.Load(resourceStream)
        End Using
        xnu = New XmlNamespaceManager(xmlDoc.NameTable)
        ' Unprefixed XPath steps such as //Fields/Field or TablixMember match only elements with
        ' no namespace, while the ns: steps (Width, Textbox, Value, Style) need the DataSet
        ' namespace, so the template must keep exactly that split.
        xnu.AddNamespace("ns", "http://tempuri.org/DataSet.xsd")
        xnu.AddNamespace("rd", "http://schemas.microsoft.com/SQLServer/reporting/reportdesigner")
        Dim xnd, xnl As XmlNode
        Dim xnoNamequeshi As XmlNode = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "Caption"), xnu)
        ' VB compares Nothing as equal to String.Empty, so both an empty and a missing caption
        ' keep the template's default Caption value.
        If 表头 <> String.Empty Then xnoNamequeshi.InnerText = 表头

        ' Every node looked up here must exist in the template: the TablixMember under the
        ' TypeName whose text equals 名称, the first Field, the Children of the element named 名称,
        ' and its first TablixRow; a missing one throws NullReferenceException further down.
        Dim xnc = xmlDoc.SelectSingleNode(String.Format("//TypeName[text()='{0}']/../TablixMember", 名称), xnu)
        Dim xno As XmlNode = xmlDoc.SelectSingleNode("//Fields/Field", xnu)
        Dim xnListt = xmlDoc.SelectSingleNode(String.Format("//*[@Name='{0}']/Children", 名称), xnu)
        Dim xnRow As XmlNode = xmlDoc.SelectSingleNode(String.Format("//*[@Name='{0}']/TablixBody/TablixRows/TablixRow", 名称), xnu)
        ' The data row must be the very next sibling of the header row; xnRow gets header cells
        ' and xnRow2 gets value cells.
        Dim xnRow2 As XmlNode = xnRow.NextSibling.SelectSingleNode("TablixCells", xnu)
        xnRow = xnRow.SelectSingleNode("TablixCells", xnu)

        xnl = xnc.SelectSingleNode("TablixHeader/Size", xnu)
        xnd = xnRow.SelectSingleNode("TablixCell", xnu)
        Dim xnd2 As XmlNode = xnRow2.SelectSingleNode("TablixCell", xnu)
        ' 合并值 accumulates column widths in points. 总宽度 starts at 220 and is the width written to
        ' Body and Tablix when 列宽限制 is set.
        Dim 合并值 As Decimal = 0
        Dim 列宽 As Decimal = 0
        Dim index As Integer
        Dim Boolkzbz As Boolean = True
        Dim 总宽度 As Decimal = 220
        For Each colum As DataGridViewColumn In 窗体列.Columns
            If colum.Visible Then
                Dim xnoValue2 As XmlNode
                Dim xnoName As XmlNode
                Dim xnoae As XmlNode
                Dim xnoFormat As XmlNode
                ' The cloned Field keeps the property name in SqlTypeName and is named "ske" plus
                ' the HashUtilities.Md5Hex result, the same name the value expressions below refer
                ' to.
                xnoValue2 = xno.CloneNode(True)

                xnoValue2.SelectSingleNode("rd:SqlTypeName", xnu).InnerText = colum.DataPropertyName
                xnoValue2.Attributes("Name").Value = "ske" & HashUtilities.Md5Hex(colum.DataPropertyName)
                Dim Bool的 As Boolean = False
                ' The first child of each existing Field is compared with the raw
                ' DataPropertyName; on a match the clone is not appended, but the cells are still
                ' built for this column.
                For Each po As XmlNode In xno.ParentNode.ChildNodes

                    If po.FirstChild.InnerText = colum.DataPropertyName Then


                        Bool的 = True

                        Exit For


                    End If

                Next
                If Not Bool的 Then xno.ParentNode.AppendChild(xnoValue2)
                xnoName = xnl.CloneNode(True)
                xnoae = xnd.CloneNode(True)
                xnoFormat = xnd2.CloneNode(True)

                ' Grid pixels are scaled by 0.75 to points: a column 100 wide gives "75pt", one
                ' 101 wide gives "75.75pt".
                xnoName.SelectSingleNode("ns:Width", xnu).InnerText = colum.Width * 0.75 & "pt"
                xnoae.SelectSingleNode("ns:Textbox", xnu).Attributes("Name").Value = "te" & HashUtilities.Md5Hex(colum.DataPropertyName)
                xnoFormat.SelectSingleNode("ns:Textbox", xnu).Attributes("Name").Value = "tes" & HashUtilities.Md5Hex(colum.DataPropertyName)

                列宽 = colum.Width * 0.75
                合并值 += colum.Width * 0.75
                ' 总宽度 changes at most once, the first time the running total passes 220, and only
                ' when that column is not the first visible one. Widths 120, 120, 120 give totals
                ' 90, 180, 270, so 总宽度 becomes 270. A first column of 300 gives 225 at index 0, so
                ' 总宽度 stays 220 and the check is switched off.
                If Boolkzbz Then
                    If 合并值 > 总宽度 Then
                        If index > 0 Then
                            总宽度 = 合并值
                        End If
                        Boolkzbz = False
                    End If
                End If
                Dim displayName As String = colum.HeaderText
                ' The first matching rule wins, so a name containing both 数量 and 金额 gets the "数/"
                ' prefix. The "*" patterns match the keyword anywhere, while "*备注" matches only a
                ' name ending with it.
                If colum.DataPropertyName.ToLower Like "*数量**" Then
                    displayName = "数/" & colum.HeaderText
                ElseIf colum.DataPropertyName.ToLower Like "*价格**" Or colum.DataPropertyName.ToLower Like "*单价**" Then
                    displayName = "价/" & colum.HeaderText
                ElseIf colum.DataPropertyName.ToLower Like "*金额**" Or colum.DataPropertyName.ToLower Like "*总价**" Then
                    displayName = "款/" & colum.HeaderText

                ElseIf colum.DataPropertyName.ToLower Like "*备注" Then
                    displayName = "注/" & colum.HeaderText

                End If
                xnoae.SelectSingleNode("ns:Value", xnu).InnerText = displayName

                If colum.DataPropertyName = "id" Then
                    ' The id column shows a running distinct count, which numbers the rows. Every
                    ' other column shows blank for a null value and otherwise its value.
                    xnoFormat.SelectSingleNode("ns:Value", xnu).InnerText = String.Format("=RunningValue(Fields!{0}.Value, Countdistinct, Nothing)", "ske" & HashUtilities.Md5Hex(colum.DataPropertyName))
                Else
                    xnoFormat.SelectSingleNode("ns:Value", xnu).InnerText = String.Format("=iif(IsNothing(Fields!{0}.Value),"""",Fields!{0}.Value)", "ske" & HashUtilities.Md5Hex(colum.DataPropertyName))
                End If
                ' The grid column's format is written first; the numeric and DateTime cases below
                ' overwrite it, so it only survives for other value types.
                xnoFormat.SelectSingleNode("ns:Style/ns:Format", xnu).InnerText = colum.DefaultCellStyle.Format
                Select Case colum.ValueType
                    Case GetType(Int32), GetType(Int64), GetType(Decimal), GetType(Double)
                        xnoFormat.SelectSingleNode("ns:Style/ns:TextAlign", xnu).InnerText = "Left"
                        ' With the .NET format "#", 3.6 prints as "4" and zero prints as an empty
                        ' string.
                        xnoFormat.SelectSingleNode("ns:Style/ns:Format", xnu).InnerText = "#"


                    Case GetType(DateTime)
                        xnoFormat.SelectSingleNode("ns:Style/ns:TextAlign", xnu).InnerText = "Center"
                        ' A date on the 5th of a month prints as "05日".
                        xnoFormat.SelectSingleNode("ns:Style/ns:Format", xnu).InnerText = "dd日"


                    Case Else
                        xnoFormat.SelectSingleNode("ns:Style/ns:TextAlign", xnu).InnerText = "Center"


                End Select
                ' Clones are appended in the order of the grid's visible columns, so the size,
                ' header cell and value cell with the same position belong to the same column.
                xnc.AppendChild(xnoName)
                xnRow.AppendChild(xnoae)
                xnRow2.AppendChild(xnoFormat)
                ' The Children node of the element named 名称 is duplicated once per visible column
                ' under its parent.
                xnListt.ParentNode.AppendChild(xnListt.CloneNode(True))
                index += 1
            End If
        Next
        ' The first child of each container that received clones is removed, leaving only the
        ' nodes appended in the loop after it.
        xnc.RemoveChild(xnc.ChildNodes(0))
        xnRow.RemoveChild(xnRow.ChildNodes(0))
        xnRow2.RemoveChild(xnRow2.ChildNodes(0))
        xnListt.ParentNode.RemoveChild(xnListt.ParentNode.ChildNodes(0))
        Dim xnoPage As XmlNode
        xnoPage = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "Width"), xnu)
        ' Width, PageWidth and lieWidth all get the summed width. With no visible column the loop
        ' adds nothing, so they become "0pt".
        xnoPage.InnerText = Convert.ToString(合并值) & "pt"
        Dim xnoSheet As XmlNode
        xnoSheet = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "PageWidth"), xnu)
        xnoSheet.InnerText = Convert.ToString(合并值) & "pt"
        Dim xnoData2 As XmlNode
        xnoData2 = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "lieWidth"), xnu)
        xnoData2.InnerText = Convert.ToString(合并值) & "pt"
        Dim xnImage As XmlNode
        xnImage = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "IWidth"), xnu)
        ' IWidth is the total minus 162 points: a total of 270 gives "108pt", and no visible
        ' column gives "-162pt".
        xnImage.InnerText = Convert.ToString(合并值 - 162) & "pt"
        Dim xnoBody As XmlNode
        Dim xnoTablix As XmlNode
        ' Body and tablix widths (the Width beside Body and the tablix's Width, in points like the
        ' column widths) are written only when 列宽限制 is set; otherwise the template's sizes stay.
        If 列宽限制 Then
            xnoBody = xmlDoc.SelectSingleNode("//rd:Body/../rd:Width", xnu)
            xnoBody.InnerText = 总宽度 + 0 & "pt"
            xnoTablix = xmlDoc.SelectSingleNode("//ns:Tablix/ns:Width", xnu)
            xnoTablix.InnerText = 总宽度 - 0 & "pt"
        End If

        Return xmlDoc
    End Function

    ''' <summary>
    ''' Works like BuildTableReport, but uses three template rows: a title row whose text is kept
    ''' only for the first visible column, a row of prefixed header names and a row of values. It
    ''' also treats 重量 and empty property names as prefix keywords and adds a Hidden element to the
    ''' report parameter named 名称.
    ''' </summary>
    Public Function BuildGroupedReport(ByVal 报表位置 As String, ByVal 名称 As String, ByVal 窗体列 As DataGridView, ByVal 表头 As String, ByVal 列宽限制 As Boolean) As System.Xml.XmlDocument
        Dim xmlDoc As New System.Xml.XmlDocument(), xnu As XmlNamespaceManager
        Using resourceStream As System.IO.Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(报表位置)
            xmlDoc.Load(resourceStream)
        End Using
        xnu = New XmlNamespaceManager(xmlDoc.NameTable)
        xnu.AddNamespace("ns", "http://tempuri.org/DataSet.xsd")
        xnu.AddNamespace("rd", "http://schemas.microsoft.com/SQLServer/reporting/reportdesigner")
        Dim xnd, xnl As XmlNode
        Dim xnoNamequeshi As XmlNode = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "Caption"), xnu)
        If 表头 <> String.Empty Then xnoNamequeshi.InnerText = 表头
        Dim xnc = xmlDoc.SelectSingleNode(String.Format("//TypeName[text()='{0}']/../TablixMember", 名称), xnu)
        Dim xno As XmlNode = xmlDoc.SelectSingleNode("//Fields/Field", xnu)
        Dim xnListt = xmlDoc.SelectSingleNode(String.Format("//*[@Name='{0}']/Children", 名称), xnu)
        Dim xnRow As XmlNode = xmlDoc.SelectSingleNode(String.Format("//*[@Name='{0}']/TablixBody/TablixRows/TablixRow", 名称), xnu)
        Dim xnRow2 As XmlNode = xnRow.NextSibling.SelectSingleNode("TablixCells", xnu)
        ' The second and third TablixRow must follow the first as its next two siblings.
        Dim xnRow3 As XmlNode = xnRow.NextSibling.NextSibling.SelectSingleNode("TablixCells", xnu)
        xnRow = xnRow.SelectSingleNode("TablixCells", xnu)

        xnl = xnc.SelectSingleNode("TablixHeader/Size", xnu)
        xnd = xnRow.SelectSingleNode("TablixCell", xnu)
        Dim xnd2 As XmlNode = xnRow2.SelectSingleNode("TablixCell", xnu)
        Dim xnd3 As XmlNode = xnRow3.SelectSingleNode("TablixCell", xnu)
        Dim 合并值 As Decimal = 0
        Dim 列宽 As Decimal = 0
        Dim index As Integer
        Dim Boolkzbz As Boolean = True
        Dim 总宽度 As Decimal = 220
        For Each colum As DataGridViewColumn In 窗体列.Columns
            If colum.Visible Then
                Dim xnoValue2 As XmlNode
                Dim xnoName As XmlNode
                Dim xnoae As XmlNode
                Dim xnoFormat As XmlNode
                Dim xnoFormat2 As XmlNode
                xnoValue2 = xno.CloneNode(True)
                xnoValue2.SelectSingleNode("rd:SqlTypeName", xnu).InnerText = colum.DataPropertyName
                xnoValue2.Attributes("Name").Value = "ske" & HashUtilities.Md5Hex(colum.DataPropertyName)
                Dim Bool的 As Boolean = False
                For Each po As XmlNode In xno.ParentNode.ChildNodes

                    ' Unlike BuildTableReport, this check compares against the hashed "ske" name,
                    ' the name given to the Field clones.
                    If po.FirstChild.InnerText = "ske" & HashUtilities.Md5Hex(colum.DataPropertyName) Then


                        Bool的 = True

                        Exit For


                    End If

                Next
                If Not Bool的 Then xno.ParentNode.AppendChild(xnoValue2)


                xnoName = xnl.CloneNode(True)
                xnoae = xnd.CloneNode(True)
                xnoFormat2 = xnd2.CloneNode(True)
                xnoFormat = xnd3.CloneNode(True)
                xnoName.SelectSingleNode("ns:Width", xnu).InnerText = colum.Width * 0.75 & "pt"
                xnoae.SelectSingleNode("ns:Textbox", xnu).Attributes("Name").Value = "te" & HashUtilities.Md5Hex(colum.DataPropertyName)
                ' Text boxes are named "te", "ts" and "tes" plus the hash for the title, header
                ' and value rows, so the names stay distinct within a column.
                xnoFormat2.SelectSingleNode("ns:Textbox", xnu).Attributes("Name").Value = "ts" & HashUtilities.Md5Hex(colum.DataPropertyName)
                xnoFormat.SelectSingleNode("ns:Textbox", xnu).Attributes("Name").Value = "tes" & HashUtilities.Md5Hex(colum.DataPropertyName)
                列宽 = colum.Width * 0.75
                合并值 += colum.Width * 0.75
                If Boolkzbz Then
                    If 合并值 > 总宽度 Then
                        If index > 0 Then
                            总宽度 = 合并值
                        End If
                        Boolkzbz = False
                    End If
                End If
                Dim displayName As String = colum.HeaderText
                ' Names containing 重量 also get the "数/" prefix here.
                If colum.DataPropertyName.ToLower Like "*重量**" Or colum.DataPropertyName.ToLower Like "*数量**" Then
                    displayName = "数/" & colum.HeaderText
                ElseIf colum.DataPropertyName.ToLower Like "*价格**" Or colum.DataPropertyName.ToLower Like "*单价**" Then
                    displayName = "价/" & colum.HeaderText
                ElseIf colum.DataPropertyName.ToLower Like "*金额**" Or colum.DataPropertyName.ToLower Like "*总价**" Then
                    displayName = "款/" & colum.HeaderText

                ElseIf colum.DataPropertyName.ToLower Like "" Or colum.DataPropertyName.ToLower Like "*备注" Then
                    displayName = "注/" & colum.HeaderText

                End If
                ' Only the first visible column keeps the template's text in the title row; every
                ' later title cell is emptied.
                If index > 0 Then
                    xnoae.SelectSingleNode("ns:Value", xnu).InnerText = String.Empty

                End If
                xnoFormat2.SelectSingleNode("ns:Value", xnu).InnerText = displayName

                If colum.DataPropertyName = "id" Then
                    xnoFormat.SelectSingleNode("ns:Value", xnu).InnerText = String.Format("=RunningValue(Fields!{0}.Value, Countdistinct, Nothing)", "ske" & HashUtilities.Md5Hex(colum.DataPropertyName))
                Else
                    xnoFormat.SelectSingleNode("ns:Value", xnu).InnerText = String.Format("=iif(IsNothing(Fields!{0}.Value),"""",Fields!{0}.Value)", "ske" & HashUtilities.Md5Hex(colum.DataPropertyName))
                End If
                xnoFormat.SelectSingleNode("ns:Style/ns:Format", xnu).InnerText = colum.DefaultCellStyle.Format
                Select Case colum.ValueType
                    Case GetType(Int32), GetType(Int64), GetType(Decimal), GetType(Double)
                        xnoFormat.SelectSingleNode("ns:Style/ns:TextAlign", xnu).InnerText = "Left"
                        xnoFormat.SelectSingleNode("ns:Style/ns:Format", xnu).InnerText = "#"
                    Case GetType(DateTime)
                        xnoFormat.SelectSingleNode("ns:Style/ns:TextAlign", xnu).InnerText = "Center"
                        xnoFormat.SelectSingleNode("ns:Style/ns:Format", xnu).InnerText = "dd日"

                    Case Else
                        xnoFormat.SelectSingleNode("ns:Style/ns:TextAlign", xnu).InnerText = "Center"


                End Select
                xnc.AppendChild(xnoName)
                xnRow.AppendChild(xnoae)
                xnRow2.AppendChild(xnoFormat2)
                xnRow3.AppendChild(xnoFormat)

                xnListt.ParentNode.AppendChild(xnListt.CloneNode(True))
                index += 1
            End If
        Next
        xnc.RemoveChild(xnc.ChildNodes(0))
        xnRow.RemoveChild(xnRow.ChildNodes(0))
        xnRow2.RemoveChild(xnRow2.ChildNodes(0))
        xnRow3.RemoveChild(xnRow3.ChildNodes(0))

        xnListt.ParentNode.RemoveChild(xnListt.ParentNode.ChildNodes(0))

        ' The parameter named 名称 must exist, or the loop below throws NullReferenceException.
        Dim xnoData As XmlNode = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']", 名称), xnu)
        Dim xnoHid As XmlElement

        For Each ii As XmlNode In xnoData.ChildNodes

            If ii Is xnoData.FirstChild Then

                xnoHid = xmlDoc.CreateElement("Hidden", xnu.LookupNamespace("ns"))
                ' After the loop, index equals the number of visible columns, so that count
                ' becomes the Hidden element's text.
                xnoHid.InnerText = index
                ii.FirstChild.AppendChild(xnoHid)
            Else
                ' Setting InnerXml empties a node without removing it, so the ChildNodes
                ' enumeration is not disturbed.
                ii.InnerXml = String.Empty

            End If

        Next

        Dim xnoPage As XmlNode
        xnoPage = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "Width"), xnu)
        xnoPage.InnerText = Convert.ToString(合并值) & "pt"
        Dim xnoData2 As XmlNode
        xnoData2 = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "lieWidth"), xnu)
        xnoData2.InnerText = Convert.ToString(合并值) & "pt"
        Dim xnImage As XmlNode
        xnImage = xmlDoc.SelectSingleNode(String.Format("//rd:ReportParameter[@Name='{0}']/rd:DefaultValue", "IWidth"), xnu)
        xnImage.InnerText = Convert.ToString(合并值 - 162) & "pt"
        Dim xnoBody As XmlNode
        Dim xnoTablix As XmlNode
        If 列宽限制 Then
            xnoBody = xmlDoc.SelectSingleNode("//rd:Body/../rd:Width", xnu)
            xnoBody.InnerText = 总宽度 + 0 & "pt"
            xnoTablix = xmlDoc.SelectSingleNode("//ns:Tablix/ns:Width", xnu)

            xnoTablix.InnerText = 总宽度 - 0 & "pt"
        End If
        Return xmlDoc
    End Function


    ''' <param name="表格">报表所在的表格</param>
    ''' <param name="报表">报表查看器</param>
    ''' <param name="报表位置">报表的文件路径</param>
    ''' <param name="资料源">数据源</param>
    ''' <param name="参数">报表参数集合</param>
    ''' <param name="增加打印">增加首个按钮字样为打印</param>
    ''' <param name="需要导出">是否导出为PDF文件</param>
    ''' <param name="报表来源">报表的来源</param>
    ''' <remarks>报表的资料集的名称为Info_DataSourse</remarks>
    Public Sub ConfigureReportViewer(
 ByVal 表格 As DataGridView,
 ByVal 报表 As ReportViewer,
 ByVal 报表位置 As String,
 ByVal 资料源 As BindingSource,
 ByVal 资料源名称 As String,
 ByVal 参数 As ReportParameterCollection,
 ByVal 增加打印 As Boolean,
 ByVal 需要导出 As Boolean,
 ByVal 报表来源 As ReportSource,
 ByVal 列限制 As Boolean
 )

        ' The collection must contain a Caption parameter with at least one value, or this throws.
        ' Any exception in the Try, including one from the builders, ends in the message box.
        Try
            Dim 表头 As String = 参数("Caption").Values(0)

            报表.ProcessingMode = ProcessingMode.Local

            报表.Reset()

            ' Embedded and Url point the viewer at an existing definition; the other three cases
            ' build one and load it from a stream. Any other value leaves no definition set after
            ' Reset.
            Select Case 报表来源
                Case ReportSource.Embedded
                    报表.LocalReport.ReportEmbeddedResource = 报表位置

                Case ReportSource.Url
                    报表.LocalReport.ReportPath = 报表位置
                Case ReportSource.新单
                    ''生成一张新的报表
                    Dim xmlDoc As XmlDocument = BuildTableReport(报表位置, "Info_DataSourse", 表格, 表头, 列限制)
                    ' The built document is serialized to UTF-8 bytes because LoadReportDefinition
                    ' reads the definition from a stream.
                    Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(xmlDoc.OuterXml)

                    ''转为流传入报表中
                    Dim xmlStream As New MemoryStream(byteArray)

                    ''将XML文件的配置信息和数据传入报表中，显示最终效果
                    报表.LocalReport.LoadReportDefinition(xmlStream)
                Case ReportSource.订货单加数量
                    Dim xmlDoc As XmlDocument = BuildReportFromGrid(报表位置, "Info_DataSourse", 表格, 表头, 列限制)
                    Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(xmlDoc.OuterXml)
                    Dim xmlStream As New MemoryStream(byteArray)
                    报表.LocalReport.LoadReportDefinition(xmlStream)
                Case ReportSource.订货单加数量2
                    Dim xmlDoc As XmlDocument = BuildGroupedReport(报表位置, "Info_DataSourse", 表格, 表头, 列限制)
                    Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(xmlDoc.OuterXml)
                    Dim xmlStream As New MemoryStream(byteArray)
                    报表.LocalReport.LoadReportDefinition(xmlStream)
            End Select


            报表.LocalReport.DataSources.Clear()

            ' 资料源名称 must match the dataset name used in the loaded definition, or the report finds
            ' no data.
            Dim re As New ReportDataSource()
            re.Name = 资料源名称
            re.Value = 资料源
            报表.LocalReport.DataSources.Add(re)
            报表.LocalReport.DisplayName = 表头
            ''设置参数
            报表.LocalReport.SetParameters(参数)

            报表.RefreshReport()
            报表.SetDisplayMode(DisplayMode.PrintLayout)

            报表.ZoomMode = ZoomMode.Percent


            If 需要导出 Then

                ' The PDF is rendered from the same LocalReport, after data and parameters have
                ' been set.
                Dim bytes As Byte() = 报表.LocalReport.Render("PDF", String.Empty, String.Empty, String.Empty, String.Empty, Nothing, Nothing)

                ' The file is named after the caption, written to the current working directory
                ' and overwritten if it exists.
                Using stream As New FileStream(表头 & ".pdf", FileMode.Create)

                    ' 导出文件

                    stream.Write(bytes, 0, bytes.Length)

                End Using
            End If


            ''修改源窗体工具栏
            If 增加打印 Then
                ' These fixed child indexes must match the viewer's control tree, and item 12 must
                ' be a ToolStripButton; otherwise the cast or indexing throws and the Catch shows
                ' the message.
                Dim mm As ToolStrip = DirectCast(报表.Controls(0).Controls(0).Controls(2).Controls(1).Controls(0), ToolStrip)
                Dim Pprint_Click_Action As EventHandler

                Dim iPrint As ToolStripButton = DirectCast(mm.Items(12), ToolStripButton)

                Dim printHandler As New ButtonHandler
                printHandler.Button = iPrint
                Pprint_Click_Action = New EventHandler(AddressOf printHandler.OnClick)

                ' Across 430, 453 and 456 the same delegate is added to the MainForm7 menu item
                ' once or twice and removed once. One registration remains only when the viewer
                ' has a parent form, and each such call adds another.
                AddHandler My.Forms.MainForm7.打印PToolStripMenuItem.Click, Pprint_Click_Action

                报表.Controls(0).Controls(0).Controls(2).Controls(1).Cursor = Cursors.Default

                Dim newPrint As New ToolStripButton

                With newPrint
                    .DisplayStyle = ToolStripItemDisplayStyle.Text
                    .Name = "solute"
                    .Size = New System.Drawing.Size(23, 22)
                    .Text = "立即打印"
                    .Visible = True
                    .Enabled = True
                End With

                ''加个立即打印的事件

                mm.Items.Add(newPrint)

                ' The new button gets a click handler only when the viewer already sits on a form;
                ' it clicks the viewer's own print button.
                If 报表.ParentForm IsNot Nothing Then
                    AddHandler newPrint.Click, Pprint_Click_Action
                    AddHandler My.Forms.MainForm7.打印PToolStripMenuItem.Click, Pprint_Click_Action
                End If
                ''恢复PRINT
                RemoveHandler My.Forms.MainForm7.打印PToolStripMenuItem.Click, Pprint_Click_Action
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub
    ''' <summary>
    ''' Walks the control tree depth-first, recursing into every child that has children of its own.
    ''' It always returns Nothing and leaves the controls unchanged.
    ''' </summary>
    Private Function VisitControls(ByVal e As Control) As Object
        Dim index As Integer = 0


        For Each pp As Control In e.Controls



            If pp.Controls.Count > 0 Then
                VisitControls(pp)

            End If
            index += 1

        Next

        Return Nothing

    End Function
End Module
