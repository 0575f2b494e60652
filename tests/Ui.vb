Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports App = Archery_Interval_Timer2.My.MyProject

' The program's default forms belong to the thread that made them, so every test runs its body
' on one thread, as the program does.
Module Ui

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' A new start: fresh forms, the counters as the program starts them.
    Sub NewStart()
        App.Forms.Form1 = Nothing
        App.Forms.Timer_Settings = Nothing
        App.Forms.Form3 = Nothing
        CounterOnOff = False
        Archer_Shooting = 1
        Ends = 1
        BeepCounter = 0
    End Sub

    Function OpenTimerScreen() As Form1
        NewStart()
        App.Forms.Form1.Show()
        Return App.Forms.Form1
    End Function

    ' Sets the dialog's lists as a user would, then returns to the timer screen.
    Sub ChooseSettings(archers As String, interval As String, warning As String)
        Dim setup = App.Forms.Timer_Settings
        setup.Archers_ComboBox.SelectedItem = archers
        setup.ComboBox_Interval.SelectedItem = interval
        setup.WarningBeepsComboBox.SelectedItem = warning
        setup.ReturnButton.PerformClick()
    End Sub

    Sub Tick(timer As Windows.Forms.Timer)
        GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
    End Sub

End Module
