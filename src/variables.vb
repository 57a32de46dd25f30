Imports System.Data.OleDb 'Incluimos la libreria de DB

''' <summary>
''' Module members are shared project-wide, and these references stay Nothing until assigned.
''' </summary>
Module variables
    'Ubicación archivo con datos
    Public archivo_datos As String = "c:\datos\datos.xlsx"
 
    'variables de control
    Public obj_excel As Microsoft.Office.Interop.Excel.Application
    Public obj_libros As Microsoft.Office.Interop.Excel.Workbooks
    Public obj_hoja_datos As Microsoft.Office.Interop.Excel.Worksheet


End Module
