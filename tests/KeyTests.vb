''' <summary>
''' Drives Form1 through the Keyboard helpers from freshly written save and phrase files, checking
''' what key presses put in TextBox1 and how caps and the pointer change captions and colours.
''' </summary>
Public Class KeyTests

    <Fact>
    Sub Letter_keys_append_their_caption_with_a_capital_at_the_start_of_a_sentence()
        Dim form = Start("")
        ' Each mark adds its own space, and a capital follows both ". " and "; ".
        Press(form.b2, form.b3, form.b51, form.b2, form.b49, form.b15)
        Assert.Equal("Αέ. Α; Β", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub Punctuation_adds_the_mark_and_a_space_after_turning_a_final_sigma_into_s()
        Dim form = Start("")
        ' The comma leaves Ας rather than a medial sigma, and the letter after it stays small.
        Press(form.b2, form.b27, form.b50, form.b2, form.b49)
        Assert.Equal("Ας, α; ", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub Space_turns_a_final_sigma_into_s_then_adds_a_space()
        Dim form = Start("")
        Press(form.b2, form.b27, form.b53, form.b2, form.b53)
        Assert.Equal("Ας α ", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub Backspace_removes_the_last_character_and_leaves_an_empty_box_empty()
        ' Start restores "αβ" plus a space, so the first press removes only that space; the last
        ' of the next three presses meets an empty box.
        Dim form = Start("""αβ"",")
        Press(form.b55)
        Assert.Equal("αβ", form.TextBox1.Text)
        Press(form.b55, form.b55, form.b55)
        Assert.Equal("", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub Caps_shows_and_types_capitals_and_a_second_press_brings_the_small_letters_back()
        Dim form = Start("""α"",")
        Press(form.b54)
        Assert.Equal("Α", form.b2.Text)
        Assert.Equal("Ψ", form.b31.Text)
        ' Under caps this key shows an image instead of a caption, yet pressed without caps it
        ' appends ς.
        Assert.Equal("", form.b32.Text)
        Assert.NotNull(form.b32.Image)
        Assert.Equal(Color.BlueViolet, form.b54.BackColor)
        Press(form.b3)
        Assert.Equal("α Έ", form.TextBox1.Text)

        Press(form.b54)
        Assert.Equal("α", form.b2.Text)
        Assert.Null(form.b32.Image)
        Press(form.b32)
        Assert.Equal("α Ές", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub A_key_under_the_pointer_is_lime_and_gets_its_resting_colour_back()
        Dim form = Start("", "ένα")
        For Each pair In {Tuple.Create(form.b1, Color.PaleTurquoise), Tuple.Create(form.b15, Color.WhiteSmoke),
                          Tuple.Create(form.b56, Color.Pink), Tuple.Create(form.b54, Color.Pink)}
            Hover(pair.Item1)
            Assert.Equal(Color.Lime, pair.Item1.BackColor)
            Raise(pair.Item1, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(pair.Item2, pair.Item1.BackColor)
        Next

        Press(form.b54)
        Hover(form.b54)
        Raise(form.b54, "OnMouseLeave", EventArgs.Empty)
        ' With caps on, leaving b54 restores BlueViolet instead of its Pink resting colour.
        Assert.Equal(Color.BlueViolet, form.b54.BackColor)

        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        Hover(form.btext1)
        Assert.Equal(Color.Lime, form.btext1.BackColor)
        Raise(form.btext1, "OnMouseLeave", EventArgs.Empty)
        ' The first enter started the scan, so leaving gives Pink; after the second enter stops
        ' it, leaving gives WhiteSmoke.
        Assert.Equal(Color.Pink, form.btext1.BackColor)
        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        Raise(form.btext1, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.WhiteSmoke, form.btext1.BackColor)
    End Sub
End Class
