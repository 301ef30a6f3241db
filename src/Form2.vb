Public Class Form2

    ''' <summary>
    ''' Copies Lists' rows as text, all of them when Label2 says "Yes" and the selected ones when
    ''' it says "No", one line per row as Lists' save item writes them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Dim lines
        Dim item As ListViewItem
        For Each item In Lists.ListView1.Items
            If Label2.Text = "Yes" Or item.Selected Then
                For i = 0 To 3
                    lines &= Lists.ListView1.Columns.Item(i).Text & " : " & item.SubItems.Item(i).Text & " | "
                Next
                lines &= vbNewLine
            End If
        Next
        My.Computer.Clipboard.SetText(lines)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists disables itself when it opens this form, so it is enabled again however this form is
    ''' closed.
    ''' </summary>
    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next
        Lists.Enabled = True
    End Sub
End Class
