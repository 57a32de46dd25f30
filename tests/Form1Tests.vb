Imports System.IO
Imports System.Windows.Forms
Imports ClosedXML.Excel
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the default instance of Form1, the one that the program starts, through its buttons.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' All tests share this one form, which is why the assembly attribute turns off parallel runs
    ''' and the constructor clears the boxes.
    ''' </summary>
    Private ReadOnly f As Form1 = Global.WindowsApplication1.My.MyProject.Forms.Form1

    ''' <summary>
    ''' xUnit creates a new instance of this class for every test, so this constructor runs before
    ''' each one and every test starts with TextBox1 to TextBox101 empty.
    ''' </summary>
    Public Sub New()
        f.Show()
        For n = 1 To 101
            Caja(n).Text = ""
        Next
    End Sub

    Private Function Caja(ByVal n As Integer) As TextBox
        ' True makes Find search nested containers too; indexing (0) throws when no control has
        ' the name, so a missing box fails the test at once.
        Return CType(f.Controls.Find("TextBox" & n, True)(0), TextBox)
    End Function

    ''' <summary>Clicks the button, answers each message box and returns their captions.</summary>
    Private Function Pulsar(ByVal boton As Button, Optional ByVal respuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim titulos As New List(Of String)
        ' This is the Windows Forms timer, whose Tick runs on the UI thread, so it can fire while
        ' a modal box opened inside PerformClick is pumping messages.
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each ventana As Form In Application.OpenForms
                                       ' Only the first modal form found on a tick is answered, so
                                       ' chained dialogs are answered one per tick and their
                                       ' captions are recorded in the order they appeared.
                                       If ventana.Modal Then
                                           titulos.Add(ventana.Text)
                                           ventana.DialogResult = respuesta
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        boton.PerformClick()
        reloj.Stop()
        Return titulos
    End Function

    <Fact>
    Public Sub Permutar_lista_cada_orden_y_cuantos_son()
        f.TextBox1.Text = "abc"
        Pulsar(f.Button2)
        ' The items are sorted first because the order the permutations are produced in is not
        ' checked; TextBox2 must hold the count, 3! = 6.
        Assert.Equal({"abc", "acb", "bac", "bca", "cab", "cba"}, f.ListBox1.Items.Cast(Of String).OrderBy(Function(p) p))
        Assert.Equal("6", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub Permutar_con_menos_de_dos_caracteres_avisa_y_deja_la_lista_vacia()
        f.ListBox1.Items.Add("abc")
        f.TextBox1.Text = " a "
        ' " a " has one non-space character; the click must show exactly one message and clear the
        ' "abc" added first.
        Assert.Single(Pulsar(f.Button2))
        Assert.Empty(f.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub Agregar_llena_la_primera_caja_vacia()
        f.TextBox1.Text = "101"
        f.TextBox101.Text = "202"
        ' TextBox1 already holds "101", so "202" must skip it, land in TextBox2 and show no
        ' message.
        Assert.Empty(Pulsar(f.Button1))
        Assert.Equal("202", f.TextBox2.Text)
        Assert.Equal("", f.TextBox3.Text)
        Assert.Equal("", f.TextBox101.Text)
    End Sub

    <Fact>
    Public Sub Agregar_sin_numero_o_con_menos_de_tres_cifras_avisa_y_no_llena()
        Assert.Equal("DATOS", Pulsar(f.Button1).Single())
        f.TextBox101.Text = "45"
        Assert.Equal("DATOS", Pulsar(f.Button1).Single())
        Assert.Equal("45", f.TextBox101.Text)
        Assert.Equal("", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Agregar_a_la_lista_llena_con_Si_la_desplaza()
        For n = 1 To 100
            Caja(n).Text = CStr(100 + n)
        Next
        f.TextBox101.Text = "201"
        Pulsar(f.Button1, DialogResult.Yes)
        ' With the boxes holding 101 to 200, TextBox1 must get TextBox2's old "102" and TextBox99
        ' TextBox100's old "200".
        Assert.Equal("102", f.TextBox1.Text)
        Assert.Equal("200", f.TextBox99.Text)
        Assert.Equal("201", f.TextBox100.Text)
        Assert.Equal("", f.TextBox101.Text)
    End Sub

    <Fact>
    Public Sub Agregar_a_la_lista_llena_con_No_la_deja()
        For n = 1 To 100
            Caja(n).Text = CStr(100 + n)
        Next
        f.TextBox101.Text = "201"
        ' The two captions are the replace question answered No, then the not-added message.
        Assert.Equal(2, Pulsar(f.Button1, DialogResult.No).Count)
        For n = 1 To 100
            Assert.Equal(CStr(100 + n), Caja(n).Text)
        Next
        Assert.Equal("", f.TextBox101.Text)
    End Sub

    ''' <summary>
    ''' Makes a temporary working directory and returns where the program looks for its workbook
    ''' there; with cells given as address and value pairs, writes that workbook.
    ''' </summary>
    Private Function Libro(ByVal ParamArray celdas() As String) As String
        ' The datos subfolder is created and its parent becomes the working directory, so the
        ' relative path datos/datos.xlsx resolves inside the new folder.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "datos")).Parent.FullName
        Dim ruta = Path.GetFullPath("datos/datos.xlsx")
        If celdas.Length > 0 Then
            Using nuevo As New XLWorkbook()
                Dim hoja = nuevo.AddWorksheet("datos")
                For i = 0 To celdas.Length - 1 Step 2
                    hoja.Cell(celdas(i)).Value = celdas(i + 1)
                Next
                nuevo.SaveAs(ruta)
            End Using
        End If
        Return ruta
    End Function

    <Fact>
    Public Sub Cargar_lee_B3_a_B102()
        ' Rows map to boxes with an offset of two: B3 goes to TextBox1, B4 to TextBox2 and B102 to
        ' TextBox100.
        Libro("B3", "111", "B4", "222", "B102", "999")
        Assert.Empty(Pulsar(f.Button3))
        Assert.Equal("111", f.TextBox1.Text)
        Assert.Equal("222", f.TextBox2.Text)
        Assert.Equal("999", f.TextBox100.Text)
    End Sub

    <Fact>
    Public Sub Guardar_escribe_B3_a_B102_y_Cargar_lo_devuelve()
        ' One empty cell makes Libro create the file with a datos sheet, so the save has a
        ' workbook to write into.
        Dim ruta = Libro("A1", "")
        f.TextBox1.Text = "123"
        f.TextBox50.Text = "456"
        f.TextBox100.Text = "789"
        Assert.Empty(Pulsar(f.Button4))
        Using guardado As New XLWorkbook(ruta)
            Dim hoja = guardado.Worksheet("datos")
            Assert.Equal("123", hoja.Cell("B3").GetFormattedString())
            ' TextBox50 maps to row 50 + 2 = 52, the same offset the load uses.
            Assert.Equal("456", hoja.Cell("B52").GetFormattedString())
            Assert.Equal("789", hoja.Cell("B102").GetFormattedString())
        End Using
        f.TextBox1.Text = ""
        f.TextBox50.Text = ""
        f.TextBox100.Text = ""
        Assert.Empty(Pulsar(f.Button3))
        Assert.Equal("123", f.TextBox1.Text)
        Assert.Equal("456", f.TextBox50.Text)
        Assert.Equal("789", f.TextBox100.Text)
    End Sub

    <Fact>
    Public Sub Cargar_sin_el_archivo_avisa_y_deja_las_cajas()
        Libro()
        f.TextBox1.Text = "123"
        ' With no cells given, Libro writes no file, so loading must show a box captioned
        ' IMPOSIBLE PROCEDER and leave TextBox1 as it was.
        Assert.Contains("IMPOSIBLE PROCEDER", Pulsar(f.Button3))
        Assert.Equal("123", f.TextBox1.Text)
    End Sub
End Class
