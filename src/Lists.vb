''' <summary>
''' Builds a table in ListView1 from choices made on the SEARCH_ form, and offers selection, copy
''' and save actions on that table. On load, each name in SEARCH_.ListBox1 is paired by position
''' with an index in SEARCH_.ListBox2. AddRow turns each pair into one row: the label is fixed per
''' name, and the next two columns are read at that index from a matching pair of Form1 list boxes.
''' A further column comes from this form's ListBox1 and ListBox2, which act as a lookup from row
''' text to value. Closing the form by any route shows SEARCH_ again, and the copy actions hand
''' control to Form2 by disabling this form.
''' </summary>
Public Class Lists
    ''' <summary>
    ''' Load and AddRow share this field. AddRow reads SEARCH_.ListBox2.Items(i), so it must hold
    ''' the loop index of the SEARCH_.ListBox1 entry being processed. Setting it anywhere else
    ''' during Load would pair a list box name with the wrong index.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Shows SEARCH_ again whenever this form closes, whether through Button1 or through the
    ''' window's own close box.
    ''' </summary>
    Private Sub Lists_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next
        SEARCH_.Show()
    End Sub
    ''' <summary>
    ''' Adds rows in SEARCH_.ListBox1 order, with one AddRow call per entry. If SEARCH_.ListBox1 is
    ''' empty, ListView1 stays empty.
    ''' </summary>
    Private Sub Lists_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        For i = 0 To SEARCH_.ListBox1.Items.Count - 1
            ' ToString turns the entry into the name that AddRow compares against its Case labels,
            ' so the text must match a label exactly.
            AddRow(SEARCH_.ListBox1.Items(i).ToString)
        Next
    End Sub
    ''' <summary>
    ''' Appends one row for listBoxName and then tries to give it a lookup column. The new row is
    ''' always the last item, so every later Add targets Items(Count - 1). For example, take i = 2
    ''' and SEARCH_.ListBox2.Items(2) = 5. For "ListBox3_3" this adds a row with its fixed label,
    ''' then Form1.ListBox3_3.Items(5), then "0" followed by Form1.ListBox3.Items(5), so a value
    ''' "21" there becomes "021".
    ''' </summary>
    Private Sub AddRow(ByVal listBoxName As String)
        ' A failing Add, such as one whose index is past the end of a Form1 list, is skipped. The
        ' row then holds fewer subitems, and any subitems added after it move one column to the
        ' left.
        On Error Resume Next
        Dim k As Integer
        ' There is one Case for each name from ListBox1_1 to ListBox30_30. Every Case follows the
        ' same pattern and differs only in its label and in the number N used in Form1.ListBoxN_N
        ' and Form1.ListBoxN.
        Select Case listBoxName
            Case "ListBox1_1"
                ListView1.Items.Add("یزد")
                ' SEARCH_.ListBox2.Items(i) is an Object that is converted to an Integer index at
                ' run time. The same index is used for both Form1 lists, so those two lists must
                ' stay aligned item by item.
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox1_1.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox1.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox2_2"
                ListView1.Items.Add("هرمزگان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox2_2.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox2.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox3_3"
                ListView1.Items.Add("مرکزی")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox3_3.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox3.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox4_4"
                ListView1.Items.Add("مازندران")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox4_4.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox4.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox5_5"
                ListView1.Items.Add("گیلان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox5_5.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox5.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox6_6"
                ListView1.Items.Add("گلستان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox6_6.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox6.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox7_7"
                ListView1.Items.Add("کهکیلویه و بویر احمد")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox7_7.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox7.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox8_8"
                ListView1.Items.Add("کرمان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox8_8.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox8.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox9_9"
                ListView1.Items.Add("کردستان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox9_9.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox9.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox10_10"
                ListView1.Items.Add("قم")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox10_10.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox10.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox11_11"
                ListView1.Items.Add("قزوین")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox11_11.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox11.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox12_12"
                ListView1.Items.Add("فارس")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox12_12.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox12.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox13_13"
                ListView1.Items.Add("سیستان و بلوچستان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox13_13.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox13.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox14_14"
                ListView1.Items.Add("سمنان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox14_14.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox14.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox15_15"
                ListView1.Items.Add("زنجان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox15_15.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox15.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox16_16"
                ListView1.Items.Add("خوزستان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox16_16.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox16.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox17_17"
                ListView1.Items.Add("خراسان شمالی")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox17_17.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox17.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox18_18"
                ListView1.Items.Add("خراسان رضوی")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox18_18.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox18.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox19_19"
                ListView1.Items.Add("خراسان جنوبی")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox19_19.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox19.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox20_20"
                ListView1.Items.Add("چهار محال و بختیاری")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox20_20.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox20.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox21_21"
                ListView1.Items.Add("تهران")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox21_21.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox21.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox22_22"
                ListView1.Items.Add("بوشهر")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox22_22.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox22.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox23_23"
                ListView1.Items.Add("ایلام")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox23_23.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox23.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox24_24"
                ListView1.Items.Add("اصفهان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox24_24.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox24.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox25_25"
                ListView1.Items.Add("اردبیل")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox25_25.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox25.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox26_26"
                ListView1.Items.Add("آذربایجان غربی")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox26_26.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox26.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox27_27"
                ListView1.Items.Add("آذربایجان شرقی")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox27_27.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox27.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox28_28"
                ListView1.Items.Add("کرمانشاه")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox28_28.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox28.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox29_29"
                ListView1.Items.Add("همدان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox29_29.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox29.Items(SEARCH_.ListBox2.Items(i)))
            Case "ListBox30_30"
                ListView1.Items.Add("لرستان")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Form1.ListBox30_30.Items(SEARCH_.ListBox2.Items(i)))
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add("0" & Form1.ListBox30.Items(SEARCH_.ListBox2.Items(i)))
        End Select
        ' This always works on the last row of ListView1, so it depends on the Select above having
        ' just added that row. If listBoxName matches no Case, no row is added and this loop looks
        ' at whichever row was added before.
        For k = 0 To ListBox1.Items.Count - 1
            ' Compares the new row's label with each entry of this form's ListBox1, and ListBox2
            ' holds the value at the same position. Every matching k adds a subitem, so duplicate
            ' entries in ListBox1 give the row columns beyond the fourth, and the text export
            ' ignores those columns.
            Select Case ListView1.Items(ListView1.Items.Count - 1).Text
                Case ListBox1.Items(k)
                    ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(ListBox2.Items(k))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Me.Close raises Lists_FormClosed, which already shows SEARCH_, so the Show that follows acts
    ''' on a form that is already visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Me.Close()
        SEARCH_.Show()
    End Sub

    Private Sub انتخابهمهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انتخابهمهToolStripMenuItem.Click
        On Error Resume Next
        ' Focus comes first so the highlighted rows can be seen even if ListView1 hides its
        ' selection while unfocused.
        ListView1.Focus()
        Dim lvitem As ListViewItem
        For Each lvitem In ListView1.Items
            lvitem.Selected = True
        Next
    End Sub

    ''' <summary>
    ''' Flips the Selected state of every row, so selected rows become unselected and all the others
    ''' become selected.
    ''' </summary>
    Private Sub معکوسکردنانتخابToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles معکوسکردنانتخابToolStripMenuItem.Click
        On Error Resume Next
        ListView1.Focus()
        Dim lvitem As ListViewItem
        For Each lvitem In ListView1.Items
            If Not lvitem.Selected Then
                lvitem.Selected = True
            Else
                lvitem.Selected = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Label2 carries a "Yes" flag to Form2, and the handler below sets "No" instead. Label2 is set
    ''' after Show, so on the first opening Form2's Load has already run, and any read of Label2
    ''' there sees the previous text.
    ''' </summary>
    Private Sub کپیهمهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیهمهToolStripMenuItem.Click
        On Error Resume Next
        Form2.Show()
        Form2.Label2.Text = "Yes"
        ' Form2 enables it again when it closes.
        Me.Enabled = False
    End Sub

    Private Sub کپیانتخابشدههاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کپیانتخابشدههاToolStripMenuItem.Click
        On Error Resume Next
        Form2.Show()
        Form2.Label2.Text = "No"
        Me.Enabled = False
    End Sub

    Private Sub ذخیرهبهعنوانفایلمتنیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ذخیرهبهعنوانفایلمتنیToolStripMenuItem.Click
        On Error Resume Next
        ' lines has no declared type and starts as Nothing. The first &= treats it as an empty
        ' string, and the output is then built by appending row after row.
        Dim lines
        Dim item As ListViewItem
        ' Nothing is written if the dialog is cancelled.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each item In ListView1.Items
                ' This reuses the class field i. AddRow reads i only while the form loads, so the
                ' rows already built are not affected. It expects four subitems per row; a missing
                ' column is skipped by On Error Resume Next.
                For i = 0 To 3
                    ' Turns each row into header and value pairs. For example, a row A, B, C, D
                    ' under headers H0 to H3 gives "H0 : A | H1 : B | H2 : C | H3 : D | ".
                    lines &= ListView1.Columns.Item(i).Text & " : " & item.SubItems.Item(i).Text & " | "
                Next
                ' Ends each ListView row with a line break, so the file holds one text line per
                ' row.
                lines &= vbNewLine
            Next
            ' Passing False overwrites any existing file instead of appending to it. Err is cleared
            ' first so that only a failed write, not a skipped column, reports the file unsaved.
            Err.Clear()
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, lines, False)
            ' Reports the result in a right-aligned, right-to-left message box. Success uses the
            ' information icon and failure uses the critical icon, and both boxes share the same
            ' title.
            If Err.Number = 0 Then MsgBox("ذخیره شد", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "ذخیره") Else MsgBox("ذخیره نشد", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "ذخیره")
        End If
    End Sub
End Class
