Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the form background to one of PictureBox1 to PictureBox5, chosen at random.
    ''' </summary>
    Private Sub bc()
        On Error Resume Next
        ' Rnd() returns a value in [0, 1), so Int(Rnd() * 5) + 1 is always 1 to 5. For example,
        ' 0.73 * 5 = 3.65, Int gives 3, and adding 1 picks PictureBox4. If pictures are added or
        ' removed, change the 5 here and the cases below to match.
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
        ' hits no case and leaves l as it was.
        Select Case ComboBox1.Text
            Case "یزد"
                ' Each case calls lst with the _N box first and then assigns the matching box to
                ' l.
                lst(ListBox1_1)
                l = ListBox1
            Case "هرمزگان"
                lst(ListBox2_2)
                l = ListBox2
            Case "مرکزی"
                lst(ListBox3_3)
                l = ListBox3
            Case "مازندران"
                lst(ListBox4_4)
                l = ListBox4
            Case "گیلان"
                lst(ListBox5_5)
                l = ListBox5
            Case "گلستان"
                lst(ListBox6_6)
                l = ListBox6
            Case "کهکیلویه و بویر احمد"
                lst(ListBox7_7)
                l = ListBox7
            Case "کرمان"
                lst(ListBox8_8)
                l = ListBox8
            Case "کردستان"
                lst(ListBox9_9)
                l = ListBox9
            Case "قم"
                lst(ListBox10_10)
                l = ListBox10
            Case "قزوین"
                lst(ListBox11_11)
                l = ListBox11
            Case "فارس"
                lst(ListBox12_12)
                l = ListBox12
            Case "سیستان و بلوچستان"
                lst(ListBox13_13)
                l = ListBox13
            Case "سمنان"
                lst(ListBox14_14)
                l = ListBox14
            Case "زنجان"
                lst(ListBox15_15)
                l = ListBox15
            Case "خوزستان"
                lst(ListBox16_16)
                l = ListBox16
            Case "خراسان شمالی"
                lst(ListBox17_17)
                l = ListBox17
            Case "خراسان رضوی"
                lst(ListBox18_18)
                l = ListBox18
            Case "خراسان جنوبی"
                lst(ListBox19_19)
                l = ListBox19
            Case "چهار محال و بختیاری"
                lst(ListBox20_20)
                l = ListBox20
            Case "تهران"
                lst(ListBox21_21)
                l = ListBox21
            Case "بوشهر"
                lst(ListBox22_22)
                l = ListBox22
            Case "ایلام"
                lst(ListBox23_23)
                l = ListBox23
            Case "اصفهان"
                lst(ListBox24_24)
                l = ListBox24
            Case "اردبیل"
                lst(ListBox25_25)
                l = ListBox25
            Case "آذربایجان غربی"
                lst(ListBox26_26)
                l = ListBox26
            Case "آذربایجان شرقی"
                lst(ListBox27_27)
                l = ListBox27
            Case "کرمانشاه"
                lst(ListBox28_28)
                l = ListBox28
            Case "همدان"
                lst(ListBox29_29)
                l = ListBox29
            Case "لرستان"
                lst(ListBox30_30)
                l = ListBox30
        End Select
    End Sub

    ''' <summary>
    ''' Hide keeps this form alive rather than closing it, so the chosen province and l are still
    ''' there when it is shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' With On Error Resume Next, any error in these handlers is skipped and the click does
        ' nothing visible.
        On Error Resume Next
        Me.Hide()
        ' This uses the default instance of SEARCH_, so repeated clicks show that same form.
        SEARCH_.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        bc()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        On Error Resume Next
        ' The about text comes from Label5. MsgBoxRight and MsgBoxRtlReading lay out the Persian
        ' text right to left.
        MsgBox(Label5.Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "درباره ...")
    End Sub

End Class
