''' <summary>
''' Checks the saved-text file round trip and what happens once the box holds 100 characters.
''' </summary>
Public Class SaveTests

    <Fact>
    Sub Every_change_is_saved_in_the_form_that_the_next_start_reads_back()
        Dim form = Start("")
        Press(form.b2, form.b15)
        Assert.Equal("""Αβ"",", File.ReadAllText(DataFile("Textbox_Content.txt")))
        ' The file holds the text quoted with a trailing comma, and no temp.txt remains after
        ' saving.
        Assert.False(File.Exists(DataFile("temp.txt")))

        form = Start(Nothing)
        Assert.Equal("Αβ ", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub At_100_characters_a_key_adds_nothing_the_demo_message_opens_and_saving_stops()
        Dim full = New String("α"c, 99)
        ' Restored with its added space, the text is 100 characters long.
        Dim form = Start("""" & full & """,")
        Dim messages = 0
        ' A Windows Forms timer still ticks while a message box runs its loop, so it can close
        ' each other open form and count it.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each open In Application.OpenForms.Cast(Of Form).ToArray()
                                        If open IsNot form Then messages += 1 : open.Close()
                                    Next
                                End Sub
        closer.Start()

        Press(form.b2)
        Assert.Equal(full & " α", form.TextBox1.Text)
        Press(form.b2)
        closer.Stop()

        Assert.Equal(full & " α", form.TextBox1.Text)
        Assert.Equal(2, messages)
        Assert.Equal("""" & full & " "",", File.ReadAllText(DataFile("Textbox_Content.txt")))
    End Sub
End Class
