' Stand-in for the Microsoft.Reporting.WinForms report viewer (a renderer no served package holds).
' It carries only the members the program calls. It keeps the report definition, data sources and
' parameters the program hands it, so the program's own report code runs to the end, but it renders
' nothing: the viewer shows an empty page and Render returns an empty byte array.
Imports System.Collections.ObjectModel
Imports System.IO

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local = 0
        Remote = 1
    End Enum

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        Percent = 2
    End Enum

    ''' <summary>A processing warning; the stand-in produces none.</summary>
    Public NotInheritable Class Warning
    End Class

    ''' <summary>Raised when a local report cannot be processed.</summary>
    Public Class LocalProcessingException
        Inherits Exception
    End Class

    Public NotInheritable Class ReportParameter
        Private ReadOnly _values As New List(Of String)

        Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
            Me.New(name, New String() {value}, visible)
        End Sub

        Public Sub New(ByVal name As String, ByVal values As String(), ByVal visible As Boolean)
            Me.Name = name
            Me.Visible = visible
            _values.AddRange(values)
        End Sub

        Public Property Name As String
        Public Property Visible As Boolean

        Public ReadOnly Property Values As List(Of String)
            Get
                Return _values
            End Get
        End Property
    End Class

    Public NotInheritable Class ReportParameterCollection
        Inherits Collection(Of ReportParameter)

        ''' <summary>The parameter of that name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportParameter
            Get
                For Each p As ReportParameter In Me
                    If p.Name = name Then Return p
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public NotInheritable Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public NotInheritable Class LocalReport
        Private ReadOnly _dataSources As New ReportDataSourceCollection
        Private ReadOnly _parameters As New ReportParameterCollection

        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
        Public Property DisplayName As String

        ''' <summary>The report definition text last loaded through LoadReportDefinition.</summary>
        Public Property Definition As String

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>The parameters last set.</summary>
        Public ReadOnly Property Parameters As ReportParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Sub LoadReportDefinition(ByVal report As Stream)
            Using reader As New StreamReader(report)
                Definition = reader.ReadToEnd()
            End Using
        End Sub

        Public Sub Refresh()
        End Sub

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Dim old As ReportParameter = _parameters(p.Name)
                If old IsNot Nothing Then _parameters.Remove(old)
                _parameters.Add(p)
            Next
        End Sub

        ''' <summary>Nothing is rendered: the result is an empty byte array and no streams or warnings.</summary>
        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            mimeType = String.Empty
            encoding = String.Empty
            fileNameExtension = String.Empty
            streams = New String() {}
            warnings = New Warning() {}
            Return New Byte() {}
        End Function
    End Class

    ''' <summary>
    ''' The viewer control. The program reaches the print button by position
    ''' (Controls(0).Controls(0).Controls(2).Controls(1).Controls(0) is the toolbar, its item 12 the
    ''' print button), so the stand-in lays out its panels and toolbar that way; the page area stays empty.
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Private _localReport As New LocalReport
        Private ReadOnly _documentMap As New Panel With {.Dock = DockStyle.Left, .Width = 0}

        Public Sub New()
            Dim body As New Panel With {.Dock = DockStyle.Fill}
            Dim inner As New Panel With {.Dock = DockStyle.Fill}
            Dim page As New Panel With {.Dock = DockStyle.Fill, .BackColor = SystemColors.AppWorkspace}
            Dim toolbarArea As New Panel With {.Dock = DockStyle.Top, .Height = 25}
            Dim toolbarHost As New Panel With {.Dock = DockStyle.Fill}
            Dim toolbar As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
            For i As Integer = 0 To 11
                toolbar.Items.Add(New ToolStripSeparator)
            Next
            toolbar.Items.Add(New ToolStripButton("Print...") With {.Name = "print"})
            toolbarHost.Controls.Add(toolbar)
            toolbarArea.Controls.Add(New Panel With {.Dock = DockStyle.Left, .Width = 0})
            toolbarArea.Controls.Add(toolbarHost)
            inner.Controls.Add(page)
            inner.Controls.Add(_documentMap)
            inner.Controls.Add(toolbarArea)
            body.Controls.Add(inner)
            Controls.Add(body)
        End Sub

        Public Property ProcessingMode As ProcessingMode = ProcessingMode.Remote
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        Public Property ZoomPercent As Integer = 100

        Public Property DocumentMapWidth As Integer
            Get
                Return _documentMap.Width
            End Get
            Set(ByVal value As Integer)
                _documentMap.Width = value
            End Set
        End Property

        Public ReadOnly Property DisplayMode As DisplayMode = DisplayMode.Normal

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ''' <summary>Drops the loaded definition, data sources and parameters.</summary>
        Public Sub Reset()
            _localReport = New LocalReport
        End Sub

        Public Sub RefreshReport()
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            _DisplayMode = mode
        End Sub
    End Class

End Namespace
