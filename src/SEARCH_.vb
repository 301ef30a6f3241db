Public Class SEARCH_

    ''' <summary>
    ''' Fills ListBox1 with the names of Form1's county-name boxes and ListBox2 with the index of
    ''' each county whose name holds the typed text, then opens Lists, which reads both.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        If TextBox1.Text <> "" Then
            For n = 1 To 30
                Dim countyNames As ListBox = Form1.Controls("ListBox" & n & "_" & n)
                For k = 0 To countyNames.Items.Count - 1
                    If countyNames.Items(k).ToString.Contains(TextBox1.Text) Then
                        ListBox1.Items.Add(countyNames.Name)
                        ListBox2.Items.Add(k)
                    End If
                Next
            Next
        End If
        If ListBox1.Items.Count = 0 Then
            MsgBox("شهرستانی با این نام پیدا نشد", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "جستجو")
        Else
            Me.Hide()
            Lists.Show()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Form1 is the hidden main form while this one is open, so it is shown again however this
    ''' form is closed.
    ''' </summary>
    Private Sub SEARCH__FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next
        Form1.Show()
    End Sub
End Class
