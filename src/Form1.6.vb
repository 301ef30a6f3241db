' Handles the form's buttons and its province combo box. Typing or picking an exact province name
' calls FillCounties with one list box and puts a second, matching list box into the form-level
' countyCodes. The other buttons hide this form and show SEARCH_, pick a random background from
' five picture boxes, or show Label5's text in a right-to-left message box. Every handler starts
' with On Error Resume Next, so a failing line is passed over and the next line runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ChangeBackground()
        On Error Resume Next
        ' Rnd returns a value from 0 up to but not including 1. Times 5 gives 0 to just under 5,
        ' Int floors that to 0 through 4, and adding 1 gives 1 through 5, so every case can be
        ' reached. For example, Rnd 0.73 gives 3.65, which floors to 3 and becomes 4, so
        ' PictureBox4 is chosen.
        Select Case Int(Rnd() * 5) + 1
            Case 1
                Me.BackgroundImage = PictureBox1.Image
            Case 2
                Me.BackgroundImage = PictureBox2.Image
            Case 3
                Me.BackgroundImage = PictureBox3.Image
            Case 4
                Me.BackgroundImage = PictureBox4.Image
            Case 5
                Me.BackgroundImage = PictureBox5.Image
        End Select
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        On Error Resume Next
        ' This runs on every change to the text. Matching is exact, so partial or unlisted text
        ' hits no case and leaves countyCodes as it was.
        Select Case ComboBox1.Text
            ' The thirty province names are all different, so at most one case can match a given
            ' text. The order of the cases therefore does not change which list boxes are used.
            Case "یزد"
                ' Each case calls FillCounties with the _N box first and then assigns the matching
                ' box to countyCodes.
                FillCounties(ListBox1_1)
                countyCodes = ListBox1
            Case "هرمزگان"
                FillCounties(ListBox2_2)
                countyCodes = ListBox2
            Case "مرکزی"
                FillCounties(ListBox3_3)
                countyCodes = ListBox3
            Case "مازندران"
                FillCounties(ListBox4_4)
                countyCodes = ListBox4
            Case "گیلان"
                FillCounties(ListBox5_5)
                countyCodes = ListBox5
            Case "گلستان"
                FillCounties(ListBox6_6)
                countyCodes = ListBox6
            Case "کهکیلویه و بویر احمد"
                FillCounties(ListBox7_7)
                countyCodes = ListBox7
            Case "کرمان"
                FillCounties(ListBox8_8)
                countyCodes = ListBox8
            Case "کردستان"
                FillCounties(ListBox9_9)
                countyCodes = ListBox9
            Case "قم"
                FillCounties(ListBox10_10)
                countyCodes = ListBox10
            Case "قزوین"
                FillCounties(ListBox11_11)
                countyCodes = ListBox11
            Case "فارس"
                FillCounties(ListBox12_12)
                countyCodes = ListBox12
            Case "سیستان و بلوچستان"
                FillCounties(ListBox13_13)
                countyCodes = ListBox13
            Case "سمنان"
                FillCounties(ListBox14_14)
                countyCodes = ListBox14
            Case "زنجان"
                FillCounties(ListBox15_15)
                countyCodes = ListBox15
            Case "خوزستان"
                FillCounties(ListBox16_16)
                countyCodes = ListBox16
            Case "خراسان شمالی"
                FillCounties(ListBox17_17)
                countyCodes = ListBox17
            Case "خراسان رضوی"
                FillCounties(ListBox18_18)
                countyCodes = ListBox18
            Case "خراسان جنوبی"
                FillCounties(ListBox19_19)
                countyCodes = ListBox19
            Case "چهار محال و بختیاری"
                FillCounties(ListBox20_20)
                countyCodes = ListBox20
            Case "تهران"
                FillCounties(ListBox21_21)
                countyCodes = ListBox21
            Case "بوشهر"
                FillCounties(ListBox22_22)
                countyCodes = ListBox22
            Case "ایلام"
                FillCounties(ListBox23_23)
                countyCodes = ListBox23
            Case "اصفهان"
                FillCounties(ListBox24_24)
                countyCodes = ListBox24
            Case "اردبیل"
                FillCounties(ListBox25_25)
                countyCodes = ListBox25
            Case "آذربایجان غربی"
                FillCounties(ListBox26_26)
                countyCodes = ListBox26
            Case "آذربایجان شرقی"
                FillCounties(ListBox27_27)
                countyCodes = ListBox27
            Case "کرمانشاه"
                FillCounties(ListBox28_28)
                countyCodes = ListBox28
            Case "همدان"
                FillCounties(ListBox29_29)
                countyCodes = ListBox29
            Case "لرستان"
                ' The numbering holds the whole way down: province case N always pairs ListBoxN_N
                ' with ListBoxN. Adding a province means adding a case that follows this same
                ' pairing.
                FillCounties(ListBox30_30)
                countyCodes = ListBox30
        End Select
    End Sub

    ''' <summary>
    ''' Hide keeps this form alive rather than closing it, so the chosen province and countyCodes
    ''' are still there when it is shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        On Error Resume Next
        ' The form is hidden before SEARCH_ is shown, so the two forms are never on screen
        ' together after the click.
        Me.Hide()
        SEARCH_.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        ' Each click is a fresh random draw with no memory of the last one. It can pick the image
        ' that is already the background, and then the click shows no change.
        ChangeBackground()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        On Error Resume Next
        ' The MsgBoxStyle flags are added together into one style. MsgBoxRight right-aligns the
        ' text and MsgBoxRtlReading sets right-to-left reading order, which suits the Persian
        ' caption.
        MsgBox(Label5.Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "درباره ...")
    End Sub

End Class
