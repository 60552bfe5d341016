' Declares the serializable typed table inside TempAccDataSet whose rows are GLRecurRow, with
' fields for five DataColumn references and four ColumnCache references; Option Strict Off lets
' this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Partial Public Class TempAccDataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class GLRecurDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLRecurRow)
        
        ''' <summary>
        ''' The DataColumn fields have no initializer, so each stays Nothing until other code in the
        ''' class assigns it.
        ''' </summary>
        Private _recurIdColumn As Global.System.Data.DataColumn
        
        Private _recurNameColumn As Global.System.Data.DataColumn
        
        Private _recurAmountColumn As Global.System.Data.DataColumn
        
        Private _recurDateColumn As Global.System.Data.DataColumn
        
        Private _recurNoteColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DebuggerBrowsableState.Never hides this field and the three cache fields below from
        ''' debugger variable windows without changing runtime behavior.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _columnIdCache As ColumnCache
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _columnNameCache As ColumnCache
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _columnAmountCache As ColumnCache
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _columnDateCache As ColumnCache
        
    End Class
    
End Class
