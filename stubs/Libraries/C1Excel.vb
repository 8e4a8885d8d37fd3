' Stand-in for ComponentOne's C1.C1Excel (C1XLBook and its sheets, rows, columns, cells and styles).
' Only the types and members that SMSengine_cliente uses. Load reads .xls and .xlsx through
' ExcelDataReader; nothing saves a workbook.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.IO
Imports ExcelDataReader

Namespace C1.C1Excel

    Public Enum CompatibilityMode
        Excel2003
        NoLimits
    End Enum

    Public Enum XLAlignHorzEnum
        General
        Left
        Center
        Right
    End Enum

    Public Enum XLAlignVertEnum
        Top
        Center
        Bottom
    End Enum

    Public Class XLStyle
        Public Sub New(book As C1XLBook)
        End Sub

        Public Property Font As Font
        Public Property ForeColor As Color = Color.Transparent
        Public Property BackColor As Color = Color.Transparent
        Public Property Format As String
        Public Property AlignHorz As XLAlignHorzEnum
        Public Property AlignVert As XLAlignVertEnum = XLAlignVertEnum.Bottom
        Public Property Rotation As Integer
        Public Property WordWrap As Boolean

        ''' <summary>Excel number formats and .NET format strings share their digit and date codes.</summary>
        Public Shared Function FormatXLToDotNet(format As String) As String
            Return If(format = "General", String.Empty, format)
        End Function

        Public Shared Function FormatDotNetToXL(format As String) As String
            Return If(String.IsNullOrEmpty(format), "General", format)
        End Function
    End Class

    Public Class XLCell
        Public Property Value As Object
        Public Property Style As XLStyle

        ''' <summary>The value as the sheet shows it: a date without its midnight time.</summary>
        Public ReadOnly Property Text As String
            Get
                If TypeOf Value Is Date Then
                    Dim d As Date = CDate(Value)
                    Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString(), d.ToString("g"))
                End If
                Return If(Value Is Nothing, String.Empty, Value.ToString())
            End Get
        End Property
    End Class

    ''' <summary>Height -1 is the sheet's default height.</summary>
    Public Class XLRow
        Public Property Height As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Style As XLStyle
    End Class

    ''' <summary>Width -1 is the sheet's default width.</summary>
    Public Class XLColumn
        Public Property Width As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Style As XLStyle
    End Class

    Public Class XLSheet
        Private ReadOnly cells As New List(Of List(Of XLCell))

        Friend Sub New(book As C1XLBook)
            Me.Book = book
        End Sub

        Public ReadOnly Property Book As C1XLBook
        Public ReadOnly Property Rows As New Collection(Of XLRow)
        Public ReadOnly Property Columns As New Collection(Of XLColumn)
        Public Property DefaultRowHeight As Integer = 300
        Public Property DefaultColumnWidth As Integer = 1440

        ''' <summary>The cell, made when missing; the sheet grows to hold it.</summary>
        Default Public ReadOnly Property Item(row As Integer, col As Integer) As XLCell
            Get
                Do While Rows.Count <= row
                    Rows.Add(New XLRow())
                    cells.Add(New List(Of XLCell))
                Loop
                Do While Columns.Count <= col
                    Columns.Add(New XLColumn())
                Loop
                Dim line As List(Of XLCell) = cells(row)
                Do While line.Count <= col
                    line.Add(Nothing)
                Loop
                If line(col) Is Nothing Then line(col) = New XLCell()
                Return line(col)
            End Get
        End Property

        ''' <summary>The cell, or Nothing where the sheet holds no value.</summary>
        Public Function GetCell(row As Integer, col As Integer) As XLCell
            If row < 0 OrElse col < 0 OrElse row >= cells.Count OrElse col >= cells(row).Count Then Return Nothing
            Return cells(row)(col)
        End Function
    End Class

    Public Class C1XLBook
        Inherits Component

        Public Sub New()
            Clear()
        End Sub

        Public ReadOnly Property Sheets As New Collection(Of XLSheet)
        Public Property CompatibilityMode As CompatibilityMode
        Public Property KeepFormulas As Boolean
        Public Property DefaultFont As Font = New Font("Arial", 10)

        ''' <summary>An empty book has one empty sheet.</summary>
        Public Sub Clear()
            Sheets.Clear()
            Sheets.Add(New XLSheet(Me))
        End Sub

        ''' <summary>Reads every sheet of an .xls or .xlsx file: the used range, each value with its type.</summary>
        Public Sub Load(fileName As String)
            Sheets.Clear()
            Using stream As FileStream = File.Open(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
                  reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                Do
                    Dim sheet As New XLSheet(Me)
                    Dim row As Integer = 0
                    Do While reader.Read()
                        For col As Integer = 0 To reader.FieldCount - 1
                            Dim value As Object = reader.GetValue(col)
                            If value Is Nothing OrElse TypeOf value Is DBNull Then Continue For
                            sheet(row, col).Value = value
                        Next
                        row += 1
                    Loop
                    Sheets.Add(sheet)
                Loop While reader.NextResult()
            End Using
        End Sub

        Public Shared Function TwipsToPixels(twips As Double) As Integer
            Return CInt(twips / 15)
        End Function

        Public Shared Function PixelsToTwips(pixels As Double) As Integer
            Return CInt(pixels * 15)
        End Function
    End Class

End Namespace
