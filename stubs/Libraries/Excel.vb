' Plain stand-in for Excel itself (Microsoft.Office.Interop.Excel): opens a workbook and hands out the
' used range of each sheet, read through the C1Excel stand-in's ExcelDataReader code.
' Only the types and members that SMSengine_cliente uses.
Imports C1.C1Excel

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' Workbooks.Open loads the file into a C1XLBook, and Sheets, Worksheet and Range each wrap a
    ''' part of it.
    ''' </summary>
    Public Class Application
        Public Enum XlRangeValueDataType
            xlRangeValueDefault = 10
        End Enum

        Public ReadOnly Property Workbooks As New Workbooks()
    End Class

    Public Class Workbooks
        Public Function Open(filename As String) As Workbook
            Dim book As New C1XLBook()
            book.Load(filename)
            Return New Workbook(book)
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly book As C1XLBook

        Friend Sub New(book As C1XLBook)
            Me.book = book
        End Sub

        ''' <summary>The sheets, numbered from 1.</summary>
        Public ReadOnly Property Sheets As New Sheets(Me)

        Friend ReadOnly Property XLBook As C1XLBook
            Get
                Return book
            End Get
        End Property

        Public Sub Close()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly owner As Workbook

        Friend Sub New(owner As Workbook)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return owner.XLBook.Sheets.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Object) As Worksheet
            Get
                Return New Worksheet(owner.XLBook.Sheets(CInt(index) - 1))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly sheet As XLSheet

        Friend Sub New(sheet As XLSheet)
            Me.sheet = sheet
        End Sub

        Public ReadOnly Property UsedRange As Range
            Get
                Return New Range(sheet)
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly sheet As XLSheet

        Friend Sub New(sheet As XLSheet)
            Me.sheet = sheet
        End Sub

        ''' <summary>The values as a 1-based object(,), or Nothing for an empty sheet.</summary>
        Public ReadOnly Property Value(Optional rangeValueDataType As Object = Nothing) As Object
            Get
                If sheet.Rows.Count = 0 OrElse sheet.Columns.Count = 0 Then Return Nothing
                ' Unlike Excel, this range always starts at A1 and even one cell comes back as an
                ' array, not a lone value; rangeValueDataType is ignored.
                Dim values As Array = Array.CreateInstance(GetType(Object), {sheet.Rows.Count, sheet.Columns.Count}, {1, 1})
                For r As Integer = 0 To sheet.Rows.Count - 1
                    For c As Integer = 0 To sheet.Columns.Count - 1
                        Dim cell As XLCell = sheet.GetCell(r, c)
                        If cell IsNot Nothing Then values.SetValue(cell.Value, r + 1, c + 1)
                    Next
                Next
                Return values
            End Get
        End Property
    End Class

End Namespace
