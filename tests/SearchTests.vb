''' <summary>
''' The tests follow the path from Form1 to SEARCH_ to Lists. Form1's Button1 hides Form1 and shows
''' SEARCH_. A successful search hides SEARCH_ and opens Lists, which builds its rows from SEARCH_'s
''' ListBox1 and ListBox2. A search with no match shows a message and stays on SEARCH_. The tests
''' also cover Lists' selection menu items and its save to a text file. CopyTests reuses the Search
''' helper.
''' </summary>
Public Class SearchTests
    ''' <summary>Starts the program, opens the search window from Form1 and searches the text.</summary>
    Shared Sub Search(ByVal text As String)
        ' Call is needed because the statement starts with an object creation.
        Call New Start().MainFormShown().Button1.PerformClick()
        Forms.SEARCH_.TextBox1.Text = text
        Forms.SEARCH_.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Each row becomes its four cells joined with " | ": province, county, county code and
    ''' province-centre code.
    ''' </summary>
    Shared Function Rows() As String()
        Return Forms.Lists.ListView1.Items.Cast(Of ListViewItem).Select(Function(r) String.Join(" | ", r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))).ToArray()
    End Function

    <Fact>
    Sub SearchButtonOpensSearchAndBackKeepsTheChoice()
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 main.ComboBox1.Text = "یزد"
                 main.ComboBox2.SelectedIndex = main.ComboBox2.Items.IndexOf("اردکان")
                 main.Button1.PerformClick()
                 Assert.False(main.Visible)
                 Assert.True(Forms.SEARCH_.Visible)
                 ' Button2 closes SEARCH_. Its FormClosed handler then shows the same Form1 again,
                 ' so the choice made on Form1 is still there.
                 Forms.SEARCH_.Button2.PerformClick()
                 Assert.True(main.Visible)
                 Assert.False(Forms.SEARCH_.Visible)
                 Assert.Equal("اردکان", main.ComboBox2.Text)
                 Assert.Equal("0352722", main.Label4.Text)
             End Sub)
    End Sub

    <Fact>
    Sub SearchListsEveryMatchAndCloseAllowsAFreshSearch()
        OnUI(Sub()
                 Search("زاهدان")
                 Assert.False(Forms.SEARCH_.Visible)
                 Assert.True(Forms.Lists.Visible)
                 Assert.Equal({"سیستان و بلوچستان | زاهدان | 0541 | 0541"}, Rows())
                 ' Lists' Button1 brings SEARCH_ back for another search.
                 Forms.Lists.Button1.PerformClick()
                 Assert.True(Forms.SEARCH_.Visible)
                 Forms.SEARCH_.TextBox1.Text = "اردکان"
                 ' Button1 clears both list boxes first, so no rows remain from the previous
                 ' search. Contains matches the text anywhere in a name, which is why compound
                 ' names are found. Rows come in the order of the county boxes, 1 to 30, then by
                 ' item index.
                 Forms.SEARCH_.Button1.PerformClick()
                 Assert.Equal({"یزد | احمدآباد/اردکان | 0352727 | 0351", "یزد | اردکان | 0352722 | 0351", "فارس | اردکان سپیدان | 0712722 | 0711"}, Rows())
             End Sub)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("ناموجود")>
    Sub SearchWithNoMatchShowsTheMessageAndOpensNothing(text As String)
        OnUI(Sub()
                 Dim dialogs = AnswerDialogs()
                 Search(text)
                 Assert.Equal({"جستجو: شهرستانی با این نام پیدا نشد"}, dialogs)
                 Assert.True(Forms.SEARCH_.Visible)
                 ' No Lists form was ever opened.
                 Assert.Empty(Application.OpenForms.OfType(Of Pish_shomare.Lists))
             End Sub)
    End Sub

    <Fact>
    Sub ListsSelectsAllAndInvertsTheSelection()
        OnUI(Sub()
                 Search("اردکان")
                 Dim list = Forms.Lists.ListView1
                 list.Items(0).Selected = True
                 ' Inverting with only row 0 selected leaves rows 1 and 2 selected.
                 Forms.Lists.معکوسکردنانتخابToolStripMenuItem.PerformClick()
                 Assert.Equal({1, 2}, list.SelectedIndices.Cast(Of Integer))
                 Forms.Lists.انتخابهمهToolStripMenuItem.PerformClick()
                 Assert.Equal({0, 1, 2}, list.SelectedIndices.Cast(Of Integer))
             End Sub)
    End Sub

    <Fact>
    Sub SaveWritesOneLinePerRowAndReportsAFailedWrite()
        OnUI(Sub()
                 ' A new GUID gives each run its own file.
                 Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".Txt")
                 Search("زاهدان")
                 Forms.Lists.SaveFileDialog1.FileName = file
                 Dim dialogs = AnswerDialogs()
                 Forms.Lists.ذخیرهبهعنوانفایلمتنیToolStripMenuItem.PerformClick()
                 ' The last recorded dialog reports whether the save succeeded.
                 Assert.Equal("ذخیره: ذخیره شد", dialogs.Last())
                 ' The file uses the same one-line-per-row format that Form2 copies, with a line
                 ' break after each row.
                 Assert.Equal("نام استان : سیستان و بلوچستان | نام شهرستان : زاهدان | پیش‌شماره شهرستان : 0541 | پیش‌شماره مرکز استان : 0541 | " & vbNewLine, IO.File.ReadAllText(file))
                 ' Holding the file with FileShare.None makes the second save's write fail. The
                 ' program then reports the failure in a message box.
                 Using openElsewhere = IO.File.Open(file, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                     Forms.Lists.ذخیرهبهعنوانفایلمتنیToolStripMenuItem.PerformClick()
                 End Using
                 Assert.Equal("ذخیره: ذخیره نشد", dialogs.Last())
                 IO.File.Delete(file)
             End Sub)
    End Sub
End Class
