Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the value typed in TextBox101 into the first empty box among TextBox1 to TextBox100,
    ''' checked in that order. When all hundred are filled, the user chooses between calling MOVER
    ''' and then writing into TextBox100, or dropping the value.
    ''' </summary>
    Public Sub llenar_100()
        ' Every step below runs inside this Try, and the Catch under it is empty. An exception
        ' anywhere therefore ends the call with no message. A box already written before the
        ' exception keeps its new text, and TextBox101 may still hold the typed value.
        Try
            ' The test is for exactly "", with no trimming. Input made only of spaces is not
            ' treated as empty here and goes on to the length check; three spaces, for example,
            ' give Len 3 and pass it.
            If (TextBox101.Text = "") Then
                ' Nothing is stored and no box changes when the field is empty. Focus goes back to
                ' the input box so the user can type straight away.
                MsgBox("EL CAMPO ESTA VACIO", vbInformation, "DATOS")
                ' MsgBox is modal, so this line runs only after the user has closed the message,
                ' and nothing else in the method runs for an empty field.
                TextBox101.Focus()
            Else
                ' TextBox102 is used as scratch space for the length. Len returns an Integer, and
                ' assigning it to Text turns it into a string, which is why the next test compares
                ' against "0", "1" and "2". For example, "45" gives Len 2, stored as "2", and is
                ' rejected. TextBox102 keeps the last measured length after this method returns.
                TextBox102.Text = Len(TextBox101.Text)
                ' Only the length is tested, never the characters, so "abc" passes and so does
                ' "1000" with four digits; any text of three or more characters goes on to the box
                ' search. The "0" comparison cannot match here, because an empty field was already
                ' handled above, so Len is at least 1.
                If (TextBox102.Text = "0" Or TextBox102.Text = "1" Or TextBox102.Text = "2") Then
                    ' The typed value is left in TextBox101 here, not cleared, so the user can
                    ' correct it in place.
                    MsgBox("EL NUMERO DEBE DE SER DE TRES CIFRAS", vbInformation, "DATOS")
                ElseIf (TextBox1.Text = "") Then
                    ' Each filling branch does the same three steps: copy, clear, refocus.
                    ' Clearing the input makes sure the next call sees only what the user types
                    ' next and does not store the same value twice.
                    TextBox1.Text = TextBox101.Text
                    ' The copy must come before this clear, since both lines touch
                    ' TextBox101.Text. Swapped, they would store "" in TextBox1 and leave it
                    ' empty, so the next call would fill it again.
                    TextBox101.Text = ""
                    ' Focus is returned to TextBox101 so several numbers can be entered one after
                    ' another without clicking back into the field.
                    TextBox101.Focus()
                ElseIf (TextBox2.Text = "") Then
                    ' The ElseIf chain stops at its first true test, so exactly one box is written
                    ' per accepted value. The box chosen is the lowest-numbered empty one, not the
                    ' one after the last filled: if TextBox5 is cleared by hand while TextBox6 to
                    ' TextBox20 hold values, the next value goes into TextBox5.
                    TextBox2.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox3.Text = "") Then
                    ' A box counts as empty only when its Text is exactly "", so a box holding a
                    ' single space is treated as filled and passed over. With TextBox1 and
                    ' TextBox2 filled and TextBox3 set to " ", the next value goes to TextBox4.
                    TextBox3.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox4.Text = "") Then
                    TextBox4.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox5.Text = "") Then
                    TextBox5.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox6.Text = "") Then
                    TextBox6.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox7.Text = "") Then
                    TextBox7.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox8.Text = "") Then
                    TextBox8.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox9.Text = "") Then
                    TextBox9.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox10.Text = "") Then
                    ' When no box is cleared between calls, the n-th accepted value lands in
                    ' TextBox n. This branch takes the tenth, after TextBox1 to TextBox9 have been
                    ' filled by the nine before it.
                    TextBox10.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox11.Text = "") Then
                    TextBox11.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox12.Text = "") Then
                    TextBox12.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox13.Text = "") Then
                    TextBox13.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox14.Text = "") Then
                    TextBox14.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox15.Text = "") Then
                    TextBox15.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox16.Text = "") Then
                    TextBox16.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox17.Text = "") Then
                    TextBox17.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox18.Text = "") Then
                    ' The text is copied exactly as typed, with no trimming or conversion to a
                    ' number, so "007" is stored as "007" and " 12" as " 12".
                    TextBox18.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox19.Text = "") Then
                    TextBox19.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox20.Text = "") Then
                    TextBox20.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox21.Text = "") Then
                    TextBox21.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox22.Text = "") Then
                    TextBox22.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox23.Text = "") Then
                    TextBox23.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox24.Text = "") Then
                    TextBox24.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox25.Text = "") Then
                    TextBox25.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox26.Text = "") Then
                    TextBox26.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox27.Text = "") Then
                    TextBox27.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox28.Text = "") Then
                    ' No branch compares TextBox101 with the boxes already filled, so a value
                    ' equal to one in the list is stored again; typing 123 twice fills two boxes
                    ' with "123".
                    TextBox28.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox29.Text = "") Then
                    TextBox29.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox30.Text = "") Then
                    TextBox30.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox31.Text = "") Then
                    TextBox31.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox32.Text = "") Then
                    TextBox32.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox33.Text = "") Then
                    TextBox33.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox34.Text = "") Then
                    TextBox34.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox35.Text = "") Then
                    TextBox35.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox36.Text = "") Then
                    ' No upper length is enforced, so a long string is copied whole into whichever
                    ' box this chain reaches.
                    TextBox36.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox37.Text = "") Then
                    TextBox37.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox38.Text = "") Then
                    TextBox38.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox39.Text = "") Then
                    TextBox39.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox40.Text = "") Then
                    TextBox40.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox41.Text = "") Then
                    TextBox41.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox42.Text = "") Then
                    TextBox42.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox43.Text = "") Then
                    TextBox43.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox44.Text = "") Then
                    TextBox44.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox45.Text = "") Then
                    TextBox45.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox46.Text = "") Then
                    TextBox46.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox47.Text = "") Then
                    TextBox47.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox48.Text = "") Then
                    TextBox48.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox49.Text = "") Then
                    TextBox49.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox50.Text = "") Then
                    ' The branches differ only in the box they write. A change to how a value is
                    ' stored, such as trimming it, has to be made in all hundred branches and in
                    ' the replace path below, or the same input would be stored differently
                    ' depending on which box it reaches.
                    TextBox50.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox51.Text = "") Then
                    TextBox51.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox52.Text = "") Then
                    TextBox52.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox53.Text = "") Then
                    TextBox53.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox54.Text = "") Then
                    TextBox54.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox55.Text = "") Then
                    TextBox55.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox56.Text = "") Then
                    ' The scratch length in TextBox102 plays no part in choosing the box; only the
                    ' emptiness of TextBox1 to TextBox100 does, so a value of any accepted length
                    ' follows the same path.
                    TextBox56.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox57.Text = "") Then
                    TextBox57.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox58.Text = "") Then
                    TextBox58.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox59.Text = "") Then
                    TextBox59.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox60.Text = "") Then
                    ' Focus() only moves focus when the control can take it, and the value is
                    ' already stored by then, so storing does not depend on focus succeeding.
                    TextBox60.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox61.Text = "") Then
                    TextBox61.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox62.Text = "") Then
                    TextBox62.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox63.Text = "") Then
                    TextBox63.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox64.Text = "") Then
                    TextBox64.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox65.Text = "") Then
                    TextBox65.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox66.Text = "") Then
                    TextBox66.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox67.Text = "") Then
                    TextBox67.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox68.Text = "") Then
                    TextBox68.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox69.Text = "") Then
                    ' The branch order is the only thing linking a box number to a position in the
                    ' list; the boxes hold no index of their own. Reading TextBox1 to TextBox100
                    ' in order therefore gives values oldest first when none has been cleared.
                    TextBox69.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox70.Text = "") Then
                    TextBox70.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox71.Text = "") Then
                    TextBox71.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox72.Text = "") Then
                    TextBox72.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox73.Text = "") Then
                    TextBox73.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox74.Text = "") Then
                    TextBox74.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox75.Text = "") Then
                    TextBox75.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox76.Text = "") Then
                    TextBox76.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox77.Text = "") Then
                    TextBox77.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox78.Text = "") Then
                    TextBox78.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox79.Text = "") Then
                    TextBox79.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox80.Text = "") Then
                    TextBox80.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox81.Text = "") Then
                    TextBox81.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox82.Text = "") Then
                    TextBox82.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox83.Text = "") Then
                    TextBox83.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox84.Text = "") Then
                    TextBox84.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox85.Text = "") Then
                    TextBox85.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox86.Text = "") Then
                    TextBox86.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox87.Text = "") Then
                    TextBox87.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox88.Text = "") Then
                    TextBox88.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox89.Text = "") Then
                    TextBox89.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox90.Text = "") Then
                    ' Once the list is full and Yes is chosen, MOVER drops TextBox1's value and
                    ' TextBox100 receives the new one, so repeated replacements keep the
                    ' lowest-numbered box holding the oldest surviving value.
                    TextBox90.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox91.Text = "") Then
                    TextBox91.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox92.Text = "") Then
                    TextBox92.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox93.Text = "") Then
                    TextBox93.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox94.Text = "") Then
                    TextBox94.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox95.Text = "") Then
                    TextBox95.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox96.Text = "") Then
                    TextBox96.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox97.Text = "") Then
                    TextBox97.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox98.Text = "") Then
                    TextBox98.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox99.Text = "") Then
                    ' With TextBox1 to TextBox98 filled, this branch stores the 99th value. The
                    ' next accepted value goes to TextBox100, and the one after that reaches the
                    ' prompt instead of a box.
                    TextBox99.Text = TextBox101.Text
                    TextBox101.Text = ""
                    TextBox101.Focus()
                ElseIf (TextBox100.Text = "") Then
                    ' TextBox100 is the last box in the chain. Once it holds text, every later
                    ' entry reaches the Else branch below instead of a box.
                    TextBox100.Text = TextBox101.Text
                    ' Filling TextBox100 shows no prompt and no message. The question about
                    ' replacing appears only on the next accepted entry, when this branch's test
                    ' finds TextBox100 non-empty.
                    TextBox101.Text = ""
                    ' Focus is set last in each branch, after both text changes, so the caret
                    ' lands in an input box that is already empty.
                    TextBox101.Focus()
                Else
                    ' This branch runs only when all hundred boxes are non-empty, so MOVER is
                    ' offered only against a full list.
                    If (MsgBox("Desea Reemplazar la Base de Datos", vbYesNo, "DATOS") = vbYes) Then
                        ' MOVER runs before TextBox100 is written. Whatever MOVER does to the
                        ' boxes happens before the new value replaces the last box's contents.
                        ' Swapping these two steps would change which value ends up in TextBox100.
                        Call MOVER()

                        ' TextBox100 is overwritten without checking what it holds after MOVER
                        ' returns.
                        TextBox100.Text = TextBox101.Text
                        ' After the Yes path the list still holds a hundred values: the one
                        ' TextBox1 had before MOVER is gone and the new value is last. With the
                        ' boxes holding 101 to 200 and 201 typed, TextBox1 ends with 102,
                        ' TextBox99 with 200 and TextBox100 with 201.
                        TextBox101.Text = ""
                        ' Same clear-and-refocus as the filling branches, so the replace path
                        ' leaves the form ready for the next entry.
                        TextBox101.Focus()
                    Else
                        ' The message is built before TextBox101 is cleared. Clearing first would
                        ' show an empty number in the text.
                        MsgBox("No se Agrego el Nº " + TextBox101.Text + " a la Base de Datos", vbInformation, "DATOS")
                        ' The rejected value is discarded, and the hundred boxes stay exactly as
                        ' they were.
                        TextBox101.Text = ""
                        ' Any answer other than vbYes takes this path; vbYesNo offers only Yes and
                        ' No. Both answers end with TextBox101 empty and focused, while the
                        ' too-short branch above keeps the typed text so it can be edited.
                        TextBox101.Focus()
                    End If
                End If
            End If
        Catch error_t As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shifts the list up by one box: TextBox1 takes TextBox2's text, and so on to TextBox99, which
    ''' takes TextBox100's. TextBox1's old text drops out; llenar_100 then writes TextBox100.
    ''' </summary>
    Sub MOVER()
        ' The copies run from TextBox1 downward, and each box is read on the line before it is
        ' overwritten, so every box receives its neighbour's old text. Done from TextBox99 upward
        ' instead, TextBox99 would get TextBox100's text first, and that one value would then be
        ' copied into every box.
        TextBox1.Text = TextBox2.Text
        ' TextBox1's previous text is not kept anywhere and is lost once the line above runs.
        ' MOVER shows no message and asks nothing.
        TextBox2.Text = TextBox3.Text
        TextBox3.Text = TextBox4.Text
        TextBox4.Text = TextBox5.Text
        TextBox5.Text = TextBox6.Text
        TextBox6.Text = TextBox7.Text
        TextBox7.Text = TextBox8.Text
        TextBox8.Text = TextBox9.Text
        TextBox9.Text = TextBox10.Text
        TextBox10.Text = TextBox11.Text
        TextBox11.Text = TextBox12.Text
        TextBox12.Text = TextBox13.Text
        TextBox13.Text = TextBox14.Text
        TextBox14.Text = TextBox15.Text
        TextBox15.Text = TextBox16.Text
        TextBox16.Text = TextBox17.Text
        TextBox17.Text = TextBox18.Text
        TextBox18.Text = TextBox19.Text
        TextBox19.Text = TextBox20.Text
        TextBox20.Text = TextBox21.Text
        TextBox21.Text = TextBox22.Text
        TextBox22.Text = TextBox23.Text
        TextBox23.Text = TextBox24.Text
        TextBox24.Text = TextBox25.Text
        ' Only the Text property is copied. Any other property of a box, such as its colour or
        ' ReadOnly state, stays with the box and does not travel with the value.
        TextBox25.Text = TextBox26.Text
        TextBox26.Text = TextBox27.Text
        TextBox27.Text = TextBox28.Text
        TextBox28.Text = TextBox29.Text
        TextBox29.Text = TextBox30.Text
        ' MOVER takes no argument and returns nothing; its whole effect is on the Text of TextBox1
        ' to TextBox99. Calling it twice drops two values and leaves the last value in TextBox98,
        ' TextBox99 and TextBox100.
        TextBox30.Text = TextBox31.Text
        TextBox31.Text = TextBox32.Text
        TextBox32.Text = TextBox33.Text
        TextBox33.Text = TextBox34.Text
        TextBox34.Text = TextBox35.Text
        TextBox35.Text = TextBox36.Text
        TextBox36.Text = TextBox37.Text
        TextBox37.Text = TextBox38.Text
        TextBox38.Text = TextBox39.Text
        TextBox39.Text = TextBox40.Text
        TextBox40.Text = TextBox41.Text
        TextBox41.Text = TextBox42.Text
        TextBox42.Text = TextBox43.Text
        TextBox43.Text = TextBox44.Text
        TextBox44.Text = TextBox45.Text
        TextBox45.Text = TextBox46.Text
        TextBox46.Text = TextBox47.Text
        TextBox47.Text = TextBox48.Text
        TextBox48.Text = TextBox49.Text
        TextBox49.Text = TextBox50.Text
        ' Empty text moves like any other. llenar_100 calls MOVER only when all hundred boxes are
        ' non-empty, but on a partial list an empty TextBox n+1 leaves TextBox n empty after the
        ' shift, so a gap moves to the box one number lower.
        TextBox50.Text = TextBox51.Text
        TextBox51.Text = TextBox52.Text
        TextBox52.Text = TextBox53.Text
        TextBox53.Text = TextBox54.Text
        TextBox54.Text = TextBox55.Text
        TextBox55.Text = TextBox56.Text
        TextBox56.Text = TextBox57.Text
        TextBox57.Text = TextBox58.Text
        TextBox58.Text = TextBox59.Text
        TextBox59.Text = TextBox60.Text
        TextBox60.Text = TextBox61.Text
        TextBox61.Text = TextBox62.Text
        TextBox62.Text = TextBox63.Text
        TextBox63.Text = TextBox64.Text
        TextBox64.Text = TextBox65.Text
        TextBox65.Text = TextBox66.Text
        TextBox66.Text = TextBox67.Text
        TextBox67.Text = TextBox68.Text
        TextBox68.Text = TextBox69.Text
        TextBox69.Text = TextBox70.Text
        TextBox70.Text = TextBox71.Text
        TextBox71.Text = TextBox72.Text
        TextBox72.Text = TextBox73.Text
        TextBox73.Text = TextBox74.Text
        TextBox74.Text = TextBox75.Text
        ' Setting Text on a TextBox raises its TextChanged event when the text differs. Any
        ' handler on these boxes therefore runs during the shift and sees the boxes above this
        ' point already moved and those below not yet.
        TextBox75.Text = TextBox76.Text
        TextBox76.Text = TextBox77.Text
        TextBox77.Text = TextBox78.Text
        TextBox78.Text = TextBox79.Text
        TextBox79.Text = TextBox80.Text
        TextBox80.Text = TextBox81.Text
        TextBox81.Text = TextBox82.Text
        TextBox82.Text = TextBox83.Text
        TextBox83.Text = TextBox84.Text
        TextBox84.Text = TextBox85.Text
        TextBox85.Text = TextBox86.Text
        TextBox86.Text = TextBox87.Text
        TextBox87.Text = TextBox88.Text
        TextBox88.Text = TextBox89.Text
        TextBox89.Text = TextBox90.Text
        TextBox90.Text = TextBox91.Text
        TextBox91.Text = TextBox92.Text
        TextBox92.Text = TextBox93.Text
        TextBox93.Text = TextBox94.Text
        TextBox94.Text = TextBox95.Text
        TextBox95.Text = TextBox96.Text
        TextBox96.Text = TextBox97.Text
        TextBox97.Text = TextBox98.Text
        TextBox98.Text = TextBox99.Text
        ' After this line TextBox99 and TextBox100 hold the same text, and TextBox100 itself is
        ' only read, never written, by MOVER. In llenar_100 the duplicate lasts only until the new
        ' value overwrites TextBox100; a caller of MOVER alone is left with the last value in both
        ' boxes.
        TextBox99.Text = TextBox100.Text
    End Sub

End Class
