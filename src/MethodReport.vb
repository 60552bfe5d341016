''' <summary>
''' Assm Info
''' </summary>
Public NotInheritable Class MethodReport
    ''' <summary>
    ''' The caller member
    ''' </summary>
    Private Caller As Reflection.MethodBase
    ''' <summary>
    ''' Ctor
    ''' </summary>
    ''' <param name="Caller">调用者</param>
    Public Sub New(ByVal Caller As Reflection.MethodBase)
        ' Stored once; every getter below reads the type, assembly and name from this method.
        Me.Caller = Caller
    End Sub
    ''' <summary>
    ''' New
    ''' </summary>
    ''' <param name="Caller">调用者</param>
    Public Sub New(ByVal Caller As StackFrame)
        Me.Caller = Caller.GetMethod()
    End Sub
    Public Function GetProductName() As String
        ' Read from this project's application info rather than from the caller's assembly, so it
        ' can differ from GetAssemblyVersion's source.
        GetProductName = My.Application.Info.ProductName
    End Function
    Public Function GetAssemblyVersion() As String
        ' Uses the assembly of the type the method was reflected from, and includes every version
        ' component that is set.
        GetAssemblyVersion = Caller.ReflectedType.Assembly.GetName().Version.ToString()
    End Function
    Public Function GetTypeName() As String
        ' Gives the simple type name without its namespace.
        GetTypeName = Caller.ReflectedType.Name
    End Function
    Public Function GetMethodName() As String
        GetMethodName = Caller.Name
    End Function
    ''' <summary>
    ''' Shows the assemble information in String
    ''' </summary>
    ''' <returns>Returns the string</returns>
    Public Function BuildReport(ByVal title As String) As String
        Dim sb As New System.Text.StringBuilder
        sb.Append(System.Environment.NewLine)
        ' The resource string is used as a format string, with the product name as its placeholder
        ' value.
        sb.AppendFormat(ResourceStrings.GetString(2145811334), GetProductName())
        sb.Append(System.Environment.NewLine)
        ' Takes the version from AppInfo rather than from GetAssemblyVersion.
        sb.AppendFormat(ResourceStrings.GetString(2145811373), AppInfo.AppVersion)
        sb.Append(System.Environment.NewLine)
        sb.Append(ResourceStrings.GetString(2145811400))
        sb.Append(System.Environment.NewLine)
        ' The title goes last, with no trailing newline, so the report begins with a newline and
        ' ends with the title text.
        sb.Append(title)
        BuildReport = sb.ToString()
    End Function
End Class
