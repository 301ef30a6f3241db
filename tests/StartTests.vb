''' <summary>
''' Checks that the framework's main form is the Form1 from My.Forms and that it lists 30 provinces.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StartCreatesForm1AsMainFormWithTheProvinces()
        OnUI(Sub()
                 Dim main = New Start().MainFormShown()
                 Assert.Same(Forms.Form1, main)
                 Assert.Equal(30, Forms.Form1.ComboBox1.Items.Count)
             End Sub)
    End Sub
End Class
