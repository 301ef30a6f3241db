''' <summary>
''' Each test starts Form1 through the application framework and checks its behaviour. The tests
''' cover the five background pictures, the county list that each province loads, the code shown for
''' a chosen county, Button2's change of background, and Button3's about message.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' These are the five pictures that the form's background is expected to come from.
    ''' </summary>
    ReadOnly Property Backgrounds As Image()
        Get
            With Forms.Form1
                Return {.PictureBox1.Image, .PictureBox2.Image, .PictureBox3.Image, .PictureBox4.Image, .PictureBox5.Image}
            End With
        End Get
    End Property

    <Fact>
    Sub StartsOnOneOfTheFivePlaceholderBackgrounds()
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 ' Five distinct top-left pixel colours show that the five images are different
                 ' pictures and not one image repeated.
                 Assert.Equal(5, Backgrounds.Where(Function(p) p IsNot Nothing).Select(Function(p) CType(p, Bitmap).GetPixel(0, 0)).Distinct().Count())
                 Assert.Contains(main.BackgroundImage, Backgrounds)
             End Sub)
    End Sub

    <Fact>
    Sub EveryProvinceFillsItsOwnCounties()
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 ' The items are joined into one string so that a whole list can be compared at
                 ' once.
                 Dim counties = Function() String.Join("|", main.ComboBox2.Items.Cast(Of String))
                 Dim seen As New HashSet(Of String)
                 For Each province As String In main.ComboBox1.Items
                     main.ComboBox1.Text = province
                     ' HashSet.Add returns False for a list that is already in the set. Two
                     ' provinces with identical county lists would fail here.
                     Assert.True(seen.Add(counties()), province & " kept another province's counties")
                 Next
                 For Each expected In {("یزد", 143), ("کردستان", 225), ("خراسان رضوی", 6)}
                     main.ComboBox1.Text = expected.Item1
                     Assert.Equal(expected.Item2, main.ComboBox2.Items.Count)
                 Next
             End Sub)
    End Sub

    <Theory>
    <InlineData("یزد", "اردکان", "0352722")>
    <InlineData("کردستان", "سنندج", "0871")>
    <InlineData("خراسان رضوی", "مشهد", "0511")>
    Sub ChoosingACountyShowsItsCode(province As String, county As String, code As String)
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 main.ComboBox1.Text = province
                 ' If the county is missing, IndexOf gives -1, which clears the selection, and the
                 ' asserts below fail.
                 main.ComboBox2.SelectedIndex = main.ComboBox2.Items.IndexOf(county)
                 Assert.Equal("کد پیش‌شماره مربوط به استان " & province & " و شهرستان " & county & " برابر است با :", main.Label3.Text)
                 Assert.Equal(code, main.Label4.Text)
             End Sub)
    End Sub

    <Fact>
    Sub Button2ChangesTheBackgroundToAnotherPicture()
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 Dim first = main.BackgroundImage
                 ' The test passes as soon as the background differs from the first one. It fails
                 ' only if 50 clicks never change it.
                 For n = 1 To 50
                     main.Button2.PerformClick()
                     Assert.Contains(main.BackgroundImage, Backgrounds)
                     If main.BackgroundImage IsNot first Then Return
                 Next
                 Assert.Fail("the background never changed")
             End Sub)
    End Sub

    <Fact>
    Sub Button3ShowsTheAboutText()
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 ' The timer is started before the click. MsgBox blocks until it is answered.
                 Dim dialogs = AnswerDialogs()
                 main.Button3.PerformClick()
                 Assert.NotEqual("", main.Label5.Text)
                 ' A recorded dialog reads as its caption, then ": ", then its message. This shows
                 ' that the box displays Label5's text.
                 Assert.Equal({"درباره ...: " & main.Label5.Text}, dialogs)
             End Sub)
    End Sub
End Class
