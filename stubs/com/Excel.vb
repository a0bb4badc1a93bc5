' Stand-in for Microsoft Excel's automation server ("Excel.Application"), which this machine
' lacks; only the members VelveZa's Exportar calls. It holds workbooks, sheets and cells, and when
' made Visible it writes each sheet as tab-separated lines to a file in the temp folder and prints
' that file's path.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks
        Private mostrado As Boolean

        Public Property Visible As Boolean
            Get
                Return mostrado
            End Get
            Set(value As Boolean)
                mostrado = value
                If Not value Then Return
                For Each libro As Workbook In Workbooks.Libros
                    Dim ruta As String = Path.Combine(Path.GetTempPath(), "Excel-" & Guid.NewGuid().ToString("N") & ".tsv")
                    File.WriteAllLines(ruta, libro.ActiveSheet.Lineas())
                    Console.WriteLine(ruta)
                Next
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Libros As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim libro As New Workbook
            Libros.Add(libro)
            Return libro
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet
    End Class

    Public Class Worksheet
        Private ReadOnly celdas As New Dictionary(Of String, Range)
        Private filas, columnas As Integer

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Dim celda As Range = Nothing
                ' Here, just reading a cell creates it and widens the rows and columns that get
                ' written out. In Excel, reading Cells leaves the sheet's used range as it was.
                If Not celdas.TryGetValue(row & "," & column, celda) Then
                    celda = New Range
                    celdas(row & "," & column) = celda
                    filas = Math.Max(filas, row)
                    columnas = Math.Max(columnas, column)
                End If
                Return celda
            End Get
        End Property

        Friend Iterator Function Lineas() As IEnumerable(Of String)
            For fila As Integer = 1 To filas
                Dim valores As New List(Of String)
                For columna As Integer = 1 To columnas
                    Dim celda As Range = Nothing
                    celdas.TryGetValue(fila & "," & columna, celda)
                    valores.Add(If(celda?.Value, "").ToString())
                Next
                Yield String.Join(vbTab, valores)
            Next
        End Function
    End Class

    Public Class Range
        Public Property Value As Object
    End Class
End Namespace
