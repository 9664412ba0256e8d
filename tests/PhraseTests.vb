Public Class PhraseTests

    <Fact>
    Sub Saving_a_phrase_adds_it_to_Phrases_txt_and_restarts_the_rotation()
        Dim form = Start("""Αβ "",", "ένα")
        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        Tick(form)

        Press(form.b56)

        Assert.Equal({"""ένα""", """Αβ"""}, File.ReadAllLines(DataFile("Phrases.txt")))
        Assert.Equal(2, GlobalVariables.totalphrases)
        Assert.Equal("Αβ", GlobalVariables.phrase(1))
        Tick(form)
        Assert.Equal("ένα", form.btext1.Text)
    End Sub
End Class
