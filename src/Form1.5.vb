' Fills the county box from a given list and, when a county is picked, shows its area code with a
' leading "0" read from a parallel code list; loading the form seeds random numbers and then
' changes the background.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next
        Label3.Text = "کد پیش‌شماره مربوط به استان " & ComboBox1.SelectedItem & " و شهرستان " & ComboBox2.SelectedItem & " برابر است با :"
        ' The county index also picks the code, so countyCodes must list codes in the same order
        ' as the county names.
        Label4.Text = "0" & countyCodes.Items.Item(ComboBox2.SelectedIndex)

End Sub
    Private Sub FillCounties(ByVal countyNames As ListBox)
        On Error Resume Next

        ' Clearing first stops a previous province's counties from staying in the list.
        ComboBox2.Items.Clear()
        ComboBox2.Text = ""

        For i = 0 To countyNames.Items.Count - 1
            ComboBox2.Items.Add(countyNames.Items.Item(i))
        Next
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Randomize()
        ChangeBackground()
    End Sub
End Class
