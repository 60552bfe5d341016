Imports System.IO
Imports System.Reflection
Imports System.Reflection.Emit
Imports GoodAccounting

Public Class FormulaTests

    ' As MainForm8 uses it in its cell editing: cell text with a leading "=", result read back through its text.
    Private Shared Function Calc(ByVal formula As String) As Double
        Return Double.Parse(CStr(New FormulaEvaluator().Evaluate(formula)))
    End Function

    <Fact>
    Public Sub OperatorsFollowTheirPrecedence()
        Assert.Equal(7.0, Calc("=1+2*3"))
        Assert.Equal(9.0, Calc("=(1+2)*3"))
        Assert.Equal(11.0, Calc("=2^3+3"))
        Assert.Equal(2.0, Calc("=1+7 Mod 3*2"))
    End Sub

    <Fact>
    Public Sub NegationBindsLooserThanPowerAndFolds()
        Assert.Equal(-4.0, Calc("=-2^2"))
        Assert.Equal(-6.0, Calc("=-(1+2)*2"))
        Assert.Equal(3.0, Calc("=--3"))
    End Sub

    <Fact>
    Public Sub IntegerDivisionDropsTheFraction()
        Assert.Equal(3.0, Calc("=7\2"))
        Assert.Equal(5000000000.0, Calc("=10000000000\2"))
    End Sub

    <Fact>
    Public Sub ValReadsTheWholeNumber()
        Assert.Equal(123.0, Calc("=" & ResourceStrings.GetString(2145797098) & "(""123"")"))
    End Sub

    <Fact>
    Public Sub RegisteredFunctionsAreCalledWithTheirArguments()
        ' FunctionLibrary's sum and StringFunctions' length, under their registered names.
        Assert.Equal(6.0, Calc("=" & ResourceStrings.GetString(2145796647) & "(1,2,3)"))
        Assert.Equal(5.0, Calc("=" & ResourceStrings.GetString(2145796921) & "(""hello"")"))
    End Sub

    <Fact>
    Public Sub BalanceNamesResolveThroughBalanceCache()
        ' As ReportForm3 evaluates the settings table's formula for a balance.
        Dim saved As Hashtable = BalanceCache.PriorCells
        Try
            BalanceCache.PriorCells = New Hashtable From {{"1001", New AppInfo.MetricsRecord With {.Open = 125.5D}}}
            Dim evaluator As New FormulaEvaluator()
            Dim result As Object = evaluator.Evaluate(ResourceStrings.ect(2145812055) & "(""1001"")*2")
            Assert.Equal(251D, CDec(Double.Parse(CStr(result))))
        Finally
            BalanceCache.PriorCells = saved
        End Try
    End Sub

    <Fact>
    Public Sub ModeZeroRangeRollUpsFindTheirAccounts()
        ' 1001 rolls up from PriorCells, 1003 (IsDefault) from AllCells; 1002 is no account. The range
        ' is taken when the separator is in the code and its bounds are split at "-".
        Dim savedAccounts As Hashtable = BalanceCache.AccountTable
        Dim savedPrior As Hashtable = BalanceCache.PriorCells
        Dim savedAll As Hashtable = BalanceCache.AllCells
        Try
            BalanceCache.AccountTable = New Hashtable From {{"1001", New StringJoiner.DataRecord With {.Code = "1001"}},
                                                            {"1003", New StringJoiner.DataRecord With {.Code = "1003", .IsDefault = True}}}
            BalanceCache.PriorCells = New Hashtable From {{"1001", New AppInfo.MetricsRecord With {.GrossValue = 10D, .Balance = 20D, .High = 30D, .Low = 40D, .IsClosed = True}}}
            BalanceCache.AllCells = New Hashtable From {{"100301", New AppInfo.MetricsRecord With {.GrossValue = 1D, .Balance = 2D, .High = 3D, .Low = 4D, .IsClosed = True}}}
            Dim range As String = "(""1001-1003-" & ResourceStrings.ect(2145772170) & """,0)"
            Dim evaluator As New FormulaEvaluator()
            Assert.Equal(11.0, Double.Parse(CStr(evaluator.Evaluate(ResourceStrings.ect(2145812044) & range))))
            Assert.Equal(22.0, Double.Parse(CStr(evaluator.Evaluate(ResourceStrings.ect(2145812090) & range))))
            Assert.Equal(33.0, Double.Parse(CStr(evaluator.Evaluate(ResourceStrings.ect(2145812080) & range))))
            Assert.Equal(44.0, Double.Parse(CStr(evaluator.Evaluate(ResourceStrings.ect(2145812078) & range))))
        Finally
            BalanceCache.AccountTable = savedAccounts
            BalanceCache.PriorCells = savedPrior
            BalanceCache.AllCells = savedAll
        End Try
    End Sub

    <Fact>
    Public Sub IfEvaluatesOnlyTheChosenBranch()
        ' The other branch names nothing known and would throw if it were evaluated.
        Dim iff As String = ResourceStrings.ect(2145806698)
        Assert.Equal(10.0, Calc("=" & iff & "(1<2, 10, nothing_here)"))
        Assert.Throws(Of FormatException)(Sub() Calc("=" & iff & "(1>2, 10, nothing_here)"))
    End Sub

    <Fact>
    Public Sub MalformedFormulasAreReported()
        Assert.Throws(Of FormatException)(Sub() Calc("=1+"))
        Assert.Throws(Of FormatException)(Sub() Calc("=(1+2"))
        Assert.Throws(Of FormatException)(Sub() Calc("=1 2"))
        Assert.Throws(Of FormatException)(Sub() Calc("=nofunction(1)"))
        ' NOT takes exactly one argument.
        Assert.Throws(Of FormatException)(Sub() Calc("=" & ResourceStrings.ect(2145806716) & "(1,2)"))
        ' The high and low balance functions need their mode after the account code.
        Assert.Throws(Of FormatException)(Sub() Calc("=" & ResourceStrings.ect(2145812080) & "(""1001"")"))
        Assert.Throws(Of FormatException)(Sub() Calc("=" & ResourceStrings.ect(2145812078) & "(""1001"")"))
    End Sub

    <Fact>
    Public Sub RegisteringANameAgainReplacesTheFunction()
        Dim evaluator As New FormulaEvaluator()
        evaluator.RegisterFunction("twice", 1, Function(args) 2 * CDbl(args(0)))
        evaluator.RegisterFunction("twice", 1, Function(args) 3 * CDbl(args(0)))
        Assert.Equal(12.0, CDbl(evaluator.Evaluate("twice(4)")))
    End Sub

    <Fact>
    Public Sub EveryNameOfAnOperationReachesTheOverride()
        ' NegateExpression overrides Evaluate/Simplify, BinaryExpression 求值/执行优化.
        Dim five As New Expression2(CObj(5.0))
        Dim negate As New NegateExpression(New RequestContext(Nothing, BinaryOperator.Minus, ExpressionKind.一元), five)
        Assert.Equal(-5.0, CDbl(negate.求值()))
        Dim folded As Expression2 = negate.执行优化()
        Assert.Equal(ExpressionKind.常量, folded.上下文.Descriptor)
        Assert.Equal(-5.0, CDbl(folded.Evaluate()))
        Dim sum As New BinaryExpression(New RequestContext(Nothing, BinaryOperator.加法, ExpressionKind.算术), five, negate)
        Assert.Equal(0.0, CDbl(sum.Evaluate()))
        Assert.Equal(ExpressionKind.常量, sum.EvaluateChange().上下文.Descriptor)
    End Sub

    <Fact>
    Public Sub HandlerCatalogFindsTheProviderItsExportInfoNames()
        Dim catalog As New HandlerCatalog()
        Assert.IsType(Of AccessSchemaProvider)(catalog.FindHandler("MsAccess2003"))
        Assert.IsType(Of db_MySql40Database)(catalog.FindHandler("MySql4.0"))
        Assert.Throws(Of LookupException)(Sub() catalog.FindHandler("none"))
    End Sub

    <Fact>
    Public Sub PluginScannerLoadsAPluginFromItsFolder()
        ' The scanner lists the files matching its pattern and loads each by assembly name from
        ' the program's folder, so the plug-in assembly carries the pattern as its name.
        Dim name As String = ResourceStrings.ect(2145810639)
        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim asmName As New AssemblyName(name)
        Dim builder As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(asmName, AssemblyBuilderAccess.Save, baseDir)
        Dim moduleBuilder As ModuleBuilder = builder.DefineDynamicModule(name, name & ".dll")
        Dim typeBuilder As TypeBuilder = moduleBuilder.DefineType("TestPlugin", TypeAttributes.Public Or TypeAttributes.Class)
        typeBuilder.AddInterfaceImplementation(GetType(IPlugin))
        typeBuilder.DefineDefaultConstructor(MethodAttributes.Public)
        Dim attrs As MethodAttributes = MethodAttributes.Public Or MethodAttributes.Virtual Or MethodAttributes.Final Or MethodAttributes.NewSlot Or MethodAttributes.HideBySig
        Dim getter As MethodBuilder = typeBuilder.DefineMethod("get_Name", attrs Or MethodAttributes.SpecialName, GetType(String), Type.EmptyTypes)
        Dim il As ILGenerator = getter.GetILGenerator()
        il.Emit(OpCodes.Ldstr, "Test plug-in")
        il.Emit(OpCodes.Ret)
        typeBuilder.DefineProperty("Name", PropertyAttributes.None, GetType(String), Nothing).SetGetMethod(getter)
        Dim perform As MethodBuilder = typeBuilder.DefineMethod("PerformAction", attrs, Nothing, New Type() {GetType(PluginContext)})
        perform.GetILGenerator().Emit(OpCodes.Ret)
        typeBuilder.CreateType()
        builder.Save(name & ".dll")

        Dim folder As String = Path.Combine(Path.GetTempPath(), "h5plugins" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            File.Copy(Path.Combine(baseDir, name & ".dll"), Path.Combine(folder, name))
            Dim found As ArrayList = New PluginScanner().ScanDirectory(folder)
            Assert.Equal(1, found.Count)
            Dim plugin As IPlugin = CType(Activator.CreateInstance(CType(found(0), Type)), IPlugin)
            Assert.Equal("Test plug-in", plugin.Name)
            plugin.PerformAction(New PluginContext())
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
