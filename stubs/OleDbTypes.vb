' Stand-in for System.Data.OleDb (no OleDb and no Access engine under Mono): the enumerations and
' schema identifiers the program names. The real work is done by SQLite (OleDbConnection.vb).
Namespace Global.System.Data.OleDb

    ' The OLE DB type codes the program's parameters are declared with.
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
        LongVarBinary = 205
    End Enum

    ' The schema kinds GetOleDbSchemaTable answers.
    Public NotInheritable Class OleDbSchemaGuid
        Private Sub New()
        End Sub
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Views As New Guid("c8b5222c-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Procedures As New Guid("c8b52224-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Columns As New Guid("c8b52214-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Primary_Keys As New Guid("c8b522c5-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Foreign_Keys As New Guid("c8b522c4-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Indexes As New Guid("c8b5221e-5cf3-11ce-ade5-00aa0044773d")
    End Class

End Namespace
