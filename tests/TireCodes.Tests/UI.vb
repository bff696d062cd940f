Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: each test drives the program's forms on a UI thread of its own, and answers the
''' modal dialogs they open from a timer, as a user would.
''' </summary>
Module UI

    ''' <summary>The dialogs that Answer closed, disposed when the test's UI thread ends.</summary>
    Private answered As New List(Of Form)

    ''' <summary>Runs body on a new STA thread, as the program's UI thread, and rethrows what it threw.</summary>
    Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                         answered.ForEach(Sub(f) f.Dispose())
                                         answered.Clear()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(TimeSpan.FromMinutes(2)), "the UI thread hung")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>The main window as the program makes it (My.Forms' default instance), shown.</summary>
    Function ShowMain() As TireCodesForm
        Dim form As TireCodesForm = Global.TireCodes.My.MyProject.Forms.TireCodes
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Chooses the items of the Type, Width, Aspect, Constr, Rim, Load, Speed and Cond lists.</summary>
    Sub Choose(ByVal form As TireCodesForm, ByVal ParamArray items() As String)
        Dim lists() As ComboBox = {form.comboboxType, form.comboboxWidth, form.comboboxAspect, form.comboboxConstruction, _
                                   form.comboboxRimDiameter, form.comboboxLoad, form.comboboxSpeed, form.comboboxConditions}
        For index As Integer = 0 To items.Length - 1
            lists(index).SelectedItem = items(index)
            Assert.Equal(items(index), lists(index).SelectedItem)
        Next
    End Sub

    ''' <summary>Hands the next form that opens to answer, which closes it.</summary>
    Sub Answer(ByVal answer As Action(Of Form))
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                   If opened IsNot Nothing Then
                                       timer.Stop()
                                       answered.Add(opened)
                                       answer(opened)
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Runs click, answers the message box it shows with result, and returns the box's text.</summary>
    Function MessageFrom(ByVal click As Action, Optional ByVal result As DialogResult = DialogResult.OK) As String
        Dim text As String = Nothing
        Answer(Sub(box)
                   text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                   box.DialogResult = result
               End Sub)
        click()
        Return text
    End Function

End Module

''' <summary>
''' The test assembly's own start, for the test of the Exit button, whose path ends the process
''' with End: it shows the main window, clicks Exit, writes the thank-you dialog's text to the
''' console and closes that dialog with its own Exit button.
''' </summary>
Module ChildProcess

    Sub Main()
        Dim form As TireCodesForm = Global.TireCodes.My.MyProject.Forms.TireCodes
        AddHandler form.Shown, Sub()
                                   Answer(Sub(nag)
                                              Console.WriteLine("shown: " & CType(nag, TireCodesNag).Label1.Text)
                                              Console.Out.Flush()
                                              CType(nag, TireCodesNag).Button1.PerformClick()
                                          End Sub)
                                   form.buttonExit.PerformClick()
                               End Sub
        Application.Run(form)
    End Sub

End Module
