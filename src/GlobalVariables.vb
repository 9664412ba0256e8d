''' <summary>
''' Keeps program-wide state and the shared routines behind Form1's on-screen keyboard.
''' processLetter appends one character to TextBox1. It capitalizes at the start of the text or of a
''' sentence, turns a trailing σ into ς before punctuation, plays a click and, in most branches,
''' moves the caret to the end. AlignButtons sizes and places the text area and keys on an 8-column
''' by 7-row grid derived from the form's current client size. MakeUpperCase and MakelowerCase
''' recase the letter keys b1 to b31 and record the mode in varUpperCase.
''' </summary>
Module GlobalVariables
    ''' <summary>
    ''' Declared without an As clause, so the result is an Object holding the application's base
    ''' directory string.
    ''' </summary>
    Function App_Path()
        App_Path = System.AppDomain.CurrentDomain.BaseDirectory()
    End Function
    ''' <summary>
    ''' Fields without an As clause are Object and late bound. varUpperCase is 1 after MakeUpperCase
    ''' and 0 after MakelowerCase, and Nothing until either runs.
    ''' </summary>
    Public varUpperCase
    Public vardbUpperCase
    Public varLetter
    ''' <summary>
    ''' Counts characters typed since the last punctuation key. It starts as Nothing, and Nothing +
    ''' 1 evaluates to 1 under late binding, so the first key needs no initialization.
    ''' </summary>
    Public CurrentWordLength
    ''' <summary>
    ''' Evaluated once, when the module is first touched, so it captures the base directory at that
    ''' moment.
    ''' </summary>
    Public spath = App_Path()
    ''' <summary>
    ''' An upper bound of 100000 gives 100001 slots, indices 0 through 100000.
    ''' </summary>
    Public predictionWord(100000)
    Public totalwords
    Public textboxContent
    Public timeron
    Public totalphrases
    Public previousColour As Color
    ''' <summary>
    ''' 1001 slots, indices 0 through 1000. phraseIndex starts at the first one.
    ''' </summary>
    Public phrase(1000)
    Public phraseIndex = 0
    ''' <summary>
    ''' Appends vletter to Form1.TextBox1 and picks one of four branches: punctuation, empty box,
    ''' sentence start, or ordinary character. The word counter is incremented before anything else,
    ''' including before the length limit check.
    ''' </summary>
    Public Sub processLetter(vletter As String)
        CurrentWordLength = CurrentWordLength + 1
        ' Trim drops leading and trailing spaces before counting. "Hello. " therefore counts as 6
        ' characters, and input stops once the trimmed text reaches 100.
        If Len(Trim(Form1.TextBox1.Text)) >= 100 Then
            MsgBox("This is a DEMO version, contact info@vendor.example, for the full version.")
            Exit Sub
        End If
        ' Only these four characters take this branch. Each is followed by an automatic space and
        ' resets CurrentWordLength to 0, which ends the current word.
        If vletter = "." Or vletter = "," Or vletter = "!" Or vletter = ";" Then
            ' A word ending in medial sigma gets the final form ς before the punctuation is added.
            If Right(Form1.TextBox1.Text, 1) = "σ" Then
                ' Drops the last character and appends ς. For example, "λόγοσ" plus "." becomes
                ' "λόγος", and the next line makes it "λόγος. ".
                Form1.TextBox1.Text = Microsoft.VisualBasic.Left(Form1.TextBox1.Text, Form1.TextBox1.TextLength - 1) + "ς"
                Form1.TextBox1.Text = Form1.TextBox1.Text & vletter & " "
                CurrentWordLength = 0
                My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
                ' Focus comes first because SendKeys delivers the Ctrl+End key press to whichever
                ' control has focus.
                Form1.TextBox1.Focus()
                SendKeys.Send("^{END}")

            Else
                Form1.TextBox1.Text = Form1.TextBox1.Text & vletter & " "
                CurrentWordLength = 0
                My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)

                Form1.TextBox1.Focus()
                SendKeys.Send("^{END}")
            End If
        ElseIf Form1.TextBox1.TextLength = 0 Then
            ' The first character of an empty box is uppercased whatever the case mode. UCase
            ' leaves non-letters unchanged. Unlike the ordinary branch, this one does not move
            ' focus or the caret.
            Form1.TextBox1.Text = Form1.TextBox1.Text & UCase(vletter)
            My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)

            Form1.lblcurrentwordlength.Text = CurrentWordLength
        ElseIf Right(Form1.TextBox1.Text, 2) = ". " Or Right(Form1.TextBox1.Text, 2) = "; " Or Right(Form1.TextBox1.Text, 2) = "! " Then
            Form1.TextBox1.Text = Form1.TextBox1.Text & UCase(vletter)
            My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
            Form1.lblcurrentwordlength.Text = CurrentWordLength
        Else

            ' Ordinary characters are appended exactly as passed in, so their case depends on the
            ' caller.
            Form1.TextBox1.Text = Form1.TextBox1.Text & vletter
            My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)
            ' Shows the running count, which the punctuation branch resets and so never displays.
            Form1.lblcurrentwordlength.Text = CurrentWordLength

            Form1.TextBox1.Focus()
            SendKeys.Send("^{END}")
        End If

    End Sub

    ''' <summary>
    ''' Places TextBox1, btext1 and the keys on a grid of 8 columns and 7 rows of equal cells. Row 0
    ''' holds btext1 and TextBox1. Row 1 holds b33 to b40. Rows 2 to 5 hold b1 to b32 in order,
    ''' eight per row. Row 6 holds b49 to b56, where b53 is double width. The layout is only valid
    ''' for the client size at the time of the call.
    ''' </summary>
    Public Sub AlignButtons()
        Dim ybuttonsquaresize, xbuttonsquaresize As Double
        ' With an 800 x 700 client area, each cell is 100 x 100. btext1 is then 200 wide and
        ' TextBox1 is 600 wide. Assigning a Double to an integer size rounds it, so 1000 / 7 =
        ' 142.857 becomes 143.
        ybuttonsquaresize = (Form1.ClientSize.Height) / 7
        xbuttonsquaresize = Form1.ClientSize.Width / 8

        ' btext1 spans the first two columns of row 0.
        Form1.btext1.Width = xbuttonsquaresize * 2
        Form1.btext1.Height = ybuttonsquaresize
        Form1.btext1.Location = New Point(0, 0)
        ' TextBox1 takes whatever width is left, so row 0 always spans the full client width even
        ' when cell sizes are rounded.
        Form1.TextBox1.Width = Form1.ClientSize.Width - Form1.btext1.Width

        Form1.TextBox1.Height = ybuttonsquaresize
        Form1.TextBox1.Location = New Point(Form1.btext1.Width, 0)
        Form1.b33.Width = xbuttonsquaresize
        Form1.b33.Height = ybuttonsquaresize
        ' Row 1 starts directly below the text row.
        Form1.b33.Location = New Point(0, Form1.TextBox1.Height)

        Form1.b34.Width = xbuttonsquaresize
        Form1.b34.Height = ybuttonsquaresize
        ' Column positions multiply the already rounded width of b33, so b33 must be sized before
        ' this line runs. With a client width of 1020, the cell is 127.5, which rounds to 128,
        ' giving columns at 0, 128, 256 and so on up to 896.
        Form1.b34.Location = New Point(Form1.b33.Width * 1, Form1.TextBox1.Height)
        Form1.b35.Width = xbuttonsquaresize
        Form1.b35.Height = ybuttonsquaresize
        Form1.b35.Location = New Point(Form1.b33.Width * 2, Form1.TextBox1.Height)
        Form1.b36.Width = xbuttonsquaresize
        Form1.b36.Height = ybuttonsquaresize
        Form1.b36.Location = New Point(Form1.b33.Width * 3, Form1.TextBox1.Height)
        Form1.b37.Width = xbuttonsquaresize
        Form1.b37.Height = ybuttonsquaresize
        Form1.b37.Location = New Point(Form1.b33.Width * 4, Form1.TextBox1.Height)
        Form1.b38.Width = xbuttonsquaresize
        Form1.b38.Height = ybuttonsquaresize
        Form1.b38.Location = New Point(Form1.b33.Width * 5, Form1.TextBox1.Height)
        Form1.b39.Width = xbuttonsquaresize
        Form1.b39.Height = ybuttonsquaresize
        Form1.b39.Location = New Point(Form1.b33.Width * 6, Form1.TextBox1.Height)
        Form1.b40.Width = xbuttonsquaresize
        Form1.b40.Height = ybuttonsquaresize
        Form1.b40.Location = New Point(Form1.b33.Width * 7, Form1.TextBox1.Height)

        Form1.b1.Width = xbuttonsquaresize
        Form1.b1.Height = ybuttonsquaresize
        ' Each new row's top is the previous row's Top plus Height. Rows must therefore be placed
        ' top to bottom, and every row inherits any rounding of the rows above it.
        Form1.b1.Location = New Point(0, Form1.b33.Top + Form1.b33.Height)
        Form1.b2.Width = xbuttonsquaresize
        Form1.b2.Height = ybuttonsquaresize
        Form1.b2.Location = New Point(Form1.b1.Width * 1, Form1.b1.Top)
        Form1.b3.Width = xbuttonsquaresize
        Form1.b3.Height = ybuttonsquaresize
        Form1.b3.Location = New Point(Form1.b1.Width * 2, Form1.b1.Top)
        Form1.b4.Width = xbuttonsquaresize
        Form1.b4.Height = ybuttonsquaresize
        Form1.b4.Location = New Point(Form1.b1.Width * 3, Form1.b1.Top)
        Form1.b5.Width = xbuttonsquaresize
        Form1.b5.Height = ybuttonsquaresize
        Form1.b5.Location = New Point(Form1.b1.Width * 4, Form1.b1.Top)

        Form1.b6.Width = xbuttonsquaresize
        Form1.b6.Height = ybuttonsquaresize
        Form1.b6.Location = New Point(Form1.b1.Width * 5, Form1.b1.Top)

        Form1.b7.Width = xbuttonsquaresize
        Form1.b7.Height = ybuttonsquaresize
        Form1.b7.Location = New Point(Form1.b1.Width * 6, Form1.b1.Top)

        Form1.b8.Width = xbuttonsquaresize
        Form1.b8.Height = ybuttonsquaresize
        Form1.b8.Location = New Point(Form1.b1.Width * 7, Form1.b1.Top)


        Form1.b9.Width = xbuttonsquaresize
        Form1.b9.Height = ybuttonsquaresize
        Form1.b9.Location = New Point(0, Form1.b1.Top + Form1.b1.Height)


        Form1.b10.Width = xbuttonsquaresize
        Form1.b10.Height = ybuttonsquaresize
        Form1.b10.Location = New Point(Form1.b9.Width * 1, Form1.b9.Top)

        Form1.b11.Width = xbuttonsquaresize
        Form1.b11.Height = ybuttonsquaresize
        Form1.b11.Location = New Point(Form1.b9.Width * 2, Form1.b9.Top)

        Form1.b12.Width = xbuttonsquaresize
        Form1.b12.Height = ybuttonsquaresize
        Form1.b12.Location = New Point(Form1.b9.Width * 3, Form1.b9.Top)

        Form1.b13.Width = xbuttonsquaresize
        Form1.b13.Height = ybuttonsquaresize
        Form1.b13.Location = New Point(Form1.b9.Width * 4, Form1.b9.Top)

        Form1.b14.Width = xbuttonsquaresize
        Form1.b14.Height = ybuttonsquaresize
        Form1.b14.Location = New Point(Form1.b9.Width * 5, Form1.b9.Top)

        Form1.b15.Width = xbuttonsquaresize
        Form1.b15.Height = ybuttonsquaresize
        Form1.b15.Location = New Point(Form1.b9.Width * 6, Form1.b9.Top)

        Form1.b16.Width = xbuttonsquaresize
        Form1.b16.Height = ybuttonsquaresize
        Form1.b16.Location = New Point(Form1.b9.Width * 7, Form1.b9.Top)


        Form1.b17.Width = xbuttonsquaresize
        Form1.b17.Height = ybuttonsquaresize
        Form1.b17.Location = New Point(0, Form1.b9.Top + Form1.b9.Height)


        Form1.b18.Width = xbuttonsquaresize
        Form1.b18.Height = ybuttonsquaresize
        Form1.b18.Location = New Point(Form1.b17.Width * 1, Form1.b17.Top)
        Form1.b19.Width = xbuttonsquaresize
        Form1.b19.Height = ybuttonsquaresize
        Form1.b19.Location = New Point(Form1.b17.Width * 2, Form1.b17.Top)
        Form1.b20.Width = xbuttonsquaresize
        Form1.b20.Height = ybuttonsquaresize
        Form1.b20.Location = New Point(Form1.b17.Width * 3, Form1.b17.Top)
        Form1.b21.Width = xbuttonsquaresize
        Form1.b21.Height = ybuttonsquaresize
        Form1.b21.Location = New Point(Form1.b17.Width * 4, Form1.b17.Top)
        Form1.b22.Width = xbuttonsquaresize
        Form1.b22.Height = ybuttonsquaresize
        Form1.b22.Location = New Point(Form1.b17.Width * 5, Form1.b17.Top)

        Form1.b23.Width = xbuttonsquaresize
        Form1.b23.Height = ybuttonsquaresize
        Form1.b23.Location = New Point(Form1.b17.Width * 6, Form1.b17.Top)

        Form1.b24.Width = xbuttonsquaresize
        Form1.b24.Height = ybuttonsquaresize
        Form1.b24.Location = New Point(Form1.b17.Width * 7, Form1.b17.Top)

        Form1.b25.Width = xbuttonsquaresize
        Form1.b25.Height = ybuttonsquaresize
        Form1.b25.Location = New Point(0, Form1.b17.Top + Form1.b17.Height)

        Form1.b26.Width = xbuttonsquaresize
        Form1.b26.Height = ybuttonsquaresize
        Form1.b26.Location = New Point(Form1.b25.Width * 1, Form1.b25.Top)
        Form1.b27.Width = xbuttonsquaresize
        Form1.b27.Height = ybuttonsquaresize
        Form1.b27.Location = New Point(Form1.b25.Width * 2, Form1.b25.Top)
        Form1.b28.Width = xbuttonsquaresize
        Form1.b28.Height = ybuttonsquaresize
        Form1.b28.Location = New Point(Form1.b25.Width * 3, Form1.b25.Top)
        Form1.b29.Width = xbuttonsquaresize
        Form1.b29.Height = ybuttonsquaresize
        Form1.b29.Location = New Point(Form1.b25.Width * 4, Form1.b25.Top)
        Form1.b30.Width = xbuttonsquaresize
        Form1.b30.Height = ybuttonsquaresize
        Form1.b30.Location = New Point(Form1.b25.Width * 5, Form1.b25.Top)
        Form1.b31.Width = xbuttonsquaresize
        Form1.b31.Height = ybuttonsquaresize
        Form1.b31.Location = New Point(Form1.b25.Width * 6, Form1.b25.Top)
        Form1.b32.Width = xbuttonsquaresize
        Form1.b32.Height = ybuttonsquaresize
        Form1.b32.Location = New Point(Form1.b25.Width * 7, Form1.b25.Top)


        Form1.b49.Width = xbuttonsquaresize
        Form1.b49.Height = ybuttonsquaresize
        ' Bottom row. Its first three keys occupy columns 0 to 2.
        Form1.b49.Location = New Point(0, Form1.b25.Top + Form1.b25.Height)


        Form1.b50.Width = xbuttonsquaresize
        Form1.b50.Height = ybuttonsquaresize
        Form1.b50.Location = New Point(Form1.b49.Width * 1, Form1.b49.Top)

        Form1.b51.Width = xbuttonsquaresize
        Form1.b51.Height = ybuttonsquaresize
        Form1.b51.Location = New Point(Form1.b49.Width * 2, Form1.b49.Top)

        ' b53 is two cells wide, covering columns 3 and 4, which is why b54 starts at column 5.
        Form1.b53.Width = xbuttonsquaresize * 2
        Form1.b53.Height = ybuttonsquaresize
        Form1.b53.Location = New Point(Form1.b49.Width * 3, Form1.b49.Top)

        Form1.b54.Width = xbuttonsquaresize
        Form1.b54.Height = ybuttonsquaresize
        Form1.b54.Location = New Point(Form1.b49.Width * 5, Form1.b49.Top)

        Form1.b55.Width = xbuttonsquaresize
        Form1.b55.Height = ybuttonsquaresize
        Form1.b55.Location = New Point(Form1.b49.Width * 6, Form1.b49.Top)

        Form1.b56.Width = xbuttonsquaresize
        Form1.b56.Height = ybuttonsquaresize
        Form1.b56.Location = New Point(Form1.b49.Width * 7, Form1.b49.Top)

    End Sub
    ''' <summary>
    ''' Sets the mode flag to 1 and uppercases the captions of b1 through b31 in place. UCase
    ''' follows the current culture, so non-Latin letters are recased too. Symbol captions are
    ''' unchanged.
    ''' </summary>
    Public Sub MakeUpperCase()
        varUpperCase = 1
        Form1.b1.Text = UCase(Form1.b1.Text)
        Form1.b2.Text = UCase(Form1.b2.Text)
        Form1.b3.Text = UCase(Form1.b3.Text)
        Form1.b4.Text = UCase(Form1.b4.Text)
        Form1.b5.Text = UCase(Form1.b5.Text)
        Form1.b6.Text = UCase(Form1.b6.Text)
        Form1.b7.Text = UCase(Form1.b7.Text)
        Form1.b8.Text = UCase(Form1.b8.Text)
        Form1.b9.Text = UCase(Form1.b9.Text)
        Form1.b10.Text = UCase(Form1.b10.Text)
        Form1.b11.Text = UCase(Form1.b11.Text)
        Form1.b12.Text = UCase(Form1.b12.Text)
        Form1.b13.Text = UCase(Form1.b13.Text)
        Form1.b14.Text = UCase(Form1.b14.Text)
        Form1.b15.Text = UCase(Form1.b15.Text)
        Form1.b16.Text = UCase(Form1.b16.Text)
        Form1.b17.Text = UCase(Form1.b17.Text)
        Form1.b18.Text = UCase(Form1.b18.Text)
        Form1.b19.Text = UCase(Form1.b19.Text)
        Form1.b20.Text = UCase(Form1.b20.Text)
        Form1.b21.Text = UCase(Form1.b21.Text)
        Form1.b22.Text = UCase(Form1.b22.Text)
        Form1.b23.Text = UCase(Form1.b23.Text)
        Form1.b24.Text = UCase(Form1.b24.Text)
        Form1.b25.Text = UCase(Form1.b25.Text)
        Form1.b26.Text = UCase(Form1.b26.Text)
        Form1.b27.Text = UCase(Form1.b27.Text)
        Form1.b28.Text = UCase(Form1.b28.Text)
        Form1.b29.Text = UCase(Form1.b29.Text)
        Form1.b30.Text = UCase(Form1.b30.Text)
        Form1.b31.Text = UCase(Form1.b31.Text)
    End Sub

    ''' <summary>
    ''' The mirror of MakeUpperCase: it sets the flag to 0 and lowercases the captions of b1 through
    ''' b31 with LCase.
    ''' </summary>
    Public Sub MakelowerCase()
        varUpperCase = 0
        Form1.b1.Text = LCase(Form1.b1.Text)
        Form1.b2.Text = LCase(Form1.b2.Text)
        Form1.b3.Text = LCase(Form1.b3.Text)
        Form1.b4.Text = LCase(Form1.b4.Text)
        Form1.b5.Text = LCase(Form1.b5.Text)
        Form1.b6.Text = LCase(Form1.b6.Text)
        Form1.b7.Text = LCase(Form1.b7.Text)
        Form1.b8.Text = LCase(Form1.b8.Text)
        Form1.b9.Text = LCase(Form1.b9.Text)
        Form1.b10.Text = LCase(Form1.b10.Text)
        Form1.b11.Text = LCase(Form1.b11.Text)
        Form1.b12.Text = LCase(Form1.b12.Text)
        Form1.b13.Text = LCase(Form1.b13.Text)
        Form1.b14.Text = LCase(Form1.b14.Text)
        Form1.b15.Text = LCase(Form1.b15.Text)
        Form1.b16.Text = LCase(Form1.b16.Text)
        Form1.b17.Text = LCase(Form1.b17.Text)
        Form1.b18.Text = LCase(Form1.b18.Text)
        Form1.b19.Text = LCase(Form1.b19.Text)
        Form1.b20.Text = LCase(Form1.b20.Text)
        Form1.b21.Text = LCase(Form1.b21.Text)
        Form1.b22.Text = LCase(Form1.b22.Text)
        Form1.b23.Text = LCase(Form1.b23.Text)
        Form1.b24.Text = LCase(Form1.b24.Text)
        Form1.b25.Text = LCase(Form1.b25.Text)
        Form1.b26.Text = LCase(Form1.b26.Text)
        Form1.b27.Text = LCase(Form1.b27.Text)
        Form1.b28.Text = LCase(Form1.b28.Text)
        Form1.b29.Text = LCase(Form1.b29.Text)
        Form1.b30.Text = LCase(Form1.b30.Text)
        Form1.b31.Text = LCase(Form1.b31.Text)
    End Sub

End Module
