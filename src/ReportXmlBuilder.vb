' Fills an embedded SpreadsheetML template by cloning template nodes once per item and appending
' each clone beside its original. Each call loads a fresh copy of the GoodAccounting.Templet.xml
' resource, so calls share no document state, and the filled XmlDocument is returned unsaved.
' CreateXmlFromDictionary finds nodes by fixed child positions, while CreateXmlFromDataColumns
' uses XPath expressions taken from ResourceStrings. Either way, the template must have exactly
' the expected layout, or a later member access on a missing node fails.
Imports System.Xml
Imports System.Reflection

Public NotInheritable Class ReportXmlBuilder

    ''' <summary>
    ''' Adds detailCount copies of the head's first child, then one title node and one body node per
    ''' dictionary entry, then detailCount copies of the footer sheet's first row child. For key
    ''' "=A" with value "x", the title gets attribute "A" and text "=A", and the body gets attribute
    ''' "A`" and text "~x®".
    ''' </summary>
    Public Function CreateXmlFromDictionary(ByVal sheetName As String, ByVal detailCount As Integer, ByVal dic As Dictionary(Of String, String)) As XmlDocument
        Dim xd As New XmlDocument()
        Using templateStream As System.IO.Stream = Assembly.GetExecutingAssembly.GetManifestResourceStream("GoodAccounting.Templet.xml")
            xd.Load(templateStream)
        End Using

        Dim xmlNsmgr As New XmlNamespaceManager(xd.NameTable)
        xmlNsmgr.AddNamespace("ns", "urn:schemas-microsoft-com:office:spreadsheet")

        Dim sheetNode As XmlNode = xd.SelectSingleNode(String.Format("ns:Workbook/ns:Worksheet[@ns:Name='{0}']", ResourceStrings.GetString(2145772527)), xmlNsmgr)
        Dim headNode As XmlNode = sheetNode.ChildNodes(0)
        Dim titleNode As XmlNode = sheetNode.ChildNodes(1).ChildNodes(0).ChildNodes(1)
        Dim bodyNode As XmlNode = sheetNode.ChildNodes(1).ChildNodes(1).ChildNodes(1)

        ' Clones are appended after the first child, which stays as the template: detailCount 0
        ' adds nothing, detailCount 3 adds three copies.
        For i As Integer = 0 To detailCount - 1
            '加行 
            Dim e As XmlNode = headNode.ChildNodes(0).Clone()
            headNode.AppendChild(e)
        Next

        For Each kvp As KeyValuePair(Of String, String) In dic
            Dim titleNode_new As XmlNode = titleNode.ChildNodes(0).Clone()
            titleNode_new.ChildNodes(0).ChildNodes(0).Attributes(0).Value = Replace(kvp.Key.ToString(), "=", String.Empty)
            titleNode_new.ChildNodes(0).ChildNodes(0).ChildNodes(2).ChildNodes(0).ChildNodes(0).ChildNodes(0).ChildNodes(0).InnerText = kvp.Key

            Dim bodyNode_new As XmlNode = bodyNode.ChildNodes(0).Clone()
            bodyNode_new.ChildNodes(0).ChildNodes(0).Attributes(0).Value = Replace(kvp.Key.ToString(), "=", String.Empty) & "`"
            bodyNode_new.ChildNodes(0).ChildNodes(0).ChildNodes(2).ChildNodes(0).ChildNodes(0).ChildNodes(0).ChildNodes(0).InnerText = "~" & kvp.Value & "®"

            titleNode.AppendChild(titleNode_new)
            bodyNode.AppendChild(bodyNode_new)
        Next

        ' The footer worksheet is found by the main sheet's name plus the suffix _页脚, using the
        ' same namespace prefix.
        Dim footNode As XmlNode = xd.SelectSingleNode(String.Format("ns:Workbook/ns:Worksheet[@ns:Name='{0}_页脚']", ResourceStrings.GetString(2145772527)), xmlNsmgr)
        Dim rowNode As XmlNode = footNode.ChildNodes(0)
        For i As Integer = 0 To detailCount - 1
            Dim e As XmlNode = rowNode.ChildNodes(0).Clone()
            rowNode.AppendChild(e)
        Next

        Return xd
    End Function

    ''' <summary>
    ''' For each column, in collection order, adds a header cell, a filter node, a group item, a
    ''' total item and a column node, all deep clones of template nodes. Column "Amt" yields cell
    ''' text and StyleID "Amt", group StyleID "sAmt" with text "Amt", and total StyleID "s=Amt" with
    ''' text from a ResourceStrings format pattern.
    ''' </summary>
    Public Function CreateXmlFromDataColumns(ByVal sheetName As String, ByVal dt As DataTable, ByVal dcc As DataColumnCollection) As XmlDocument
        Dim xd As New XmlDocument()
        Using templateStream As System.IO.Stream = Assembly.GetExecutingAssembly.GetManifestResourceStream("GoodAccounting.Templet.xml")
            xd.Load(templateStream)
        End Using

        Dim xmlNsmgr As New XmlNamespaceManager(xd.NameTable)
        xmlNsmgr.AddNamespace("ns", "urn:schemas-microsoft-com:office:spreadsheet")

        Dim sheetNode As XmlNode = xd.SelectSingleNode(String.Format(ResourceStrings.GetString(2145771664), ResourceStrings.GetString(2145772527)), xmlNsmgr)
        Dim cellNode As XmlNode = xd.SelectSingleNode(ResourceStrings.GetString(2145771762), xmlNsmgr)
        Dim columnNode As XmlNode = xd.SelectSingleNode(String.Format(ResourceStrings.GetString(2145771577), ResourceStrings.GetString(2145772527)), xmlNsmgr)
        Dim groupNode As XmlNode = xd.SelectSingleNode(String.Format(ResourceStrings.GetString(2145771910), ResourceStrings.GetString(2145772527)), xmlNsmgr)
        ' The total node is reached through the group node's next sibling, so it must be read
        ' before groupNode is replaced by its child on the next line.
        Dim totalNode As XmlNode = groupNode.NextSibling.SelectSingleNode(ResourceStrings.GetString(2145771806), xmlNsmgr)
        groupNode = groupNode.SelectSingleNode(ResourceStrings.GetString(2145771806), xmlNsmgr)
        Dim filterNode As XmlNode = sheetNode.SelectSingleNode(ResourceStrings.GetString(2145771777), xmlNsmgr)
        Dim groupItem As XmlNode = groupNode.SelectSingleNode(ResourceStrings.GetString(2145771817), xmlNsmgr)
        Dim totalItem As XmlNode = totalNode.SelectSingleNode(ResourceStrings.GetString(2145771817), xmlNsmgr)
        For Each dc As DataColumn In dcc
            '加行
            Dim row As XmlNode = cellNode.CloneNode(True)
            row.SelectSingleNode("ns:Data", xmlNsmgr).InnerText = dc.ColumnName
            row.Attributes.Item("ss:StyleID").Value = dc.ColumnName
            cellNode.ParentNode.AppendChild(row)

            Dim filterCopy As XmlNode = filterNode.CloneNode(True)
            Dim groupCopy As XmlNode = groupItem.CloneNode(True)
            Dim totalCopy As XmlNode = totalItem.CloneNode(True)
            groupCopy.SelectSingleNode(ResourceStrings.GetString(2145771891), xmlNsmgr).Attributes.Item("ss:StyleID").Value = "s" & dc.ColumnName
            totalCopy.SelectSingleNode(ResourceStrings.GetString(2145771891), xmlNsmgr).Attributes.Item("ss:StyleID").Value = "s=" & dc.ColumnName
            groupCopy.SelectSingleNode(ResourceStrings.GetString(2145773247), xmlNsmgr).InnerText = dc.ColumnName
            totalCopy.SelectSingleNode(ResourceStrings.GetString(2145773247), xmlNsmgr).InnerText = String.Format(ResourceStrings.GetString(2145773081), dc.ColumnName)

            sheetNode.AppendChild(filterCopy)
            groupNode.AppendChild(groupCopy)
            totalNode.AppendChild(totalCopy)
            columnNode.ParentNode.AppendChild(columnNode.CloneNode(True))
        Next
        Return xd
    End Function

End Class
