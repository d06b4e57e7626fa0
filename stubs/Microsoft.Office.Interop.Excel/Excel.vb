' Compile-time stand-in for the Excel interop assembly (Microsoft.Office.Interop.Excel), which no
' package registry here serves. It holds only the interfaces and members that PokeAgroExcel calls.
' Nothing implements them: Excel's COM object cannot run on this machine.
Namespace Microsoft.Office.Interop.Excel

    Public Interface Application
        Property Visible As Boolean
        ReadOnly Property Workbooks As Workbooks
        Sub Quit()
    End Interface

    Public Interface Workbooks
        Function Open(Filename As String) As Workbook
    End Interface

    Public Interface Workbook
        ReadOnly Property Worksheets As Sheets
        Sub Close(Optional SaveChanges As Object = Nothing)
    End Interface

    Public Interface Sheets
        ReadOnly Property Item(Index As Object) As Object
    End Interface

    Public Interface Worksheet
        ReadOnly Property Cells As Range
    End Interface

    Public Interface Range
        Default Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
    End Interface

End Namespace
