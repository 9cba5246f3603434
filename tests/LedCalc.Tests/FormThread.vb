Imports System.IO
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Xunit

' Module_SaveLoad keeps its state in shared fields and the current folder, so the tests run one by one.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module FormThread

    ''' <summary>
    ''' My.Forms keeps one Form1 a thread, so each test runs on a new thread and gets a new window,
    ''' which it shows as the program does at a start with no INI file and no parameter file yet.
    ''' </summary>
    Friend Sub OnNewForm1(ByVal body As Action(Of Form1))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    File.Delete(Path.Combine(Application.StartupPath, "LedCalc_INI.txt"))
                                    FileName = Nothing
                                    SaveLoadFolder = Nothing
                                    EventsAreEnabled = False
                                    Dim f As Form1 = LedCalc.My.MyProject.Forms.Form1
                                    f.Show()
                                    Try
                                        body(f)
                                    Finally
                                        f.Dispose()
                                    End Try
                                Catch ex As Exception
                                    failure = ExceptionDispatchInfo.Capture(ex)
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Types a file name into the next file dialog and presses its Enter button, as a user does. The
    ''' timer ticks in the dialog's own message loop.
    ''' </summary>
    Friend Sub AnswerNextFileDialog(ByVal fullName As String)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) Not TypeOf x Is Form1)
                               If dialog Is Nothing Then Return
                               t.Dispose()
                               dialog.ActiveControl.Text = fullName ' the file name box has the focus
                               dialog.AcceptButton.PerformClick()
                           End Sub
        t.Start()
    End Sub

End Module
