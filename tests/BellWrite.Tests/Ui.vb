Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, which gets its own default instances from My.Forms,
''' and answers the modal windows that the program opens.
''' </summary>
Module Ui
    Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         test()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                             form.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        ' A window that no test answers would wait for ever: the test fails instead.
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(60000) Then Throw New TimeoutException("A window was left waiting for an answer.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main form as My.Forms hands it out, shown.</summary>
    Function Main() As Bell_Write.Form1
        Dim form = Bell_Write.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    ''' <summary>Runs answer on the next modal window, from a timer that ticks inside its message loop.</summary>
    Sub Answer(answer As Action(Of Form))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog IsNot Nothing Then
                                       timer.Dispose()
                                       answer(dialog)
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the next file dialog: types the path, picks the filter (counted from 1), presses Open or Save.</summary>
    Sub ChooseFile(path As String, filter As Integer)
        Answer(Sub(dialog)
                   Dim boxes = All(dialog).Where(Function(c) c.GetType() Is GetType(ComboBox)).Cast(Of ComboBox)()
                   boxes.Single(Function(b) b.DropDownStyle = ComboBoxStyle.DropDownList).SelectedIndex = filter - 1
                   boxes.Single(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Press(dialog, "Open", "Save")
               End Sub)
    End Sub

    Sub Press(dialog As Form, ParamArray captions As String())
        All(dialog).OfType(Of Button)().First(Function(b) captions.Contains(b.Text)).PerformClick()
    End Sub

    ''' <summary>The text of a message box: Mono's draws it and keeps it in a private field.</summary>
    Function Message(box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function

    ''' <summary>Every control inside a window, depth first.</summary>
    Function All(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All(c)))
    End Function
End Module
