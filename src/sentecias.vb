''' <summary>
''' Copies the values of a form's one hundred text boxes into column B of a hidden Excel workbook,
''' driven through late-bound COM. The opening procedures start an Excel instance and open a
''' workbook at a fixed path. They store the application and its "datos" sheet in obj_excel and
''' obj_hoja_datos, the state every other procedure here reads. guardar_datos writes into that
''' sheet, and the closing procedures save and close whichever workbook is active and then end the
''' instance, so an opening call has to come first and a closing call last. Each procedure reports
''' failure with a message box instead of raising it to the caller.
''' </summary>
Module sentecias
    'PROCEDIMIENTO 1.1.1 PARA ABRIR DATOS "MATERIA PRIMA" UBICADO DIRECTAMENTE SIN DEPENDER DE LA RUTA ASIGNADA
    Sub abrir_datos()
        Try
            ' The instance is stored before the workbook is opened, so the Catch block can still
            ' reach it and quit it when the open fails.
            obj_excel = CreateObject("excel.Application")
            With obj_excel
                'DIRECCION CONSTANTE PARA EL PROGRAMA WINDOWS "C:\"
                .Workbooks.Open("c:\datos\datos.xlsx")
                ' Workbooks.Open makes the opened file the active workbook, so ActiveWorkbook here
                ' is datos.xlsx. A workbook without a sheet named "datos" throws here and also
                ' ends up in the Catch.
                obj_hoja_datos = .ActiveWorkbook.Sheets("datos")
                ' guardar_datos later activates a cell on this sheet, and Excel allows that only
                ' while the sheet is the active one.
                obj_hoja_datos.Activate()
                ' The instance stays hidden, so it only ends through the closing procedures or the
                ' Catch below.
                .visible = False
            End With
        Catch ex As Exception
            ' Shown for any failure in the block, including a missing "datos" sheet, not only for
            ' a missing file.
            MsgBox("NO SE ENCONTRO EL ARCHIBO", MsgBoxStyle.Critical, "IMPOSIBLE PROCEDER")
            ' Ends the hidden instance started above, which would otherwise keep running.
            If obj_excel IsNot Nothing Then obj_excel.quit()
        End Try
    End Sub
    ''' <summary>
    ''' Performs exactly the steps of abrir_datos. Either procedure overwrites obj_excel and
    ''' obj_hoja_datos with the new instance and sheet.
    ''' </summary>
    Sub abrir_datos1()
        Try
            obj_excel = CreateObject("excel.Application")
            With obj_excel
                'DIRECCION CONSTANTE PARA EL PROGRAMA WINDOWS "C:\"
                .Workbooks.Open("c:\datos\datos.xlsx")
                obj_hoja_datos = .ActiveWorkbook.Sheets("datos")
                obj_hoja_datos.Activate()
                .visible = False
            End With
        Catch ex As Exception
            MsgBox("NO SE ENCONTRO EL ARCHIBO", MsgBoxStyle.Critical, "IMPOSIBLE PROCEDER")
            ' Ends the hidden instance started above, which would otherwise keep running.
            If obj_excel IsNot Nothing Then obj_excel.quit()
        End Try
    End Sub
    'PROCEMIENTO 1.1.3 PARA CERRAR DATOS_EXCEL 
    Sub cerrar_excel()
        ' Saves and closes whatever workbook is active in obj_excel, which is datos.xlsx only as
        ' long as nothing else has been activated since it was opened, and then ends the instance.
        Try
            With obj_excel
                ' Save writes the workbook back to the file it was opened from,
                ' c:\datos\datos.xlsx.
                .activeworkbook.save()
                .activeworkbook.close()
                .quit()
            End With
        Catch ex As Exception
            ' Reached when obj_excel is Nothing or when any of the three calls fails. The check
            ' below keeps the cleanup from throwing again when no workbook is left open.
            MsgBox("EL ARCHIVO NO SE PUEDE CERRAR PORQUE NO ES EL ARCHIVO ACTIVO O YA FUE CERRADO PREVIAMENTE", MsgBoxStyle.Information, "IMPOSOBLE CERRAR EL ARCHIVO ARCHIVO")
            ' A failed save leaves the workbook open: it is closed unsaved and the instance ended.
            If obj_excel IsNot Nothing AndAlso obj_excel.activeworkbook IsNot Nothing Then
                ' Passing False closes without saving, so in this path the values written by
                ' guardar_datos since the last save are lost.
                obj_excel.activeworkbook.close(False)
                obj_excel.quit()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Identical to cerrar_excel except for the text of its message.
    ''' </summary>
    Sub cerrar_excel1()
        Try
            With obj_excel
                .activeworkbook.save()
                .activeworkbook.close()
                .quit()
            End With
        Catch ex As Exception
            MsgBox("EL ARCHIVO NO SE PUEDE CERRAR HAY OTRO ABIERTO CIERRELO Y VUELVA A INTENTARLO", MsgBoxStyle.Information, "IMPOSIBLE CERRAR EL ARCHIVO")
            ' A failed save leaves the workbook open: it is closed unsaved and the instance ended.
            If obj_excel IsNot Nothing AndAlso obj_excel.activeworkbook IsNot Nothing Then
                obj_excel.activeworkbook.close(False)
                obj_excel.quit()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Copies TextBox1 through TextBox100 of Form1, in order, into cells B3 through B102 of the
    ''' "datos" sheet. An opening procedure must have run first so that obj_hoja_datos and obj_excel
    ''' are set. Nothing is saved here; saving happens only in the closing procedures.
    ''' </summary>
    Sub guardar_datos()
        Try
            With obj_excel
                ' Makes B3 the active cell, since offset(0, 0) returns B3 itself. Offset only
                ' returns a cell and does not move the selection, so every later ActiveCell offset
                ' is counted from B3.
                obj_hoja_datos.range("B3").offset(0, 0).activate()
                .activecell.value = Form1.TextBox1.Text
                ' A row offset of n receives TextBox(n + 1). Here offset(1, 0) puts TextBox2 into
                ' B4, and offset(99, 0) at the end puts TextBox100 into B102.
                .activecell.offset(1, 0).value = Form1.TextBox2.Text
                .activecell.offset(2, 0).value = Form1.TextBox3.Text
                .activecell.offset(3, 0).value = Form1.TextBox4.Text
                .activecell.offset(4, 0).value = Form1.TextBox5.Text
                .activecell.offset(5, 0).value = Form1.TextBox6.Text
                .activecell.offset(6, 0).value = Form1.TextBox7.Text
                .activecell.offset(7, 0).value = Form1.TextBox8.Text
                .activecell.offset(8, 0).value = Form1.TextBox9.Text
                .activecell.offset(9, 0).value = Form1.TextBox10.Text
                .activecell.offset(10, 0).value = Form1.TextBox11.Text
                .activecell.offset(11, 0).value = Form1.TextBox12.Text
                .activecell.offset(12, 0).value = Form1.TextBox13.Text
                .activecell.offset(13, 0).value = Form1.TextBox14.Text
                .activecell.offset(14, 0).value = Form1.TextBox15.Text
                .activecell.offset(15, 0).value = Form1.TextBox16.Text
                .activecell.offset(16, 0).value = Form1.TextBox17.Text
                .activecell.offset(17, 0).value = Form1.TextBox18.Text
                .activecell.offset(18, 0).value = Form1.TextBox19.Text
                .activecell.offset(19, 0).value = Form1.TextBox20.Text
                .activecell.offset(20, 0).value = Form1.TextBox21.Text
                .activecell.offset(21, 0).value = Form1.TextBox22.Text
                .activecell.offset(22, 0).value = Form1.TextBox23.Text
                .activecell.offset(23, 0).value = Form1.TextBox24.Text
                .activecell.offset(24, 0).value = Form1.TextBox25.Text
                .activecell.offset(25, 0).value = Form1.TextBox26.Text
                .activecell.offset(26, 0).value = Form1.TextBox27.Text
                .activecell.offset(27, 0).value = Form1.TextBox28.Text
                .activecell.offset(28, 0).value = Form1.TextBox29.Text
                .activecell.offset(29, 0).value = Form1.TextBox30.Text
                .activecell.offset(30, 0).value = Form1.TextBox31.Text
                .activecell.offset(31, 0).value = Form1.TextBox32.Text
                .activecell.offset(32, 0).value = Form1.TextBox33.Text
                .activecell.offset(33, 0).value = Form1.TextBox34.Text
                .activecell.offset(34, 0).value = Form1.TextBox35.Text
                .activecell.offset(35, 0).value = Form1.TextBox36.Text
                .activecell.offset(36, 0).value = Form1.TextBox37.Text
                .activecell.offset(37, 0).value = Form1.TextBox38.Text
                .activecell.offset(38, 0).value = Form1.TextBox39.Text
                .activecell.offset(39, 0).value = Form1.TextBox40.Text
                .activecell.offset(40, 0).value = Form1.TextBox41.Text
                .activecell.offset(41, 0).value = Form1.TextBox42.Text
                .activecell.offset(42, 0).value = Form1.TextBox43.Text
                .activecell.offset(43, 0).value = Form1.TextBox44.Text
                .activecell.offset(44, 0).value = Form1.TextBox45.Text
                .activecell.offset(45, 0).value = Form1.TextBox46.Text
                .activecell.offset(46, 0).value = Form1.TextBox47.Text
                .activecell.offset(47, 0).value = Form1.TextBox48.Text
                .activecell.offset(48, 0).value = Form1.TextBox49.Text
                ' offset(49, 0) is B52, the fiftieth cell of the block, which receives TextBox50.
                .activecell.offset(49, 0).value = Form1.TextBox50.Text
                .activecell.offset(50, 0).value = Form1.TextBox51.Text
                .activecell.offset(51, 0).value = Form1.TextBox52.Text
                .activecell.offset(52, 0).value = Form1.TextBox53.Text
                .activecell.offset(53, 0).value = Form1.TextBox54.Text
                .activecell.offset(54, 0).value = Form1.TextBox55.Text
                .activecell.offset(55, 0).value = Form1.TextBox56.Text
                .activecell.offset(56, 0).value = Form1.TextBox57.Text
                .activecell.offset(57, 0).value = Form1.TextBox58.Text
                .activecell.offset(58, 0).value = Form1.TextBox59.Text
                .activecell.offset(59, 0).value = Form1.TextBox60.Text
                .activecell.offset(60, 0).value = Form1.TextBox61.Text
                .activecell.offset(61, 0).value = Form1.TextBox62.Text
                .activecell.offset(62, 0).value = Form1.TextBox63.Text
                .activecell.offset(63, 0).value = Form1.TextBox64.Text
                .activecell.offset(64, 0).value = Form1.TextBox65.Text
                .activecell.offset(65, 0).value = Form1.TextBox66.Text
                .activecell.offset(66, 0).value = Form1.TextBox67.Text
                .activecell.offset(67, 0).value = Form1.TextBox68.Text
                .activecell.offset(68, 0).value = Form1.TextBox69.Text
                .activecell.offset(69, 0).value = Form1.TextBox70.Text
                .activecell.offset(70, 0).value = Form1.TextBox71.Text
                .activecell.offset(71, 0).value = Form1.TextBox72.Text
                .activecell.offset(72, 0).value = Form1.TextBox73.Text
                .activecell.offset(73, 0).value = Form1.TextBox74.Text
                .activecell.offset(74, 0).value = Form1.TextBox75.Text
                .activecell.offset(75, 0).value = Form1.TextBox76.Text
                .activecell.offset(76, 0).value = Form1.TextBox77.Text
                .activecell.offset(77, 0).value = Form1.TextBox78.Text
                .activecell.offset(78, 0).value = Form1.TextBox79.Text
                .activecell.offset(79, 0).value = Form1.TextBox80.Text
                .activecell.offset(80, 0).value = Form1.TextBox81.Text
                .activecell.offset(81, 0).value = Form1.TextBox82.Text
                .activecell.offset(82, 0).value = Form1.TextBox83.Text
                .activecell.offset(83, 0).value = Form1.TextBox84.Text
                .activecell.offset(84, 0).value = Form1.TextBox85.Text
                .activecell.offset(85, 0).value = Form1.TextBox86.Text
                .activecell.offset(86, 0).value = Form1.TextBox87.Text
                .activecell.offset(87, 0).value = Form1.TextBox88.Text
                .activecell.offset(88, 0).value = Form1.TextBox89.Text
                .activecell.offset(89, 0).value = Form1.TextBox90.Text
                .activecell.offset(90, 0).value = Form1.TextBox91.Text
                .activecell.offset(91, 0).value = Form1.TextBox92.Text
                .activecell.offset(92, 0).value = Form1.TextBox93.Text
                .activecell.offset(93, 0).value = Form1.TextBox94.Text
                .activecell.offset(94, 0).value = Form1.TextBox95.Text
                .activecell.offset(95, 0).value = Form1.TextBox96.Text
                .activecell.offset(96, 0).value = Form1.TextBox97.Text
                .activecell.offset(97, 0).value = Form1.TextBox98.Text
                .activecell.offset(98, 0).value = Form1.TextBox99.Text
                ' This is the last cell written, B102. Cells from B103 down and in other columns
                ' are never touched, so they keep their previous contents.
                .activecell.offset(99, 0).value = Form1.TextBox100.Text
            End With
        Catch ex As Exception
            ' An exception part-way through leaves the cells written before it in place, and
            ' nothing is rolled back. The same message appears whatever the cause, including
            ' obj_hoja_datos being Nothing because no opening procedure ran.
            MsgBox("EL ARCHIVO ESTA ACTIVO O AVIERTO CIERRELO HE INTENTELO DE NUEVO", MsgBoxStyle.Critical, "IMPOSIBLE PROCEDER")
        End Try
    End Sub
End Module
