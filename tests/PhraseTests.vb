''' <summary>
''' Checks that b56 stores the typed text as a new phrase, and that entering btext1 toggles a scan
''' whose ticks cycle the phrases, one of which a click appends.
''' </summary>
Public Class PhraseTests

    <Fact>
    Sub Saving_a_phrase_adds_it_to_Phrases_txt_and_restarts_the_rotation()
        Dim form = Start("""Αβ "",", "ένα")
        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        Tick(form)

        Press(form.b56)

        ' The saved "Αβ " loses its trailing space and is quoted like the existing entry.
        Assert.Equal({"""ένα""", """Αβ"""}, File.ReadAllLines(DataFile("Phrases.txt")))
        Assert.Equal(2, GlobalVariables.totalphrases)
        Assert.Equal("Αβ", GlobalVariables.phrase(1))
        Tick(form)
        ' The rotation restarted, so the next tick shows the first phrase again.
        Assert.Equal("ένα", form.btext1.Text)
    End Sub
End Class

Public Class ScanTests

    <Fact>
    Sub Entering_btext1_starts_and_stops_the_scan_which_shows_each_phrase_in_turn()
        Dim form = Start("", "ένα", "δύο")
        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        Assert.True(form.Timer1.Enabled)

        Dim shown As New List(Of String)
        For n = 1 To 3
            Tick(form)
            shown.Add(form.btext1.Text)
        Next
        ' With two phrases, the third tick wraps back to the first.
        Assert.Equal({"ένα", "δύο", "ένα"}, shown)

        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Sub The_scan_keeps_going_with_no_stored_phrases()
        Dim form = Start("")
        Raise(form.btext1, "OnMouseEnter", EventArgs.Empty)
        ' 1002 ticks run past all 1001 slots that Start gives the phrase array.
        For n = 1 To 1002
            Tick(form)
        Next
        Assert.Equal("", form.btext1.Text)
    End Sub

    <Fact>
    Sub A_click_on_btext1_appends_its_phrase_trimmed_and_a_space()
        Dim form = Start("""Γεια"",", "  καλή μέρα ")
        Tick(form)
        Press(form.btext1)
        Assert.Equal("Γεια καλή μέρα ", form.TextBox1.Text)
    End Sub
End Class
