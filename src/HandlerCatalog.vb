' Builds a table of handler entries from ExportInfoAttribute markings on this assembly's public
' types, then creates handlers by key from it. The constructor fills the table once; FindHandler
' reads whatever table is current, including one passed to SetCatalogTable.
Imports System.Reflection

Public NotInheritable Class HandlerCatalog
	Private catalogTableValue As DataTable

	Public Sub New()
		SetCatalogTable(BuildAttributeTable(Me))
	End Sub

	Public Function GetCatalogTable() As DataTable
		Dim table As DataTable = catalogTableValue
		Return table
	End Function

	Public Sub SetCatalogTable(table As DataTable)
		catalogTableValue = table
	End Sub

	Public Function FindHandler(key As String) As TableAdapterBase
		' Rows are searched in insertion order, so with a duplicate key the first row wins; no
		' match throws LookupException.
		For Each row As DataRow In GetCatalogTable().Rows
			If CStr(row(ResourceStrings.ect(2145810133))) = key Then
				Dim handlerType = Type.GetType(CStr(row(ResourceStrings.ect(2145810117))))
				' The stored full name must resolve to a type with a parameterless constructor
				' that converts to TableAdapterBase.
				Dim handler As TableAdapterBase = Activator.CreateInstance(handlerType)
				handler.GetAdapterManager().LabelText = key
				Return handler
			End If
		Next
		Throw New LookupException(ResourceStrings.ect(2145810160))
	End Function

	Public Function BuildAttributeTable(source As Object) As DataTable
		Dim table As DataTable
		' Only public types of source's assembly (the program's) are scanned, so handlers in other
		' assemblies never appear.
		Dim entryAssembly = source.GetType().Assembly
		Dim exportedTypes As Type() = entryAssembly.GetExportedTypes()
		table = New DataTable
		table.Columns.Add(New DataColumn(ResourceStrings.ect(2145809960)))
		table.Columns.Add(New DataColumn(ResourceStrings.ect(2145810133)))
		table.Columns.Add(New DataColumn(ResourceStrings.ect(2145810117)))
		For Each exportedType In exportedTypes
			' Passing True includes attributes inherited from base types, and each attribute found
			' adds its own row.
			Dim attributes = CType(exportedType.GetCustomAttributes(GetType(ExportInfoAttribute), True), ExportInfoAttribute())
			For Each attribute In attributes
				Dim row = table.NewRow
				row(ResourceStrings.ect(2145810133)) = attribute.Key
				row(ResourceStrings.ect(2145809960)) = attribute.DisplayName
				row(ResourceStrings.ect(2145810117)) = exportedType.FullName
				table.Rows.Add(row)
			Next
		Next
		Return table
	End Function

End Class
