' Stand-in for Excel's interop assembly (Excel is a host program that can't run here, and COM
' does not exist). It has only the members the program calls: a workbook keeps the cells
' written to it, SaveAs writes them to the named file as tab-separated text, and Open reads
' such a file back. ProgId lets CreateObject("Excel.Application") find the application class.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class ApplicationClass
        Public ReadOnly Property Workbooks As New Workbooks
        Public Property Visible As Boolean

        ''' <summary>
        ''' A cell of the active sheet of the workbook added or opened last; row and column start at 1.
        ''' </summary>
        Public WriteOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
            Set(ByVal value As Object)
                Workbooks.Last.ActiveSheet.Cells(Tuple.Create(row, column)) = value
            End Set
        End Property
    End Class

    Public Class Workbooks
        Private ReadOnly Books As New List(Of Workbook)

        Friend ReadOnly Property Last As Workbook
            Get
                Return Books(Books.Count - 1)
            End Get
        End Property

        Public Function Add() As Workbook
            Books.Add(New Workbook)
            Return Last
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As Workbook = Add()
            Dim lines() As String = File.ReadAllLines(Filename)
            For row As Integer = 1 To lines.Length
                Dim values() As String = lines(row - 1).Split(ControlChars.Tab)
                For column As Integer = 1 To values.Length
                    book.ActiveSheet.Cells(Tuple.Create(row, column)) = values(column - 1)
                Next
            Next
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet

        Public Sub SaveAs(ByVal Filename As String)
            Dim cells = ActiveSheet.Cells
            Dim rows As Integer = If(cells.Count = 0, 0, cells.Keys.Max(Function(k) k.Item1))
            Dim columns As Integer = If(cells.Count = 0, 0, cells.Keys.Max(Function(k) k.Item2))
            Using writer As New StreamWriter(Filename)
                For row As Integer = 1 To rows
                    Dim values As New List(Of String)
                    For column As Integer = 1 To columns
                        Dim value As Object = Nothing
                        cells.TryGetValue(Tuple.Create(row, column), value)
                        values.Add(If(value Is Nothing, "", value.ToString()))
                    Next
                    writer.WriteLine(String.Join(ControlChars.Tab, values))
                Next
            End Using
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Cells As New Dictionary(Of Tuple(Of Integer, Integer), Object)
        Public ReadOnly Property Columns As New Range
    End Class

    Public Class Range
        ''' <summary>
        ''' Tab-separated text keeps no column widths, so there is nothing to fit.
        ''' </summary>
        Public Sub AutoFit()
        End Sub
    End Class

End Namespace
