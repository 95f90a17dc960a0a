' Stand-in for Excel (Microsoft.Office.Interop.Excel), a host program that cannot be had here.
' Only the members the program calls are declared. It keeps the cells written; when made Visible
' it writes each sheet as a CSV file in the temp folder (numbers bare, text quoted) and prints
' that file's path on standard output.
Imports System.Globalization
Imports System.IO

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Private _Visible As Boolean
        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(value As Boolean)
                _Visible = value
                If Not value Then Return
                For Each Libro In Workbooks.Lista
                    For Each Hoja In Libro.Worksheets.Lista
                        Dim Ruta As String = Path.Combine(Path.GetTempPath(), "excel-" & Guid.NewGuid().ToString("N") & ".csv")
                        File.WriteAllText(Ruta, Hoja.Csv())
                        Console.WriteLine(Ruta)
                    Next
                Next
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Lista As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim Libro As New Workbook
            Lista.Add(Libro)
            Return Libro
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets
    End Class

    Public Class Sheets
        Friend ReadOnly Lista As New List(Of Worksheet)

        Public Function Add() As Worksheet
            Dim Hoja As New Worksheet
            Lista.Add(Hoja)
            Return Hoja
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Celdas As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Friend Function Csv() As String
            If Celdas.Count = 0 Then Return ""
            Dim Texto As New Text.StringBuilder
            For Fila As Integer = 1 To Celdas.Keys.Max(Function(k) k.Item1)
                Dim Linea As New List(Of String)
                For Columna As Integer = 1 To Celdas.Keys.Max(Function(k) k.Item2)
                    Dim Valor As Object = Nothing
                    Celdas.TryGetValue(Tuple.Create(Fila, Columna), Valor)
                    If Valor Is Nothing OrElse TypeOf Valor Is DBNull Then
                        Linea.Add("")
                    ElseIf TypeOf Valor Is String Then
                        Linea.Add("""" & CStr(Valor).Replace("""", """""") & """")
                    Else
                        Linea.Add(Convert.ToString(Valor, CultureInfo.InvariantCulture))
                    End If
                Next
                Texto.AppendLine(String.Join(",", Linea))
            Next
            Return Texto.ToString()
        End Function
    End Class

    ''' <summary>Una celda, una fila o la hoja entera (Fila o Columna 0: todas).</summary>
    Public Class Range
        Private ReadOnly Hoja As Worksheet
        Private ReadOnly Fila, Columna As Integer

        Friend Sub New(Hoja As Worksheet, Fila As Integer, Columna As Integer)
            Me.Hoja = Hoja
            Me.Fila = Fila
            Me.Columna = Columna
        End Sub

        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Return New Range(Hoja, CInt(RowIndex), If(ColumnIndex Is Nothing, 0, CInt(ColumnIndex)))
            End Get
            Set(value As Object)
                ' A write ignores this range's own row and column, so Rows(2)(1, 3) = v sets cell
                ' (1, 3), while Excel counts Item from the range's top-left cell and would set (2,
                ' 3).
                Hoja.Celdas(Tuple.Create(CInt(RowIndex), CInt(ColumnIndex))) = value
            End Set
        End Property

        ''' <summary>
        ''' Font.Bold and HorizontalAlignment are only stored on this Range object and never reach
        ''' the CSV, whereas Excel formats the cells.
        ''' </summary>
        Public ReadOnly Property Font As New Font
        Public Property HorizontalAlignment As Object

        ''' <summary>
        ''' Resizes nothing and just returns True, unlike Excel, which fits column widths or row
        ''' heights to their contents.
        ''' </summary>
        Public Function AutoFit() As Object
            Return True
        End Function
    End Class

    Public Class Font
        Public Property Bold As Object
    End Class

End Namespace
