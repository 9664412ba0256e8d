<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts EYEWRITE's Form1 as the program does, through its default instance, after writing the
''' files that Form1_Load reads, and raises on its controls what a pointer or the timer raises.
''' </summary>
Module Keyboard

    Function DataFile(name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    ''' <summary>saved is the text of Textbox_Content.txt, or Nothing to keep what the last run saved.</summary>
    Function Start(saved As String, ParamArray phrases() As String) As Form1
        Global.EYEWRITE.My.MyProject.Forms.Form1 = Nothing
        If saved IsNot Nothing Then File.WriteAllText(DataFile("Textbox_Content.txt"), saved)
        File.WriteAllLines(DataFile("Phrases.txt"), phrases.Select(Function(p) """" & p & """"))
        ' A new process starts these globals afresh; Form1_Load does not.
        GlobalVariables.phraseIndex = 0
        GlobalVariables.textboxContent = Nothing
        GlobalVariables.timeron = 0
        GlobalVariables.phrase = New Object(1000) {}
        Dim form = Global.EYEWRITE.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub Press(ParamArray keys() As Button)
        For Each key In keys
            key.PerformClick()
        Next
    End Sub

    Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                   Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Sub Hover(key As Control)
        Raise(key, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
    End Sub

    Sub Tick(form As Form1)
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
    End Sub
End Module
