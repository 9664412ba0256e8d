''' <summary>
''' Checks that a start restores the saved text plus a space, loads both phrases, and sizes and
''' places b53 and TextBox1.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Start_restores_the_saved_text_with_a_space_and_loads_the_phrases()
        Dim form = Start("""Καλημέρα σας"",", "ένα", "δύο")

        Assert.Equal("Καλημέρα σας ", form.TextBox1.Text)
        Assert.Equal(2, GlobalVariables.totalphrases)
        Assert.Equal("δύο", GlobalVariables.phrase(1))
        Assert.Equal(form.b49.Width * 2, form.b53.Width)
        Assert.Equal(form.btext1.Width, form.TextBox1.Left)
    End Sub
End Class
