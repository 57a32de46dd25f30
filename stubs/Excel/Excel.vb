' Stand-in for Microsoft Excel, a host program that these machines lack. It holds only the members
' that WindowsApplication1 calls; the workbook itself is read and written by ClosedXML.
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

<ProgId("Excel.Application")>
Public Class Application
    Public ReadOnly Property Workbooks As Workbooks
    Public Property ActiveWorkbook As Workbook
    Public Property ActiveCell As Range
    Public Property Visible As Boolean

    Public Sub New()
        Workbooks = New Workbooks(Me)
    End Sub

    Public Sub Quit()
        If ActiveWorkbook IsNot Nothing Then ActiveWorkbook.Close()
    End Sub
End Class

Public Class Workbooks
    Private ReadOnly excel As Application

    Friend Sub New(ByVal excel As Application)
        Me.excel = excel
    End Sub

    ''' <summary>
    ''' A path with a drive letter, such as c:\datos\datos.xlsx, opens under the working directory
    ''' as datos/datos.xlsx. A missing file throws.
    ''' </summary>
    Public Function Open(ByVal ruta As String) As Workbook
        If ruta Like "?:\*" Then ruta = ruta.Substring(3)
        excel.ActiveWorkbook = New Workbook(excel, New XLWorkbook(ruta.Replace("\", "/")))
        Return excel.ActiveWorkbook
    End Function
End Class

Public Class Workbook
    Private ReadOnly excel As Application
    Private ReadOnly libro As XLWorkbook

    Friend Sub New(ByVal excel As Application, ByVal libro As XLWorkbook)
        Me.excel = excel
        Me.libro = libro
    End Sub

    ''' <summary>A missing sheet throws; a sheet of a closed workbook throws when used.</summary>
    Public ReadOnly Property Sheets(ByVal nombre As String) As Worksheet
        Get
            Return New Worksheet(excel, libro.Worksheet(nombre))
        End Get
    End Property

    Public Sub Save()
        libro.Save()
    End Sub

    ''' <summary>Never saves: the program calls Save first, or passes False after a failed save.</summary>
    Public Sub Close(Optional ByVal guardar As Boolean = False)
        libro.Dispose()
        excel.ActiveWorkbook = Nothing
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly excel As Application
    Private ReadOnly hoja As IXLWorksheet

    Friend Sub New(ByVal excel As Application, ByVal hoja As IXLWorksheet)
        Me.excel = excel
        Me.hoja = hoja
    End Sub

    Public Sub Activate()
        hoja.SetTabActive()
    End Sub

    Public ReadOnly Property Range(ByVal direccion As String) As Range
        Get
            Return New Range(excel, hoja.Cell(direccion))
        End Get
    End Property
End Class

Public Class Range
    Private ReadOnly excel As Application
    Private ReadOnly celda As IXLCell

    Friend Sub New(ByVal excel As Application, ByVal celda As IXLCell)
        Me.excel = excel
        Me.celda = celda
    End Sub

    Public ReadOnly Property Offset(ByVal filas As Integer, ByVal columnas As Integer) As Range
        Get
            Return New Range(excel, celda.Worksheet.Cell(celda.Address.RowNumber + filas, celda.Address.ColumnNumber + columnas))
        End Get
    End Property

    ''' <summary>Makes this cell the ActiveCell.</summary>
    Public Sub Activate()
        excel.ActiveCell = Me
    End Sub

    Public Property Value As Object
        Get
            Return celda.Value
        End Get
        Set(ByVal valor As Object)
            celda.Value = valor
        End Set
    End Property

    ''' <summary>The cell as displayed.</summary>
    Public ReadOnly Property Text As String
        Get
            Return celda.GetFormattedString()
        End Get
    End Property
End Class
