''' <summary>
''' Runs an on-screen Greek keyboard whose keys are buttons clicked with the mouse, and keeps the
''' typed text of TextBox1 on disk. Letter keys pass their caption to processLetter through
''' varLetter, while the space, backspace, caps, save-phrase and phrase keys edit TextBox1 directly
''' and then hand focus back with the caret at the end. Every change to TextBox1 raises TextChanged,
''' which rewrites Textbox_Content.txt, and Form1_Load reads that file back at start. Saved phrases
''' live in Phrases.txt and are loaded into the phrase array; Timer1 cycles them onto btext1 through
''' phraseIndex, the same index the loaders use, so each load ends by setting it back to 0. Hovering
''' turns a key Lime and leaving restores its group colour.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Each letter key's Click handler works the same way: it copies the key's current Text into
    ''' the shared varLetter and passes it to processLetter. What a key types therefore follows its
    ''' caption at the moment of the click, not a fixed value.
    ''' </summary>
    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click

        ' varLetter is overwritten on every click, so it only ever holds the most recent key's
        ' caption.
        varLetter = b1.Text
        processLetter(varLetter)

    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click

        varLetter = b2.Text
        processLetter(varLetter)

    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click

        varLetter = b3.Text
        processLetter(varLetter)

    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click

        varLetter = b4.Text
        processLetter(varLetter)

    End Sub

    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click

        varLetter = b5.Text
        processLetter(varLetter)

    End Sub

    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click

        varLetter = b6.Text
        processLetter(varLetter)

    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click

        varLetter = b7.Text
        processLetter(varLetter)

    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click

        varLetter = b8.Text
        processLetter(varLetter)

    End Sub

    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click

        varLetter = b9.Text
        processLetter(varLetter)

    End Sub

    Private Sub b10_Click(sender As Object, e As EventArgs) Handles b10.Click

        varLetter = b10.Text
        processLetter(varLetter)

    End Sub

    Private Sub b11_Click(sender As Object, e As EventArgs) Handles b11.Click

        varLetter = b11.Text
        processLetter(varLetter)

    End Sub

    Private Sub b12_Click(sender As Object, e As EventArgs) Handles b12.Click

        varLetter = b12.Text
        processLetter(varLetter)

    End Sub

    Private Sub b13_Click(sender As Object, e As EventArgs) Handles b13.Click

        varLetter = b13.Text
        processLetter(varLetter)

    End Sub

    Private Sub b14_Click(sender As Object, e As EventArgs) Handles b14.Click

        varLetter = b14.Text
        processLetter(varLetter)

    End Sub

    ''' <summary>
    ''' Keys from b15 on send their caption exactly like the first group; only their hover colours
    ''' differ.
    ''' </summary>
    Private Sub b15_Click(sender As Object, e As EventArgs) Handles b15.Click

        varLetter = b15.Text
        processLetter(varLetter)

    End Sub

    Private Sub b16_Click(sender As Object, e As EventArgs) Handles b16.Click

        varLetter = b16.Text
        processLetter(varLetter)

    End Sub

    Private Sub b17_Click(sender As Object, e As EventArgs) Handles b17.Click

        varLetter = b17.Text
        processLetter(varLetter)

    End Sub

    Private Sub b18_Click(sender As Object, e As EventArgs) Handles b18.Click

        varLetter = b18.Text
        processLetter(varLetter)

    End Sub

    Private Sub b19_Click(sender As Object, e As EventArgs) Handles b19.Click

        varLetter = b19.Text
        processLetter(varLetter)

    End Sub

    Private Sub b20_Click(sender As Object, e As EventArgs) Handles b20.Click

        varLetter = b20.Text
        processLetter(varLetter)

    End Sub

    Private Sub b21_Click(sender As Object, e As EventArgs) Handles b21.Click

        varLetter = b21.Text
        processLetter(varLetter)

    End Sub

    Private Sub b22_Click(sender As Object, e As EventArgs) Handles b22.Click

        varLetter = b22.Text
        processLetter(varLetter)

    End Sub

    Private Sub b23_Click(sender As Object, e As EventArgs) Handles b23.Click

        varLetter = b23.Text
        processLetter(varLetter)

    End Sub

    Private Sub b24_Click(sender As Object, e As EventArgs) Handles b24.Click

        varLetter = b24.Text
        processLetter(varLetter)


    End Sub

    Private Sub b25_Click(sender As Object, e As EventArgs) Handles b25.Click

        varLetter = b25.Text
        processLetter(varLetter)


    End Sub

    Private Sub b26_Click(sender As Object, e As EventArgs) Handles b26.Click

        varLetter = b26.Text
        processLetter(varLetter)

    End Sub

    Private Sub b27_Click(sender As Object, e As EventArgs) Handles b27.Click

        varLetter = b27.Text
        processLetter(varLetter)

    End Sub

    Private Sub b28_Click(sender As Object, e As EventArgs) Handles b28.Click

        varLetter = b28.Text
        processLetter(varLetter)

    End Sub

    Private Sub b29_Click(sender As Object, e As EventArgs) Handles b29.Click

        varLetter = b29.Text
        processLetter(varLetter)

    End Sub

    Private Sub b30_Click(sender As Object, e As EventArgs) Handles b30.Click

        varLetter = b30.Text
        processLetter(varLetter)

    End Sub

    Private Sub b31_Click(sender As Object, e As EventArgs) Handles b31.Click

        varLetter = b31.Text
        processLetter(varLetter)

    End Sub

    Private Sub b32_Click(sender As Object, e As EventArgs) Handles b32.Click

        ' b54_Click switches b32's caption between "ς" and an empty caption with a printer image,
        ' so what this handler passes on depends on the caps state.
        varLetter = b32.Text
        processLetter(varLetter)

    End Sub

    Private Sub b33_Click(sender As Object, e As EventArgs) Handles b33.Click

        varLetter = b33.Text
        processLetter(varLetter)


    End Sub

    Private Sub b34_Click(sender As Object, e As EventArgs) Handles b34.Click

        varLetter = b34.Text
        processLetter(varLetter)

    End Sub

    Private Sub b35_Click(sender As Object, e As EventArgs) Handles b35.Click

        varLetter = b35.Text
        processLetter(varLetter)


    End Sub

    ''' <summary>
    ''' b49, b50 and b51 are letter keys like the rest but restore Pink when the mouse leaves.
    ''' </summary>
    Private Sub b49_Click(sender As Object, e As EventArgs) Handles b49.Click

        varLetter = b49.Text
        processLetter(varLetter)

    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    ''' <summary>
    ''' Sets the startup state, restores the last saved text, loads the phrase list and leaves the
    ''' caret at the end of TextBox1, in that order.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A value of 0 is the state that b54_Click treats as lower case, so the first caps press
        ' switches to upper case.
        varUpperCase = 0
        vardbUpperCase = 0
        ' The word counter starts at 0 even when saved text is restored, because the restored text
        ' gets a trailing space below and the next key begins a new word.
        CurrentWordLength = 0

        AlignButtons()

        'TOOL TIP
        Dim toolTip1 As New ToolTip

        ' A single ToolTip instance carries the hint texts for the five special controls.
        toolTip1.SetToolTip(Me.b56, "Αποθήκευση Φράσεις")
        toolTip1.SetToolTip(Me.b55, "Backspace")
        toolTip1.SetToolTip(Me.b54, "Ενεργοποίηση/Επενεργοποίηση Κεφαλαίων")
        toolTip1.SetToolTip(Me.b53, "Space")
        toolTip1.SetToolTip(Me.btext1, "Σάρωση Φράσεων")

        ' The cursor is built from the handle of the cur4 resource and applies while the pointer
        ' is over the form.
        Cursor = New Cursor(My.Resources.cur4.Handle)


        'SEE IF TEXTBOX.TXT contains files
        FileOpen(1, spath + "\Textbox_Content.txt", OpenMode.Input)
        ' Input reads one field per call, and every call overwrites textboxContent, so after the
        ' loop only the last field in the file remains. If Textbox_Content.txt is absent, FileOpen
        ' in Input mode raises an error and the rest of Load does not run.
        Do While Not EOF(1)
            Input(1, textboxContent)
        Loop

        ' Assigning TextBox1.Text here raises TextChanged, which saves the text again before this
        ' method goes on. Text that does not end in a space gets one, so the next key starts a new
        ' word; it is also saved.
        If textboxContent = "" Or Microsoft.VisualBasic.Right(textboxContent, 1) = " " Then
            TextBox1.Text = textboxContent
        Else
            TextBox1.Text = textboxContent + " "
        End If


        ' TextChanged normally closes every open file before it saves, which releases file 1 here.
        ' When TextChanged returns early at the 100-character limit, file 1 is still open at this
        ' point and this call is what closes it.
        FileClose()


        ' Phrases.txt holds one quoted record per line, as written by b56_Click. Each Input call
        ' fills the next slot of phrase and advances phraseIndex.
        FileOpen(2, spath + "\Phrases.txt", OpenMode.Input)

        Do While Not EOF(2)

            Input(2, phrase(phraseIndex))
            phraseIndex = phraseIndex + 1
        Loop
        ' The final count becomes the rotation length. For example, a file with three phrases
        ' leaves phraseIndex at 3, so totalphrases is 3 and indices 0 to 2 are valid. An empty
        ' file gives 0.
        totalphrases = phraseIndex

        FileClose()
        ' phraseIndex is the same index that Timer1_Tick uses for display, so it starts from the
        ' first phrase.
        phraseIndex = 0

        ' SendKeys goes to whichever control has focus, so TextBox1 is focused first; Ctrl+End
        ' then puts the caret after the restored text.
        TextBox1.Focus()
        SendKeys.Send("^{END}")
    End Sub

    Private Sub b43_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub b44_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Hover highlighting follows one pattern for every key: MouseMove sets Lime on each movement
    ''' and MouseLeave restores the base colour. For b1 to b14 that base colour is PaleTurquoise.
    ''' </summary>
    Private Sub b1_MouseLeave(sender As Object, e As EventArgs) Handles b1.MouseLeave
        b1.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b1_MouseMove(sender As Object, e As MouseEventArgs) Handles b1.MouseMove
        b1.BackColor = Color.Lime
    End Sub

    Private Sub b2_MouseLeave(sender As Object, e As EventArgs) Handles b2.MouseLeave
        b2.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b2_MouseMove(sender As Object, e As MouseEventArgs) Handles b2.MouseMove
        b2.BackColor = Color.Lime
    End Sub

    Private Sub b3_MouseLeave(sender As Object, e As EventArgs) Handles b3.MouseLeave
        b3.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b3_MouseMove(sender As Object, e As MouseEventArgs) Handles b3.MouseMove
        b3.BackColor = Color.Lime
    End Sub

    Private Sub b4_MouseLeave(sender As Object, e As EventArgs) Handles b4.MouseLeave
        b4.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b4_MouseMove(sender As Object, e As MouseEventArgs) Handles b4.MouseMove
        b4.BackColor = Color.Lime
    End Sub

    Private Sub b5_MouseLeave(sender As Object, e As EventArgs) Handles b5.MouseLeave
        b5.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b5_MouseMove(sender As Object, e As MouseEventArgs) Handles b5.MouseMove
        b5.BackColor = Color.Lime
    End Sub

    Private Sub b6_MouseLeave(sender As Object, e As EventArgs) Handles b6.MouseLeave
        b6.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b6_MouseMove(sender As Object, e As MouseEventArgs) Handles b6.MouseMove
        b6.BackColor = Color.Lime
    End Sub

    Private Sub b7_MouseLeave(sender As Object, e As EventArgs) Handles b7.MouseLeave
        b7.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b7_MouseMove(sender As Object, e As MouseEventArgs) Handles b7.MouseMove
        b7.BackColor = Color.Lime
    End Sub

    Private Sub b8_MouseLeave(sender As Object, e As EventArgs) Handles b8.MouseLeave
        b8.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b8_MouseMove(sender As Object, e As MouseEventArgs) Handles b8.MouseMove
        b8.BackColor = Color.Lime
    End Sub

    Private Sub b9_MouseLeave(sender As Object, e As EventArgs) Handles b9.MouseLeave
        b9.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b9_MouseMove(sender As Object, e As MouseEventArgs) Handles b9.MouseMove
        b9.BackColor = Color.Lime
    End Sub

    Private Sub b10_MouseLeave(sender As Object, e As EventArgs) Handles b10.MouseLeave
        b10.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b10_MouseMove(sender As Object, e As MouseEventArgs) Handles b10.MouseMove
        b10.BackColor = Color.Lime
    End Sub

    Private Sub b11_MouseLeave(sender As Object, e As EventArgs) Handles b11.MouseLeave
        b11.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b11_MouseMove(sender As Object, e As MouseEventArgs) Handles b11.MouseMove
        b11.BackColor = Color.Lime
    End Sub

    Private Sub b12_MouseLeave(sender As Object, e As EventArgs) Handles b12.MouseLeave
        b12.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b12_MouseMove(sender As Object, e As MouseEventArgs) Handles b12.MouseMove
        b12.BackColor = Color.Lime
    End Sub

    Private Sub b13_MouseLeave(sender As Object, e As EventArgs) Handles b13.MouseLeave
        b13.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b13_MouseMove(sender As Object, e As MouseEventArgs) Handles b13.MouseMove
        b13.BackColor = Color.Lime
    End Sub

    Private Sub b14_MouseLeave(sender As Object, e As EventArgs) Handles b14.MouseLeave
        b14.BackColor = Color.PaleTurquoise
    End Sub

    Private Sub b14_MouseMove(sender As Object, e As MouseEventArgs) Handles b14.MouseMove
        b14.BackColor = Color.Lime
    End Sub

    ''' <summary>
    ''' From b15 to b40 the colour restored when the mouse leaves is WhiteSmoke instead of
    ''' PaleTurquoise.
    ''' </summary>
    Private Sub b15_MouseLeave(sender As Object, e As EventArgs) Handles b15.MouseLeave
        b15.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b15_MouseMove(sender As Object, e As MouseEventArgs) Handles b15.MouseMove
        b15.BackColor = Color.Lime
    End Sub

    Private Sub b16_MouseLeave(sender As Object, e As EventArgs) Handles b16.MouseLeave
        b16.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b16_MouseMove(sender As Object, e As MouseEventArgs) Handles b16.MouseMove
        b16.BackColor = Color.Lime
    End Sub

    Private Sub b17_MouseLeave(sender As Object, e As EventArgs) Handles b17.MouseLeave
        b17.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b17_MouseMove(sender As Object, e As MouseEventArgs) Handles b17.MouseMove
        b17.BackColor = Color.Lime
    End Sub

    Private Sub b18_MouseLeave(sender As Object, e As EventArgs) Handles b18.MouseLeave
        b18.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b18_MouseMove(sender As Object, e As MouseEventArgs) Handles b18.MouseMove
        b18.BackColor = Color.Lime
    End Sub

    Private Sub b19_MouseLeave(sender As Object, e As EventArgs) Handles b19.MouseLeave
        b19.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b19_MouseMove(sender As Object, e As MouseEventArgs) Handles b19.MouseMove
        b19.BackColor = Color.Lime
    End Sub

    Private Sub b20_MouseLeave(sender As Object, e As EventArgs) Handles b20.MouseLeave
        b20.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b20_MouseMove(sender As Object, e As MouseEventArgs) Handles b20.MouseMove
        b20.BackColor = Color.Lime
    End Sub

    Private Sub b21_MouseLeave(sender As Object, e As EventArgs) Handles b21.MouseLeave
        b21.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b21_MouseMove(sender As Object, e As MouseEventArgs) Handles b21.MouseMove
        b21.BackColor = Color.Lime
    End Sub

    Private Sub b22_MouseLeave(sender As Object, e As EventArgs) Handles b22.MouseLeave
        b22.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b22_MouseMove(sender As Object, e As MouseEventArgs) Handles b22.MouseMove
        b22.BackColor = Color.Lime
    End Sub

    Private Sub b23_MouseLeave(sender As Object, e As EventArgs) Handles b23.MouseLeave
        b23.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b23_MouseMove(sender As Object, e As MouseEventArgs) Handles b23.MouseMove
        b23.BackColor = Color.Lime
    End Sub

    Private Sub b24_MouseLeave(sender As Object, e As EventArgs) Handles b24.MouseLeave
        b24.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b24_MouseMove(sender As Object, e As MouseEventArgs) Handles b24.MouseMove
        b24.BackColor = Color.Lime
    End Sub

    Private Sub b25_MouseLeave(sender As Object, e As EventArgs) Handles b25.MouseLeave
        b25.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b25_MouseMove(sender As Object, e As MouseEventArgs) Handles b25.MouseMove
        b25.BackColor = Color.Lime
    End Sub

    Private Sub b26_MouseLeave(sender As Object, e As EventArgs) Handles b26.MouseLeave
        b26.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b26_MouseMove(sender As Object, e As MouseEventArgs) Handles b26.MouseMove
        b26.BackColor = Color.Lime
    End Sub

    Private Sub b27_MouseLeave(sender As Object, e As EventArgs) Handles b27.MouseLeave
        b27.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b27_MouseMove(sender As Object, e As MouseEventArgs) Handles b27.MouseMove
        b27.BackColor = Color.Lime
    End Sub

    Private Sub b28_MouseLeave(sender As Object, e As EventArgs) Handles b28.MouseLeave
        b28.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b28_MouseMove(sender As Object, e As MouseEventArgs) Handles b28.MouseMove
        b28.BackColor = Color.Lime
    End Sub

    Private Sub b29_MouseLeave(sender As Object, e As EventArgs) Handles b29.MouseLeave
        b29.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b29_MouseMove(sender As Object, e As MouseEventArgs) Handles b29.MouseMove
        b29.BackColor = Color.Lime
    End Sub

    Private Sub b30_MouseLeave(sender As Object, e As EventArgs) Handles b30.MouseLeave
        b30.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b30_MouseMove(sender As Object, e As MouseEventArgs) Handles b30.MouseMove
        b30.BackColor = Color.Lime
    End Sub

    Private Sub b31_MouseLeave(sender As Object, e As EventArgs) Handles b31.MouseLeave
        b31.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b31_MouseMove(sender As Object, e As MouseEventArgs) Handles b31.MouseMove
        b31.BackColor = Color.Lime
    End Sub

    Private Sub b32_MouseLeave(sender As Object, e As EventArgs) Handles b32.MouseLeave
        b32.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b32_MouseMove(sender As Object, e As MouseEventArgs) Handles b32.MouseMove
        b32.BackColor = Color.Lime
    End Sub

    Private Sub b33_MouseLeave(sender As Object, e As EventArgs) Handles b33.MouseLeave
        b33.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b33_MouseMove(sender As Object, e As MouseEventArgs) Handles b33.MouseMove
        b33.BackColor = Color.Lime
    End Sub

    Private Sub b34_MouseLeave(sender As Object, e As EventArgs) Handles b34.MouseLeave
        b34.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b34_MouseMove(sender As Object, e As MouseEventArgs) Handles b34.MouseMove
        b34.BackColor = Color.Lime
    End Sub

    Private Sub b35_MouseLeave(sender As Object, e As EventArgs) Handles b35.MouseLeave
        b35.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b35_MouseMove(sender As Object, e As MouseEventArgs) Handles b35.MouseMove
        b35.BackColor = Color.Lime
    End Sub

    Private Sub b36_Click(sender As Object, e As EventArgs) Handles b36.Click

    End Sub

    Private Sub b36_MouseLeave(sender As Object, e As EventArgs) Handles b36.MouseLeave
        b36.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b36_MouseMove(sender As Object, e As MouseEventArgs) Handles b36.MouseMove
        b36.BackColor = Color.Lime
    End Sub

    Private Sub b37_Click(sender As Object, e As EventArgs) Handles b37.Click

    End Sub

    Private Sub b37_MouseLeave(sender As Object, e As EventArgs) Handles b37.MouseLeave
        b37.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b37_MouseMove(sender As Object, e As MouseEventArgs) Handles b37.MouseMove
        b37.BackColor = Color.Lime
    End Sub

    Private Sub b38_Click(sender As Object, e As EventArgs) Handles b38.Click

    End Sub

    Private Sub b38_MouseLeave(sender As Object, e As EventArgs) Handles b38.MouseLeave
        b38.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b38_MouseMove(sender As Object, e As MouseEventArgs) Handles b38.MouseMove
        b38.BackColor = Color.Lime
    End Sub


    Private Sub b39_Click(sender As Object, e As EventArgs) Handles b39.Click

    End Sub

    Private Sub b39_MouseLeave(sender As Object, e As EventArgs) Handles b39.MouseLeave
        b39.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b39_MouseMove(sender As Object, e As MouseEventArgs) Handles b39.MouseMove
        b39.BackColor = Color.Lime
    End Sub

    Private Sub b40_Click(sender As Object, e As EventArgs) Handles b40.Click

    End Sub

    Private Sub b40_MouseLeave(sender As Object, e As EventArgs) Handles b40.MouseLeave
        b40.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub b40_MouseMove(sender As Object, e As MouseEventArgs) Handles b40.MouseMove
        b40.BackColor = Color.Lime
    End Sub

    Private Sub b41_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub b42_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The special keys b49 to b56 use Pink as their base colour; b54 is the exception, since its
    ''' colour depends on the caps state.
    ''' </summary>
    Private Sub b49_MouseLeave(sender As Object, e As EventArgs) Handles b49.MouseLeave
        b49.BackColor = Color.Pink
    End Sub

    Private Sub b49_MouseMove(sender As Object, e As MouseEventArgs) Handles b49.MouseMove
        b49.BackColor = Color.Lime
    End Sub

    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
    End Sub

    Private Sub b50_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Acts as backspace: it drops the last character of TextBox1, and that assignment raises
    ''' TextChanged, which saves the shortened text.
    ''' </summary>
    Private Sub b55_Click(sender As Object, e As EventArgs) Handles b55.Click

        ' With an empty box there is nothing to drop, and Left is never called with a length of
        ' -1.
        If TextBox1.TextLength <> 0 Then
            TextBox1.Text = Microsoft.VisualBasic.Left(TextBox1.Text, TextBox1.TextLength - 1)
        End If

        ' The counter only goes down and stops at 0. It is lowered whether or not the removed
        ' character belonged to the current word; for example, after a space the counter is
        ' already 0 and stays 0.
        If CurrentWordLength > 0 Then CurrentWordLength = CurrentWordLength - 1
        ' The Integer is converted implicitly to the label's text.
        lblcurrentwordlength.Text = CurrentWordLength
        ' The key press takes focus away from TextBox1. Focus comes back before Ctrl+End is
        ' sent, since SendKeys goes to the focused control.
        TextBox1.Focus()
        ' Background mode plays the click sound without blocking the handler, so focus and the
        ' caret move straight away.
        My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
        TextBox1.Focus()
        SendKeys.Send("^{END}")
    End Sub

    ''' <summary>
    ''' Appends the trimmed contents of TextBox1 to Phrases.txt as a new phrase, then reloads the
    ''' whole file so the new phrase joins the timer's rotation. TextBox1 itself is left unchanged.
    ''' </summary>
    Private Sub b56_Click(sender As Object, e As EventArgs) Handles b56.Click


        ' This is the same file that is read below and in Form1_Load. WriteLine quotes the text
        ' and ends the line, which matches what Input expects.
        FileOpen(1, spath + "\Phrases.txt", OpenMode.Append)
        ' Trim drops leading and trailing spaces, so the space added after the last word is not
        ' stored; for example, "hello " is saved as "hello".
        WriteLine(1, Trim(TextBox1.Text))
        FileClose()
        My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)

        ' The reload must write from slot 0; without this reset the phrases would be stored after
        ' the timer's current position and the indices from 0 to totalphrases would no longer
        ' match the file.
        phraseIndex = 0


        FileOpen(2, spath + "\Phrases.txt", OpenMode.Input)
        Do While Not EOF(2)

            Input(2, phrase(phraseIndex))
            phraseIndex = phraseIndex + 1
        Loop
        ' totalphrases grows by one for each save; for example, 3 becomes 4 once the new line has
        ' been read back.
        totalphrases = phraseIndex
        FileClose()
        ' phraseIndex is also the timer's display index, so it is set back to the first phrase.
        phraseIndex = 0

    End Sub

    ''' <summary>
    ''' Sends b50's caption like any other letter key.
    ''' </summary>
    Private Sub b50_Click_1(sender As Object, e As EventArgs) Handles b50.Click
        varLetter = b50.Text
        processLetter(varLetter)

    End Sub

    Private Sub b52_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub b53_Click(sender As Object, e As EventArgs)

        If Microsoft.VisualBasic.Right(TextBox1.Text, 1) = "σ" Then
            TextBox1.Text = Microsoft.VisualBasic.Left(TextBox1.Text, TextBox1.TextLength - 1) + "ς"
        End If

        TextBox1.Text = TextBox1.Text + " "
        CurrentWordLength = 0
        My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)

    End Sub

    ''' <summary>
    ''' Acts as the space key. It ends the current word, turns a trailing σ into the final form ς,
    ''' adds the space and puts the caret back at the end.
    ''' </summary>
    Private Sub b53_Click_1(sender As Object, e As EventArgs) Handles b53.Click

        ' Only a lower-case σ is replaced; for example, "λογοσ" becomes "λογος " after this step
        ' and the space. On an empty box Right returns an empty string, so nothing is replaced.
        If Microsoft.VisualBasic.Right(TextBox1.Text, 1) = "σ" Then
            TextBox1.Text = Microsoft.VisualBasic.Left(TextBox1.Text, TextBox1.TextLength - 1) + "ς"
        End If

        ' Each of the two assignments raises TextChanged, so the text can be saved twice by one
        ' press.
        TextBox1.Text = TextBox1.Text + " "
        ' The word counter is reset because the next letter begins a new word.
        CurrentWordLength = 0
        My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
        TextBox1.Focus()
        SendKeys.Send("^{END}")
    End Sub

    Private Sub b50_MouseLeave(sender As Object, e As EventArgs) Handles b50.MouseLeave
        b50.BackColor = Color.Pink
    End Sub

    Private Sub b51_Click(sender As Object, e As EventArgs) Handles b51.Click
        varLetter = b51.Text
        processLetter(varLetter)
    End Sub

    Private Sub b50_MouseMove(sender As Object, e As MouseEventArgs) Handles b50.MouseMove
        b50.BackColor = Color.Lime
    End Sub

    Private Sub b51_MouseLeave(sender As Object, e As EventArgs) Handles b51.MouseLeave
        b51.BackColor = Color.Pink
    End Sub

    Private Sub b51_MouseMove(sender As Object, e As MouseEventArgs) Handles b51.MouseMove
        b51.BackColor = Color.Lime
    End Sub

    ''' <summary>
    ''' Appends the phrase shown on btext1, trimmed and followed by a space, to the end of TextBox1
    ''' whatever the caret position. It then counts as a fresh word start, like the space key.
    ''' </summary>
    Private Sub btext1_Click(sender As Object, e As EventArgs) Handles btext1.Click

        TextBox1.Text = TextBox1.Text + Trim(btext1.Text) + " "
        CurrentWordLength = 0
        My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
        TextBox1.Focus()
        SendKeys.Send("^{END}")

    End Sub

    Private Sub b53_MouseCaptureChanged(sender As Object, e As EventArgs) Handles b53.MouseCaptureChanged
    End Sub

    Private Sub b53_MouseLeave(sender As Object, e As EventArgs) Handles b53.MouseLeave
        b53.BackColor = Color.Pink
    End Sub

    Private Sub b53_MouseMove(sender As Object, e As MouseEventArgs) Handles b53.MouseMove
        b53.BackColor = Color.Lime
    End Sub

    ''' <summary>
    ''' Switches the keyboard between upper and lower case based on varUpperCase. This handler reads
    ''' varUpperCase but does not assign it.
    ''' </summary>
    Private Sub b54_Click(sender As Object, e As EventArgs) Handles b54.Click


        If varUpperCase = 0 Then
            b54.BackColor = Color.BlueViolet
            MakeUpperCase()
            ' In upper-case mode b32 shows the Printer image and its caption is cleared; the
            ' lower-case branch puts "ς" back and removes the image. Because b32_Click sends its
            ' caption, b32 types ς only in lower-case mode.
            b32.Text = ""
            b32.Image = My.Resources.Printer
        Else
            b54.BackColor = Color.WhiteSmoke
            MakelowerCase()
            b32.Image = Nothing
            b32.Text = "ς"
        End If

        My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
    End Sub

    Private Sub b54_MouseLeave(sender As Object, e As EventArgs) Handles b54.MouseLeave
        ' Restores the colour that matches the caps state: BlueViolet while varUpperCase is 1 and
        ' Pink otherwise. When the mouse leaves, the WhiteSmoke that b54_Click sets for lower case
        ' is replaced by Pink.
        If varUpperCase = 1 Then
            b54.BackColor = Color.BlueViolet
        Else
            b54.BackColor = Color.Pink
        End If
    End Sub

    Private Sub b54_MouseMove(sender As Object, e As MouseEventArgs) Handles b54.MouseMove
        b54.BackColor = Color.Lime
    End Sub

    Private Sub b55_MouseLeave(sender As Object, e As EventArgs) Handles b55.MouseLeave
        b55.BackColor = Color.Pink
    End Sub

    Private Sub b55_MouseMove(sender As Object, e As MouseEventArgs) Handles b55.MouseMove
        b55.BackColor = Color.Lime
    End Sub

    Private Sub b56_MouseLeave(sender As Object, e As EventArgs) Handles b56.MouseLeave
        b56.BackColor = Color.Pink
    End Sub

    Private Sub b56_MouseMove(sender As Object, e As MouseEventArgs) Handles b56.MouseMove
        b56.BackColor = Color.Lime
    End Sub

    ''' <summary>
    ''' Each time the pointer enters btext1 the phrase timer flips: the first entry starts the
    ''' rotation and the next one stops it, leaving the current phrase on the button for a click.
    ''' timeron mirrors Timer1.Enabled so the two always flip together.
    ''' </summary>
    Private Sub btext1_MouseEnter(sender As Object, e As EventArgs) Handles btext1.MouseEnter
        If timeron = 0 Then
            Me.Timer1.Enabled = True
            timeron = 1
        Else
            Me.Timer1.Enabled = False
            timeron = 0
        End If

    End Sub

    Private Sub btext1_MouseLeave(sender As Object, e As EventArgs) Handles btext1.MouseLeave
        ' The leave colour shows the timer state: Pink while phrases rotate and WhiteSmoke while
        ' stopped.
        If timeron = 0 Then
            btext1.BackColor = Color.WhiteSmoke
        Else
            btext1.BackColor = Color.Pink
        End If
    End Sub

    Private Sub btext1_MouseMove(sender As Object, e As MouseEventArgs) Handles btext1.MouseMove
        btext1.BackColor = Color.Lime

    End Sub

    ''' <summary>
    ''' Saves TextBox1 on every change by writing it to temp.txt and then replacing
    ''' Textbox_Content.txt with it; Form1_Load reads that file back.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Once the trimmed text reaches 100 characters, a message is shown and nothing is saved.
        ' For example, 99 characters are still written, but at 100 the file keeps the last shorter
        ' text while the box keeps the longer one.
        If Len(Trim(TextBox1.Text)) >= 100 Then
            MsgBox("This is a DEMO version, contact sales@vendor.example, for the full version.")

            Exit Sub
        End If

        ' FileClose with no arguments closes every file opened through FileOpen. During
        ' Form1_Load, file 1 is still open for input on Textbox_Content.txt when the text is
        ' assigned, so this call releases it before file number 1 is reused and before Kill
        ' deletes that file.
        FileClose()
        ' Append mode adds to any temp.txt already present. Because Load keeps only the last field
        ' it reads, the newest text is still the one restored.
        FileOpen(1, spath + "\temp.txt", OpenMode.Append)
        ' Write puts the text in quotes, so commas and spaces inside it come back as one field
        ' when Input reads it.
        Write(1, TextBox1.Text)
        FileClose()
        ' The old file is deleted before the rename, because Rename fails if the target already
        ' exists. Kill raises an error if Textbox_Content.txt is absent.
        Kill(spath + "\Textbox_Content.txt")
        Rename(spath + "\temp.txt", spath + "\Textbox_Content.txt")

    End Sub

    ''' <summary>
    ''' Shows the next phrase on btext1 on each tick, but only while Timer1's interval is 2000;
    ''' ticks at any other interval do nothing.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        'DISPLAY PHRASES IN TIMELY INTERVALS
        If Me.Timer1.Interval = 2000 Then
            ' phrase(phraseIndex) is shown before the index moves, so the display starts at the
            ' phrase the loaders left at index 0.
            btext1.Text = phrase(phraseIndex)
            My.Computer.Audio.Play(My.Resources.phrasetimer, AudioPlayMode.Background)

            ' phraseIndex is shared with the phrase loaders, so saving a phrase restarts the rotation
            ' at the first phrase.
            phraseIndex = phraseIndex + 1
            ' Wraps back to the first phrase. With totalphrases 3 the display runs 0, 1, 2, 0 and
            ' so on; with totalphrases 0 the index resets on every tick and phrase(0) is shown
            ' each time.
            If phraseIndex >= totalphrases Then
                phraseIndex = 0
            End If
        End If

    End Sub

End Class
