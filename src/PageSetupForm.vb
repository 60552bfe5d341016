' Lets the user edit page values held in AppInfo.CurrentData.Display, either by typing them or by
' picking a paper size reported by the default printer, and then either storing them, checking a
' chosen file path, or exporting them into an XML file. Load fills a name-to-PaperSize table and
' copies the Display values into the text boxes. The radio buttons and combo box then rewrite the
' boxes, and OK or Export copy the boxes back into the same shared Display object. Both use one
' box-to-property pairing, the reverse of Load's.
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Xml

Public NotInheritable Class PageSetupForm

    ''' <summary>
    ''' Maps each paper name shown in PaperSizeComboBox to its PaperSize; the combo box item itself
    ''' is the lookup key, so both must be filled together as in Load.
    ''' </summary>
    Private paperSizes As Hashtable

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PageSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        paperSizes = New Hashtable()
        ' The dialog is never shown; with a fresh PrintDocument it only gives access to the
        ' default printer's settings.
        Dim pageSetupDialog As PageSetupDialog = New PageSetupDialog()
        pageSetupDialog.Document = New PrintDocument()
        ' With no printer installed the paper list cannot be read; the boxes below still load.
        If pageSetupDialog.PrinterSettings.IsValid Then
            For Each pageSize As PaperSize In pageSetupDialog.PrinterSettings.PaperSizes
                ' A driver may list one paper name twice; the first size is kept.
                If paperSizes.ContainsKey(pageSize.PaperName) Then Continue For
                Me.PaperSizeComboBox.Items.Add(pageSize.PaperName)
                paperSizes.Add(pageSize.PaperName, pageSize)
            Next
        End If
        ' The caption names the default printer even when IsValid was false and the paper list
        ' stayed empty.
        Me.PaperSizeLabel.Text = "默认打印机(&R) " & pageSetupDialog.PrinterSettings.PrinterName
        ' Each box gets one Display property, paired exactly as OkButton_Click and
        ' ExportButton_Click write them back.
        Me.PaperHeightBox.Text = AppInfo.CurrentData.Display.ScaleX
        Me.PaperWidthBox.Text = AppInfo.CurrentData.Display.ScaleY
        Me.TopMarginBox.Text = AppInfo.CurrentData.Display.OffsetX
        Me.BottomMarginBox.Text = AppInfo.CurrentData.Display.OffsetY
        Me.RightMarginBox.Text = AppInfo.CurrentData.Display.Width
        Me.LeftMarginBox.Text = AppInfo.CurrentData.Display.Height
        Me.FooterMarginBox.Text = AppInfo.CurrentData.Display.Opacity
        Me.HeaderMarginBox.Text = AppInfo.CurrentData.Display.Spacing
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Try
            ' Custom mode stores the boxes and logs them; the other mode only checks that a file
            ' path is filled in and exists, and stores nothing.
            If Me.CustomMarginsRadio.Checked Then
                With AppInfo.CurrentData.Display
                    .ScaleX = PaperHeightBox.Text
                    .ScaleY = PaperWidthBox.Text
                    .OffsetX = TopMarginBox.Text
                    .OffsetY = BottomMarginBox.Text
                    .Width = RightMarginBox.Text
                    .Height = LeftMarginBox.Text
                    .Opacity = FooterMarginBox.Text
                    .Spacing = HeaderMarginBox.Text
                    .ShowLegend = False
                End With
                ' Logs the eight values just stored, read back from Display rather than from the
                ' boxes.
                LedgerReports.WriteLog("页边距:{上:" & AppInfo.CurrentData.Display.ScaleX & ",下:" & AppInfo.CurrentData.Display.ScaleY & ",左:" & AppInfo.CurrentData.Display.OffsetX &
                       ",右:" & AppInfo.CurrentData.Display.OffsetY & "},页脚:{左:" & AppInfo.CurrentData.Display.Width & ",右:" & AppInfo.CurrentData.Display.Height &
                       ",上:" & AppInfo.CurrentData.Display.Opacity & ",下:" & AppInfo.CurrentData.Display.Spacing & "}")
            Else
                If Me.ImportPathBox.Text.Trim.Length = 0 Then Throw New Exception("您需要指定普通模式默认打印机文件的路径    。")
                If Not IO.File.Exists(Me.ImportPathBox.Text) Then Throw New Exception("您指定的普通模式默认打印机文件不存在。")
            End If
            ' Reached only when no check above threw, so the caller sees Yes only for accepted
            ' input.
            DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        Catch ex As Exception
            ' Any exception, including the two path checks, shows its message and leaves the form
            ' open for correction.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub PaperSizeComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaperSizeComboBox.SelectedValueChanged
        If Me.PresetSizeRadio.Checked Then
            ' PaperSize reports hundredths of an inch, and multiplying by 2.54/100 gives
            ' centimetres, so a height of 1169 becomes 29.6926. With PresetSizeRadio checked, the
            ' height goes to the height box; otherwise the two values are swapped.
            Me.PaperHeightBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Height * 2.54 / 100
            Me.PaperWidthBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Width * 2.54 / 100
        Else
            Me.PaperHeightBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Width * 2.54 / 100
            Me.PaperWidthBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Height * 2.54 / 100
        End If
    End Sub

    Private Sub PresetSizeRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresetSizeRadio.CheckedChanged
        ' Changing the radio before any paper is chosen would look up a missing key, so the boxes
        ' are left alone.
        If Me.PaperSizeComboBox.SelectedItem Is Nothing Then Exit Sub
        If Me.PresetSizeRadio.Checked Then
            ' Same conversion and swap as the combo box handler, so switching the radio re-derives
            ' both boxes from the selected paper.
            Me.PaperHeightBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Height * 2.54 / 100
            Me.PaperWidthBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Width * 2.54 / 100
        Else
            Me.PaperHeightBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Width * 2.54 / 100
            Me.PaperWidthBox.Text = CType(paperSizes(Me.PaperSizeComboBox.SelectedItem), PaperSize).Height * 2.54 / 100
        End If
    End Sub

    Private Sub ResetAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllButton.Click
        ' Only fills the boxes; nothing reaches Display until OK or Export runs.
        Me.PaperHeightBox.Text = 29.7
        Me.PaperWidthBox.Text = 21
        Me.TopMarginBox.Text = 2
        Me.BottomMarginBox.Text = 2
        Me.RightMarginBox.Text = 0
        Me.LeftMarginBox.Text = 0
        Me.FooterMarginBox.Text = 0
        Me.HeaderMarginBox.Text = 0
    End Sub

    Private Sub ResetMarginsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMarginsButton.Click
        Me.PaperHeightBox.Text = 29.7
        Me.PaperWidthBox.Text = 21
        Me.TopMarginBox.Text = 2
        Me.BottomMarginBox.Text = 2
        Me.RightMarginBox.Text = 0
        Me.LeftMarginBox.Text = 0
        ' Differs from ResetAllButton_Click only in the footer and header boxes, which get 2.46
        ' instead of 0.
        Me.FooterMarginBox.Text = 2.46
        Me.HeaderMarginBox.Text = 2.46
    End Sub

    Private Sub CustomMarginsRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomMarginsRadio.CheckedChanged
        ' The two modes are exclusive: custom mode enables the size group and Export, and the
        ' other enables the path box and its browse button.
        Me.SettingsPageGroup.Enabled = Me.CustomMarginsRadio.Checked
        Me.ExportButton.Enabled = Me.CustomMarginsRadio.Checked
        Me.ImportPathBox.Enabled = Not Me.CustomMarginsRadio.Checked
        Me.BrowseButton.Enabled = Me.ImportPathBox.Enabled
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        Dim openfileDialog As New OpenFileDialog
        With openfileDialog
            .Multiselect = False
            .CheckPathExists = True
            ' Only .exe files are offered, and the chosen path is what OkButton_Click checks for
            ' existence.
            .Filter = "可执行文件(*.exe)|*.exe"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.ImportPathBox.Text = .FileName
            End If
        End With
    End Sub

    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Try
            Dim saveFileDialog As New SaveFileDialog
            With saveFileDialog
                .Filter = "打印机配置名(*.printer.hjz)|*.printer.hjz"
                .Title = "请指定导出打印机配置存到哪个文件"
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                .FileName = "输入您想保存到的打印机配置名.printer.hjz"
            End With
            If saveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim file As String = saveFileDialog.FileName
                Dim xmlDocument As XmlDocument = New XmlDocument()
                ' The template is an embedded resource; if that name is not found, the stream is
                ' Nothing and Load fails, which the Catch reports.
                Using configStream As System.IO.Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream("PrinterConfig.xml")
                    xmlDocument.Load(configStream)
                End Using
                ' Export writes the boxes into the shared Display object before saving, so those
                ' values stay in effect even if the form is then cancelled. ShowLegend is True
                ' here but False on OK.
                With AppInfo.CurrentData.Display
                    .ScaleX = PaperHeightBox.Text
                    .ScaleY = PaperWidthBox.Text
                    .OffsetX = TopMarginBox.Text
                    .OffsetY = BottomMarginBox.Text
                    .Width = RightMarginBox.Text
                    .Height = LeftMarginBox.Text
                    .Opacity = FooterMarginBox.Text
                    .Spacing = HeaderMarginBox.Text
                    .ShowLegend = True
                    .Title = String.Empty
                End With
                Dim resultDocument As XmlDocument = LedgerReports.UpdateReportSettings(xmlDocument, AppInfo.CurrentData.Display)
                ' Passing through XElement re-serialises the XML as indented text without an XML
                ' declaration before the UTF-8 encoding.
                Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(System.Xml.Linq.XElement.Parse(resultDocument.InnerXml).ToString())
                ' FileMode.Create replaces any existing file of that name.
                Using fs As New System.IO.FileStream(file, IO.FileMode.Create)
                    fs.Write(bytes, 0, bytes.Length)
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try

    End Sub
End Class
