''' <summary>
''' Each test runs a search, opens Form2 through one of Lists' copy menu items and checks the
''' clipboard text and whether Lists is enabled. Form2's Button1 writes each copied row as four
''' "column : cell | " pairs followed by a line break. Lists stays disabled while Form2 is open, and
''' it is enabled again however Form2 closes.
''' </summary>
Public Class CopyTests
    ''' <summary>
    ''' Each row ends in " | " because Button1 adds the separator after every cell, the last one
    ''' included.
    ''' </summary>
    Const Ardakan = "نام استان : یزد | نام شهرستان : اردکان | پیش‌شماره شهرستان : 0352722 | پیش‌شماره مرکز استان : 0351 | "
    Const Sepidan = "نام استان : فارس | نام شهرستان : اردکان سپیدان | پیش‌شماره شهرستان : 0712722 | پیش‌شماره مرکز استان : 0711 | "

    <Fact>
    Sub CopyAllPutsEveryRowOnTheClipboard()
        OnUI(Sub()
                 SearchTests.Search("اردکان")
                 Forms.Lists.کپیهمهToolStripMenuItem.PerformClick()
                 ' Lists is disabled while Form2 is open.
                 Assert.False(Forms.Lists.Enabled)
                 Forms.Form2.Button1.PerformClick()
                 Dim lines = Clipboard.GetText().Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
                 ' RemoveEmptyEntries drops the empty piece after the final line break, which
                 ' leaves the search's three rows. Skip(1) passes over the first row and compares
                 ' the other two.
                 Assert.Equal(3, lines.Length)
                 Assert.Equal({Ardakan, Sepidan}, lines.Skip(1))
                 Assert.True(Forms.Lists.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub CopySelectedPutsJustTheSelectedRowsOnTheClipboard()
        OnUI(Sub()
                 SearchTests.Search("اردکان")
                 Forms.Lists.ListView1.Items(1).Selected = True
                 Forms.Lists.ListView1.Items(2).Selected = True
                 Forms.Lists.کپیانتخابشدههاToolStripMenuItem.PerformClick()
                 Forms.Form2.Button1.PerformClick()
                 ' Row 0 is left unselected. The exact comparison also checks the line break that
                 ' ends each copied row.
                 Assert.Equal(Ardakan & vbNewLine & Sepidan & vbNewLine, Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Sub ClosingForm2WithoutCopyingEnablesLists()
        OnUI(Sub()
                 SearchTests.Search("اردکان")
                 Forms.Lists.کپیهمهToolStripMenuItem.PerformClick()
                 ' Closing Form2 without clicking Button1 still runs its FormClosed handler.
                 Forms.Form2.Close()
                 Assert.True(Forms.Lists.Enabled)
             End Sub)
    End Sub
End Class
