' Turns XML trees into formatted text and collected HierarchyNode entries, reads printer
' capabilities through System.Drawing.Printing, and builds or parses account records. AppendNodes
' walks the tree recursively, appending to a caller-owned StringBuilder, and uses ReadNodeTable to
' turn an element's children into a name-to-text table. Each printer helper creates its own
' PrinterSettings and sets PrinterName first, so the helpers share no state and can be called in
' any order. Several helpers fill a caller-supplied key template by replacing placeholder tokens
' with resolution or paper values. LoadAccountRecord fills a record from a database row, and
' ParseCode checks an account code level by level against a template table of known prefixes.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Partial Module LedgerReports
    ''' <summary>
    ''' Replaced with a new, empty builder on every GetPrinterInfo call.
    ''' </summary>
    Private _outputBuilder As StringBuilder

    ''' <summary>
    ''' Recursive and post-order: a matching child's descendants are appended to sb before the
    ''' child's own text. sbarssc gathers a HierarchyNode for each first-kind element whose second
    ''' child has non-empty text. Children whose names are not among the three resource names are
    ''' passed over without recursion.
    ''' </summary>
    Private Sub AppendNodes(ByVal sb As StringBuilder, ByVal node As System.Xml.XmlNode, ByVal sbarssc As List(Of HierarchyNode))

        Dim sbss As String = String.Empty
        Dim strc As String = String.Empty


        For Each child As System.Xml.XmlNode In node.ChildNodes

            sbss += child.Name

            If (New String() {ResourceStrings.GetString(2145698379), ResourceStrings.GetString(2145698374), ResourceStrings.GetString(2145698418)}).Contains(child.Name) Then

                strc = String.Empty
                sbss = String.Empty

                ' Recursion runs before this element's own text is built, so nested matches appear
                ' in sb ahead of their parent.
                AppendNodes(sb, child, sbarssc)

                Select Case child.Name

                    Case ResourceStrings.GetString(2145698379)

                        ' Requires at least two child nodes, because the second child's text
                        ' supplies the node name.
                        If Not child.ChildNodes(1).InnerText = String.Empty Then
                            sbarssc.Add(New HierarchyNode With
                                     {
                                         .Name = child.ChildNodes(1).InnerText,
                                         .Reference = String.Empty
                                     })
                        End If

                        Dim fc As System.Xml.XmlNode = child.FirstChild
                        ' When the first child has another name, strc stays empty and the Append
                        ' below adds nothing.
                        If fc.Name = ResourceStrings.GetString(2145698409) Then

                            ' strc becomes a composite format template around the first child's
                            ' text, and the later String.Format calls fill its placeholders.
                            strc = ResourceStrings.GetString(2145698404) & fc.InnerText & ResourceStrings.GetString(2145698697)

                            Dim i As Integer = 0
                            Dim foundSuccess As Boolean = False

                            ' Finds the index of the first child with the given name that has
                            ' children of its own. For children [a, b, X(with children)], i ends
                            ' at 2. When there is no such child, i ends equal to the child count
                            ' and foundSuccess stays False.
                            For Each nodess As Xml.XmlNode In child.ChildNodes

                                If nodess.Name = ResourceStrings.GetString(2145698730) And nodess.ChildNodes.Count > 0 Then

                                    foundSuccess = True

                                    Exit For
                                End If

                                i += 1

                            Next

                            If foundSuccess Then

                                Dim hs As String = ResourceStrings.GetString(2145698782) & child.ChildNodes(1).InnerText & ResourceStrings.GetString(2145698763)
                                ' Only the fourth case changes hs, replacing it entirely. If
                                ' several such nodes exist, the last one wins. The other three
                                ' cases only build a table.
                                For Each nodes As Xml.XmlNode In child.ChildNodes(i).ChildNodes

                                    Select Case nodes.Name
                                        Case ResourceStrings.GetString(2145698757)
                                            ReadNodeTable(nodes)

                                        Case ResourceStrings.GetString(2145698795)
                                            ReadNodeTable(nodes)

                                        Case ResourceStrings.GetString(2145698791)
                                            ReadNodeTable(nodes)

                                        Case ResourceStrings.GetString(2145698580)
                                            Dim t As Hashtable = ReadNodeTable(nodes)
                                            ' Needs a third child on nodes and a table entry for
                                            ' the key. A missing key returns Nothing from the
                                            ' Hashtable and adds nothing to the concatenation.
                                            hs = ResourceStrings.GetString(2145698563) & nodes.ChildNodes(2).InnerText & ResourceStrings.GetString(2145698611) & t(ResourceStrings.GetString(2145698014)) & ResourceStrings.GetString(2145697994)

                                    End Select

                                Next

                                ' Placeholder 0 receives hs, or the plain second-child text in the
                                ' Else branch, and placeholder 1 receives a fixed resource string.
                                strc = String.Format(strc, hs, ResourceStrings.GetString(2145698040))

                            Else
                                strc = String.Format(strc, child.ChildNodes(1).InnerText, ResourceStrings.GetString(2145698040))
                            End If

                            ' Reuses i from 1, so the first child, which was already used as the
                            ' template source, is skipped. Children matching the first two names
                            ' match and do nothing.
                            For i = 1 To child.ChildNodes.Count - 1
                                Select Case child.ChildNodes(i).Name
                                    Case ResourceStrings.GetString(2145698038)

                                    Case ResourceStrings.GetString(2145698730)

                                    Case ResourceStrings.GetString(2145698029)
                                        Dim str As String = String.Empty

                                        For Each nodes As Xml.XmlNode In child.ChildNodes(i).ChildNodes

                                            Select Case nodes.Name
                                                Case ResourceStrings.GetString(2145697822)
                                                    ' Elements with this one name contribute a fixed
                                                    ' prefix plus their text. All other elements
                                                    ' contribute their own name, a separator and their
                                                    ' text. Every entry ends with the same terminator.
                                                    str += ResourceStrings.GetString(2145697802) & nodes.InnerText & ResourceStrings.GetString(2145763727)
                                                Case Else
                                                    str += nodes.Name & ResourceStrings.GetString(2145779059) & nodes.InnerText & ResourceStrings.GetString(2145763727)
                                            End Select

                                        Next

                                        ' Formats the already-formatted strc a second time, so
                                        ' only a {0} still left in strc after the first Format
                                        ' receives str.
                                        strc = String.Format(strc, str)

                                End Select


                            Next
                        End If

                        sb.Append(strc)
                        Exit Select

                    Case ResourceStrings.GetString(2145698374)
                        ' The second element kind uses a fixed template filled with its second
                        ' child's text. The third kind is only recursed into and adds no text of
                        ' its own.
                        strc = ResourceStrings.GetString(2145697848)
                        strc = String.Format(strc, child.ChildNodes(1).InnerText)
                        sb.Append(strc)

                End Select


            End If


        Next

    End Sub


    ''' <summary>
    ''' Returns one entry per child node, so the count matches node.ChildNodes.Count. Each entry has
    ''' empty Name and Reference, and the children's contents are not read.
    ''' </summary>
    Private Function ReadEntries(ByVal node As System.Xml.XmlNode) As List(Of HierarchyNode)

        Dim s As New List(Of HierarchyNode)

        For Each child As System.Xml.XmlNode In node.ChildNodes
            s.Add(New HierarchyNode With
                        {
                            .Name = String.Empty,
                            .Reference = String.Empty
                        })

        Next

        Return s
    End Function

    ''' <summary>
    ''' Maps each child's Name to its InnerText. An element with no children yields an empty table.
    ''' Hashtable.Add throws ArgumentException when two children share a name, and text nodes enter
    ''' the table under their own node name.
    ''' </summary>
    Private Function ReadNodeTable(ByVal node As System.Xml.XmlNode) As Hashtable

        Dim t As New Hashtable


        For Each el As System.Xml.XmlNode In node.ChildNodes
            t.Add(el.Name, el.InnerText)
        Next

        Return t

    End Function

    Function GetInstalledPrinters() As List(Of String)

        Dim listt As New List(Of String)

        Dim str As String

        ' Copies the installed printer names in the order PrinterSettings.InstalledPrinters
        ' enumerates them.
        For Each str In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
            listt.Add(str)
        Next
        Return listt

    End Function

    Function GetDefaultPrinter() As String

        Dim str As String = String.Empty
        ' A new PrintDocument starts with the system default printer's settings, so its
        ' PrinterName is the default printer's name.
        Dim doc As New System.Drawing.Printing.PrintDocument


        str = doc.DefaultPageSettings.PrinterSettings.PrinterName

        Return str

    End Function

    ''' <summary>
    ''' Produces one string per resolution the printer reports. Replace acts on the lowercased key,
    ''' so only lowercase occurrences of the tokens match, and the rest of myKey comes back
    ''' lowercased. Replace substitutes every occurrence, so a resolution of 600 by 600 puts "600"
    ''' wherever either token appears.
    ''' </summary>
    Function GetResolutionNames(ByRef sPrtName As String, ByVal myKey As String) As List(Of String)

        Dim listt As New List(Of String)

        Dim lstResX As String = String.Empty
        Dim lstResY As String = String.Empty


        Dim cpNew As New System.Drawing.Printing.PrinterSettings

        Dim sKey As String

        ' Must be set before reading PrinterResolutions, which otherwise describe the default
        ' printer.
        cpNew.PrinterName = sPrtName


        For Each r As System.Drawing.Printing.PrinterResolution In cpNew.PrinterResolutions

            lstResX = Format(r.X)
            lstResY = Format(r.Y)
            sKey = myKey.ToLower
            sKey = Replace(sKey, ResourceStrings.GetString(2145697896), lstResX)
            sKey = Replace(sKey, ResourceStrings.GetString(2145697894), lstResY)
            listt.Add(sKey)
        Next

        Return listt

    End Function


    ''' <summary>
    ''' Fills the key the same way as GetResolutionNames, but from the printer's default page
    ''' resolution, and returns a single string.
    ''' </summary>
    Function GetDefaultResolution(ByRef sPrtName As String, ByVal myKey As String) As String

        Dim strKey As String = String.Empty

        Dim lstResX As String = String.Empty
        Dim lstResY As String = String.Empty

        Dim cp As New System.Drawing.Printing.PrinterSettings

        Dim key As String

        cp.PrinterName = sPrtName

        lstResX = Format(cp.DefaultPageSettings.PrinterResolution.X)
        lstResY = Format(cp.DefaultPageSettings.PrinterResolution.Y)

        key = myKey.ToLower
        key = Replace(key, ResourceStrings.GetString(2145697896), lstResX)
        key = Replace(key, ResourceStrings.GetString(2145697894), lstResY)
        strKey = key
        GetDefaultResolution = strKey

        Return strKey
    End Function

    ''' <summary>
    ''' Uses the PrinterSettings the caller passes in rather than building new settings from a name,
    ''' so the result reflects whatever printer and defaults the caller has already applied.
    ''' </summary>
    Function FormatResolution(ByRef sPrtName As PrinterSettings, ByVal myKey As String) As String

        Dim strKey As String = String.Empty
        Dim str As String = String.Empty

        Dim lstResX As String = String.Empty
        Dim lstresY As String = String.Empty

        Dim cp As PrinterSettings = sPrtName

        Dim key As String

        lstResX = Format(cp.DefaultPageSettings.PrinterResolution.X)
        lstresY = Format(cp.DefaultPageSettings.PrinterResolution.Y)

        key = myKey.ToLower
        key = Replace(key, ResourceStrings.GetString(2145697896), lstResX)
        key = Replace(key, ResourceStrings.GetString(2145697894), lstresY)
        strKey = key
        str = strKey

        Return str
    End Function

    ''' <summary>
    ''' PaperSize dimensions are in hundredths of an inch, so dividing by 100 gives inches: 850 by
    ''' 1100 becomes "8.5" and "11" in the current culture's number format. Contains tests the
    ''' original myKey while Replace acts on the lowercased copy. The paper name is inserted after
    ''' lowercasing and keeps its case.
    ''' </summary>
    Function GetPaperSizeNames(ByVal sPrtName As String, ByVal myKey As String) As List(Of String)

        Dim listt As New List(Of String)

        Dim strKey As String
        Dim lstPaperWidth As String = String.Empty
        Dim lstPaperHeight As String = String.Empty

        Dim cpNew As New System.Drawing.Printing.PrinterSettings
        cpNew.PrinterName = sPrtName


        For Each p As System.Drawing.Printing.PaperSize In cpNew.PaperSizes
            strKey = myKey.ToLower
            lstPaperWidth = Format((p.Width / 100))
            lstPaperHeight = Format((p.Height / 100))

            If myKey.Contains(ResourceStrings.GetString(2145697896)) Then
                strKey = Replace(strKey, ResourceStrings.GetString(2145697896), lstPaperWidth)
            End If
            If myKey.Contains(ResourceStrings.GetString(2145697894)) Then
                strKey = Replace(strKey, ResourceStrings.GetString(2145697894), lstPaperHeight)
            End If
            If myKey.Contains(ResourceStrings.GetString(2145698204)) Then
                strKey = Replace(strKey, ResourceStrings.GetString(2145698204), p.PaperName)
            End If

            listt.Add(strKey)
        Next

        Return listt

    End Function

    ''' <summary>
    ''' Fills the key the same way as GetPaperSizeNames, using the printer's default paper size, and
    ''' returns the result through the function name.
    ''' </summary>
    Function FormatDefaultPaperSize(ByRef sPrtName As String, ByVal myKey As String) As String
        Dim strKey As String = String.Empty
        Dim lstPaperWidth As String = String.Empty
        Dim lstPaperHeight As String = String.Empty
        Dim lstPaperName_Renamed As String

        Dim cp As New System.Drawing.Printing.PrinterSettings
        cp.PrinterName = sPrtName


        lstPaperWidth = Format((cp.DefaultPageSettings.PaperSize.Width / 100))
        lstPaperHeight = Format((cp.DefaultPageSettings.PaperSize.Height / 100))
        strKey = myKey.ToLower

        If myKey.Contains(ResourceStrings.GetString(2145697896)) Then
            strKey = Replace(strKey, ResourceStrings.GetString(2145697896), lstPaperWidth)
        End If
        If myKey.Contains(ResourceStrings.GetString(2145697894)) Then
            strKey = Replace(strKey, ResourceStrings.GetString(2145697894), lstPaperHeight)
        End If
        If myKey.Contains(ResourceStrings.GetString(2145698204)) Then
            strKey = Replace(strKey, ResourceStrings.GetString(2145698204), cp.DefaultPageSettings.PaperSize.PaperName)
        End If

        FormatDefaultPaperSize = strKey
        lstPaperName_Renamed = strKey
    End Function

    Function GetPaperSources(ByVal sPrtName As String) As List(Of String)

        Dim listt As New List(Of String)

        Dim cp As New System.Drawing.Printing.PrinterSettings
        cp.PrinterName = sPrtName


        ' Lists the source names in the order the printer reports them.
        For Each ps As System.Drawing.Printing.PaperSource In cp.PaperSources
            listt.Add(ps.SourceName)
        Next

        Return listt

    End Function
    ''' <summary>
    ''' Returns the source name from the printer's default page settings.
    ''' </summary>
    Function GetDefaultPaperSource(ByRef sPrtName As String) As String
        Dim sPaperSource_Renamed As String = String.Empty

        Dim cp As New System.Drawing.Printing.PrinterSettings
        cp.PrinterName = sPrtName


        sPaperSource_Renamed = cp.DefaultPageSettings.PaperSource.SourceName

        GetDefaultPaperSource = sPaperSource_Renamed

    End Function

    ''' <summary>
    ''' Returns 2 for landscape and 1 for portrait. strval holds the number as a String and is
    ''' converted to Orientation2 on return.
    ''' </summary>
    Function GetDefaultOrientation(ByRef sPrtName As String) As Orientation2
        Dim strval As String = String.Empty

        Dim cp As New System.Drawing.Printing.PrinterSettings
        cp.PrinterName = sPrtName

        If cp.DefaultPageSettings.Landscape = True Then
            strval = 2
        Else
            strval = 1
        End If

        Return strval
    End Function

    Function SupportsColor(ByRef sPrtName As String) As Boolean

        Dim isColor As Boolean

        Dim cp As New System.Drawing.Printing.PrinterSettings
        cp.PrinterName = sPrtName

        ' Reads SupportsColor only after PrinterName is set, so the answer belongs to the named
        ' printer.
        isColor = cp.SupportsColor

        Return isColor

    End Function

    ''' <summary>
    ''' winspool entry points. A handle from OpenPrinter is released with ClosePrinter. GetPrinter
    ''' reports the required buffer size through dwNeeded when dwBuf is too small. CharSet.Auto
    ''' marshals strings as Unicode on Windows, matching the W entry point.
    ''' </summary>
    <DllImport("winspool.drv", EntryPoint:="OpenPrinterW", ExactSpelling:=True, CharSet:=CharSet.Auto, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Function OpenPrinter(ByVal pPrinterName As String, ByRef phPrinter As System.IntPtr, ByVal pDefault As System.IntPtr) As Boolean
    End Function
    <DllImport("winspool.drv", EntryPoint:="GetPrinterW", ExactSpelling:=True, CharSet:=CharSet.Auto, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Function GetPrinter(ByVal hPrinter As System.IntPtr, ByVal dwLevel As Integer, ByVal pPrinter As System.IntPtr, ByVal dwBuf As Integer, ByRef dwNeeded As Integer) As Boolean
    End Function
    <DllImport("winspool.drv", EntryPoint:="ClosePrinter", ExactSpelling:=True, CharSet:=CharSet.Auto, SetLastError:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Function ClosePrinter(ByVal hPrinter As System.IntPtr) As Boolean
    End Function


    ''' <summary>
    ''' Reads one printer's details through System.Drawing.Printing. A failure shows a message box
    ''' and yields Nothing, so callers must handle Nothing.
    ''' </summary>
    Private Function ReadPrinterInfo(ByVal PrinterName As String) As PrinterInfo
        Try
            Dim ps As New PrinterSettings With {.PrinterName = PrinterName}
            ' IsValid is False when the name matches no installed printer. Throwing here sends
            ' that case through the same catch as any other failure.
            If Not ps.IsValid Then Throw New InvalidPrinterException(ps)
            Return New PrinterInfo With {.PrinterName = ps.PrinterName, .PaperSizes = ps.PaperSizes}
        Catch ex As Exception
            MessageBox.Show(ex.Message, ResourceStrings.GetString(2145772190), MessageBoxButtons.OK)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Resets the shared builder before each lookup. Returns Nothing when ReadPrinterInfo fails.
    ''' </summary>
    Public Function GetPrinterInfo(ByVal sprtName As String) As PrinterInfo

        ' inits
        _outputBuilder = New StringBuilder

        Dim o As PrinterInfo = ReadPrinterInfo(sprtName)

        Return o

    End Function

    ''' <summary>
    ''' Compares raw width and height in hundredths of an inch, for example "827", separator,
    ''' "1169", against tabText. Every match is assigned, so the last matching size wins. With no
    ''' match, e keeps its paper size.
    ''' </summary>
    Public Sub SetPaperSizeByName(ByRef o As System.Drawing.Printing.PrinterSettings, ByRef e As System.Drawing.Printing.PageSettings, ByVal tabText As String)

        For i As Integer = 0 To o.PaperSizes.Count - 1

            If (o.PaperSizes.Item(i).Width.ToString & ResourceStrings.GetString(2145766840) & o.PaperSizes.Item(i).Height.ToString) = tabText Then
                e.PaperSize = o.PaperSizes.Item(i)

            End If

        Next

    End Sub

    Function LoadAccountRecord(ByVal accountCode As String) As StringJoiner.DataRecord

        Dim _lm As New StringJoiner.DataRecord

        ' Doubling apostrophes, so O'Neil becomes O''Neil, keeps the code inside the quoted
        ' literal the SQL text wraps around it.
        Dim sql As String = ResourceStrings.GetString(2145698185) & Replace(accountCode, "'", "''") & ResourceStrings.GetString(2145761518)

        Dim dt As DataTable = QueryTable(sql)

        ' With no row, only IsVisible is set and every other field keeps its default. With several
        ' rows, only the first is read.
        If dt.Rows.Count = 0 Then
            _lm.IsVisible = False
        Else

            With _lm
                .IsVisible = True
                ' CBool and CStr throw InvalidCastException when a column holds DBNull.
                .IsLocked = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698284)))
                .IsPrinted = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698067)))
                .IsDeleted = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698060)))
                .IsReviewed = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698110)))
                .IsDefault = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698092)))
                .IsPosted = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698140)))
                .IsClosed = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698114)))

                .IsLinked = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698162)))
                .IsActive = CBool(dt.Rows(0)(ResourceStrings.GetString(2145698150)))
                .IsHidden = CBool(dt.Rows(0)(ResourceStrings.GetString(2145699467)))

                .Caption = CStr(dt.Rows(0)(ResourceStrings.GetString(2145699461)))
                .Code = accountCode

                .Tag = CStr(dt.Rows(0)(ResourceStrings.GetString(2145774702)))

            End With
        End If

        LoadAccountRecord = _lm
    End Function

    ''' <summary>
    ''' Walks levels 1 to SavedCounts.Year, where currDigitSizeInt is the cumulative prefix length,
    ''' and compares the code's length with it. With segment lengths 1, 2 and 3 the boundaries are
    ''' 1, 3 and 6. For "10203" (length 5), prefixes "1" and "102" are looked up, then level 3
    ''' rejects the length because 5 is less than 6. For "102030", level 3 matches exactly.
    ''' </summary>
    Function ParseCode(ByVal accountCode As String, ByVal template As Hashtable) As StringJoiner.DataRecord


        Dim _lm As New StringJoiner.DataRecord

        With _lm
            .Code = accountCode
            .IsEnabled = True
        End With

        Dim ReportQ As String = accountCode

        Dim currDigitSizeInt As Integer = 0

        For j As Integer = 1 To AppInfo.CurrentData.SavedCounts.Year

            currDigitSizeInt += AppInfo.CurrentData.SavedCounts.SegmentLength(j)

            Select Case accountCode.Length
                Case currDigitSizeInt
                    Try

                        If template.ContainsKey(accountCode.Substring(0, currDigitSizeInt)) Then

                            ' ReportQ starts as the code and collects each found prefix's Label,
                            ' so Note shows the chain of parent labels.
                            ReportQ &= ResourceStrings.GetString(2145772170) & CType(template.Item(accountCode.Substring(0, currDigitSizeInt)), StringJoiner.DataRecord).Label

                            _lm = CType(template.Item(accountCode.Substring(0, currDigitSizeInt)), StringJoiner.DataRecord)

                            With _lm
                                .Note = ReportQ
                                .IsEnabled = False
                                .IsVisible = True
                                ' Key must take Amount before Amount is cleared to 0.
                                .Key = .Amount
                                .Amount = 0
                                .Owner = accountCode & ResourceStrings.GetString(2145699510)
                            End With

                            Return _lm

                        Else

                            ' _lm may already hold the parent record taken at the previous level.
                            ' In that case Reference becomes the parent's code and Memo the
                            ' parent's caption. At level 1 it is the fresh record, and Reference
                            ' becomes accountCode.
                            _lm.Label = String.Empty
                            _lm.Reference = _lm.Code
                            _lm.Code = accountCode
                            _lm.IsVisible = False
                            _lm.Note = ReportQ & ResourceStrings.GetString(2145772170)
                            _lm.Level = j
                            _lm.Memo = _lm.Caption

                            ' Takes the code's last segment, whose width is SegmentLength(j).
                            ' Non-numeric text or a value above 32767 makes Convert.ToInt16 throw,
                            ' which the Catch below handles. A segment such as "00" parses as 0
                            ' and disables the record.
                            Dim m As String = accountCode.Substring(accountCode.Length - AppInfo.CurrentData.SavedCounts.SegmentLength(j), AppInfo.CurrentData.SavedCounts.SegmentLength(j))

                            If Convert.ToInt16(m) = 0 Then
                                _lm.Owner = (ResourceStrings.GetString(2145699547) & ResourceStrings.GetString(2145766832).PadLeft(AppInfo.CurrentData.SavedCounts.SegmentLength(j), "0"c) & ResourceStrings.GetString(2145699528))
                                _lm.IsEnabled = False
                            End If

                            Return _lm

                        End If
                    Catch ex As Exception
                        ' Any failure in this branch shows a message and returns Nothing instead
                        ' of a record.
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                        Return Nothing
                    End Try
                ' The code is longer than this level's boundary. A found prefix becomes _lm and is
                ' carried into the next level as the parent.
                Case Is > currDigitSizeInt

                    Try
                        If template.ContainsKey(accountCode.Substring(0, currDigitSizeInt)) Then

                            ReportQ &= ResourceStrings.GetString(2145772170) & CType(template.Item(accountCode.Substring(0, currDigitSizeInt)), StringJoiner.DataRecord).Label

                            _lm = CType(template.Item(accountCode.Substring(0, currDigitSizeInt)), StringJoiner.DataRecord)

                            ' At the last level the code is still longer than every segment
                            ' combined, so the record is disabled. No Return follows, so the loop
                            ' ends and the record is returned at the end of the function.
                            If j = AppInfo.CurrentData.SavedCounts.Year Then

                                _lm.Owner = ResourceStrings.GetString(2145699527)
                                _lm.IsEnabled = False
                                _lm.Reference = _lm.Code
                            End If

                        Else
                            ' A missing intermediate prefix stops the walk. Owner names the level
                            ' and the missing prefix.
                            _lm.IsEnabled = False
                            _lm.Owner = (ResourceStrings.GetString(2145761145) & j & ResourceStrings.GetString(2145699552) & accountCode.Substring(0, currDigitSizeInt) & ResourceStrings.GetString(2145699347))
                            Return _lm
                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                        Return Nothing
                    End Try
                ' The length falls between two boundaries, so level j rejects it.
                Case Is < currDigitSizeInt
                    _lm.IsEnabled = False
                    _lm.Owner = (ResourceStrings.GetString(2145699340) & j & ResourceStrings.GetString(2145699385))
                    Return _lm
            End Select

        Next


        ' Reached when the last level finds a prefix for an over-long code, or when
        ' SavedCounts.Year is below 1. In the second case this is the fresh record, with Code set
        ' and IsEnabled True.
        Return _lm
    End Function


End Module
