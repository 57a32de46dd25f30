' Lists every ordering of the characters typed in TextBox1 in ListBox1, with the count in
' TextBox2, and copies a column of spreadsheet cells into one hundred text boxes. Each button
' handler starts one task: Button2 runs the orderings, Button3 reads the sheet and Button4 saves
' data. Both Excel handlers open a workbook, work with it and close it, in that order. D1 reads
' obj_hoja_datos, so that sheet must be set before D1 runs. TextBox1 and TextBox2 are shared:
' TextBox1 holds the text to arrange, and D1 also overwrites it and TextBox2 with cells B3 and B4.
Imports Microsoft.VisualBasic.PowerPacks
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO.File

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Permutaciones"
    Public Sub SACAR_PERMUTAS()
        Dim elementos() As String 'array que contendrá los elementos
        Dim i As Integer
        Dim num_elementos As Integer
        Try
            ListBox1.Items.Clear()
            ' The check trims the text but the split below does not, so spaces at either end
            ' become elements. For example, " a " trims to one character and is rejected, while
            ' "ab " passes and is arranged as three elements, one of them a space.
            If TextBox1.Text.Trim.Length < 2 Then
                MsgBox("Introduzca un cadena valida")
                Exit Sub
            End If

            num_elementos = Len(TextBox1.Text)
            ' The array holds indexes 0 to num_elementos. Index 0 stays unused so that the array
            ' positions match the 1-based positions that Mid uses.
            ReDim elementos(num_elementos)
            For i = 1 To Len(TextBox1.Text)
                elementos(i) = Mid(TextBox1.Text, i, 1)
            Next i

            ' With n different characters the list gets n! entries, so 8 characters give 40320
            ' entries. Repeated characters are not merged: "aa" gives "aa" twice and a count of 2.
            Permutaciones(elementos, num_elementos, num_elementos, Me.ListBox1)

            ' The count replaces whatever TextBox2 held, including a cell value that D1 may have
            ' put there.
            TextBox2.Text = ListBox1.Items.Count.ToString
        Catch ex As Exception
            ' The list is cleared before the work starts, so after a failure it can still hold the
            ' entries added before the error.
            MsgBox("NO SE PUDIERON SACAR LAS PERMUTAS", MsgBoxStyle.Critical, "IMPOSIBLE PROCEDER")
        End Try
    End Sub

    ''' <summary>
    ''' Adds to lista every arrangement of elementos(1) to elementos(total) as one string: each of
    ''' the first n elements in turn is swapped into position n, the rest are arranged, and the
    ''' swap is undone.
    ''' </summary>
    Sub Permutaciones(ByVal elementos() As String, ByVal n As Integer, ByVal total As Integer, ByVal lista As ListBox)
        Dim i As Integer
        Dim temp As String
        ' When n reaches 1, positions 1 to total hold one finished ordering. String.Join starts at
        ' index 1 and takes total items, which skips the unused slot 0.
        If n = 1 Then
            lista.Items.Add(String.Join("", elementos, 1, total))
            Exit Sub
        End If
        ' Example with "ab": for i = 1, positions 1 and 2 swap to give "ba", the n = 1 call adds
        ' "ba", and the swap back restores "ab". For i = 2, the swap changes nothing and "ab" is
        ' added. The list ends as "ba", "ab".
        For i = 1 To n
            temp = elementos(i)
            elementos(i) = elementos(n)
            elementos(n) = temp
            Permutaciones(elementos, n - 1, total, lista)
            ' The second swap restores the order that the loop started from. Every pass of the
            ' loop depends on that, and the caller gets its array back in its first order. Without
            ' it some orderings would repeat and others would be missing.
            temp = elementos(i)
            elementos(i) = elementos(n)
            elementos(n) = temp
        Next i
    End Sub
#End Region

    ''' <summary>
    ''' Copies cells B3 to B102 into TextBox1 to TextBox100, where the row is the box number plus 2
    ''' (TextBox50 gets B52). The sheet in obj_hoja_datos must be set before this runs. Range.Text
    ''' returns the cell as Excel displays it, not its raw value. If an error occurs partway, the
    ''' boxes already filled keep their new text and the rest keep their old text, and a message
    ''' says that the data could not be read.
    ''' </summary>
    Sub D1()
        Try
            TextBox1.Text = obj_hoja_datos.Range("B3").Text
            TextBox2.Text = obj_hoja_datos.Range("B4").Text
            TextBox3.Text = obj_hoja_datos.Range("B5").Text
            TextBox4.Text = obj_hoja_datos.Range("B6").Text
            TextBox5.Text = obj_hoja_datos.Range("B7").Text
            TextBox6.Text = obj_hoja_datos.Range("B8").Text
            TextBox7.Text = obj_hoja_datos.Range("B9").Text
            TextBox8.Text = obj_hoja_datos.Range("B10").Text
            TextBox9.Text = obj_hoja_datos.Range("B11").Text
            TextBox10.Text = obj_hoja_datos.Range("B12").Text
            TextBox11.Text = obj_hoja_datos.Range("B13").Text
            TextBox12.Text = obj_hoja_datos.Range("B14").Text
            TextBox13.Text = obj_hoja_datos.Range("B15").Text
            TextBox14.Text = obj_hoja_datos.Range("B16").Text
            TextBox15.Text = obj_hoja_datos.Range("B17").Text
            TextBox16.Text = obj_hoja_datos.Range("B18").Text
            TextBox17.Text = obj_hoja_datos.Range("B19").Text
            TextBox18.Text = obj_hoja_datos.Range("B20").Text
            TextBox19.Text = obj_hoja_datos.Range("B21").Text
            TextBox20.Text = obj_hoja_datos.Range("B22").Text
            TextBox21.Text = obj_hoja_datos.Range("B23").Text
            TextBox22.Text = obj_hoja_datos.Range("B24").Text
            TextBox23.Text = obj_hoja_datos.Range("B25").Text
            TextBox24.Text = obj_hoja_datos.Range("B26").Text
            TextBox25.Text = obj_hoja_datos.Range("B27").Text
            TextBox26.Text = obj_hoja_datos.Range("B28").Text
            TextBox27.Text = obj_hoja_datos.Range("B29").Text
            TextBox28.Text = obj_hoja_datos.Range("B30").Text
            TextBox29.Text = obj_hoja_datos.Range("B31").Text
            TextBox30.Text = obj_hoja_datos.Range("B32").Text
            TextBox31.Text = obj_hoja_datos.Range("B33").Text
            TextBox32.Text = obj_hoja_datos.Range("B34").Text
            TextBox33.Text = obj_hoja_datos.Range("B35").Text
            TextBox34.Text = obj_hoja_datos.Range("B36").Text
            TextBox35.Text = obj_hoja_datos.Range("B37").Text
            TextBox36.Text = obj_hoja_datos.Range("B38").Text
            TextBox37.Text = obj_hoja_datos.Range("B39").Text
            TextBox38.Text = obj_hoja_datos.Range("B40").Text
            TextBox39.Text = obj_hoja_datos.Range("B41").Text
            TextBox40.Text = obj_hoja_datos.Range("B42").Text
            TextBox41.Text = obj_hoja_datos.Range("B43").Text
            TextBox42.Text = obj_hoja_datos.Range("B44").Text
            TextBox43.Text = obj_hoja_datos.Range("B45").Text
            TextBox44.Text = obj_hoja_datos.Range("B46").Text
            TextBox45.Text = obj_hoja_datos.Range("B47").Text
            TextBox46.Text = obj_hoja_datos.Range("B48").Text
            TextBox47.Text = obj_hoja_datos.Range("B49").Text
            TextBox48.Text = obj_hoja_datos.Range("B50").Text
            TextBox49.Text = obj_hoja_datos.Range("B51").Text
            TextBox50.Text = obj_hoja_datos.Range("B52").Text
            TextBox51.Text = obj_hoja_datos.Range("B53").Text
            TextBox52.Text = obj_hoja_datos.Range("B54").Text
            TextBox53.Text = obj_hoja_datos.Range("B55").Text
            TextBox54.Text = obj_hoja_datos.Range("B56").Text
            TextBox55.Text = obj_hoja_datos.Range("B57").Text
            TextBox56.Text = obj_hoja_datos.Range("B58").Text
            TextBox57.Text = obj_hoja_datos.Range("B59").Text
            TextBox58.Text = obj_hoja_datos.Range("B60").Text
            TextBox59.Text = obj_hoja_datos.Range("B61").Text
            TextBox60.Text = obj_hoja_datos.Range("B62").Text
            TextBox61.Text = obj_hoja_datos.Range("B63").Text
            TextBox62.Text = obj_hoja_datos.Range("B64").Text
            TextBox63.Text = obj_hoja_datos.Range("B65").Text
            TextBox64.Text = obj_hoja_datos.Range("B66").Text
            TextBox65.Text = obj_hoja_datos.Range("B67").Text
            TextBox66.Text = obj_hoja_datos.Range("B68").Text
            TextBox67.Text = obj_hoja_datos.Range("B69").Text
            TextBox68.Text = obj_hoja_datos.Range("B70").Text
            TextBox69.Text = obj_hoja_datos.Range("B71").Text
            TextBox70.Text = obj_hoja_datos.Range("B72").Text
            TextBox71.Text = obj_hoja_datos.Range("B73").Text
            TextBox72.Text = obj_hoja_datos.Range("B74").Text
            TextBox73.Text = obj_hoja_datos.Range("B75").Text
            TextBox74.Text = obj_hoja_datos.Range("B76").Text
            TextBox75.Text = obj_hoja_datos.Range("B77").Text
            TextBox76.Text = obj_hoja_datos.Range("B78").Text
            TextBox77.Text = obj_hoja_datos.Range("B79").Text
            TextBox78.Text = obj_hoja_datos.Range("B80").Text
            TextBox79.Text = obj_hoja_datos.Range("B81").Text
            TextBox80.Text = obj_hoja_datos.Range("B82").Text
            TextBox81.Text = obj_hoja_datos.Range("B83").Text
            TextBox82.Text = obj_hoja_datos.Range("B84").Text
            TextBox83.Text = obj_hoja_datos.Range("B85").Text
            TextBox84.Text = obj_hoja_datos.Range("B86").Text
            TextBox85.Text = obj_hoja_datos.Range("B87").Text
            TextBox86.Text = obj_hoja_datos.Range("B88").Text
            TextBox87.Text = obj_hoja_datos.Range("B89").Text
            TextBox88.Text = obj_hoja_datos.Range("B90").Text
            TextBox89.Text = obj_hoja_datos.Range("B91").Text
            TextBox90.Text = obj_hoja_datos.Range("B92").Text
            TextBox91.Text = obj_hoja_datos.Range("B93").Text
            TextBox92.Text = obj_hoja_datos.Range("B94").Text
            TextBox93.Text = obj_hoja_datos.Range("B95").Text
            TextBox94.Text = obj_hoja_datos.Range("B96").Text
            TextBox95.Text = obj_hoja_datos.Range("B97").Text
            TextBox96.Text = obj_hoja_datos.Range("B98").Text
            TextBox97.Text = obj_hoja_datos.Range("B99").Text
            TextBox98.Text = obj_hoja_datos.Range("B100").Text
            TextBox99.Text = obj_hoja_datos.Range("B101").Text
            TextBox100.Text = obj_hoja_datos.Range("B102").Text

        Catch ex As Exception
            MsgBox("NO SE PUDIERON LEER LOS DATOS DEL ARCHIVO", MsgBoxStyle.Critical, "IMPOSIBLE LEER LOS DATOS")
        End Try
    End Sub

    ''' <summary>
    ''' Runs llenar_100 when Button1 is clicked, with no other steps around it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        llenar_100()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SACAR_PERMUTAS()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The workbook is opened first because D1 reads obj_hoja_datos. D1 catches its own errors,
        ' so cerrar_excel1 still runs after a failed read.
        abrir_datos1()
        D1()
        cerrar_excel1()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 follows the same open, work, close order as Button3, but it calls abrir_datos
        ' and cerrar_excel instead of the versions ending in 1. Those two pairs should not be
        ' mixed when this handler is changed.
        abrir_datos()
        guardar_datos()
        cerrar_excel()
    End Sub

End Class
