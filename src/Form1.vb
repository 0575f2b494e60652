' Runs an archery shooting timer in which an optional warning phase hands off to a green shooting
' countdown, and each countdown that reaches zero advances the archer, or the end once every
' archer has shot. WarnTimer and Timer1 enable and disable each other, so in these handlers only
' one of them is left running. The state they share lives in variables loaded from My.Settings
' when the form loads and written back on exit. Start also reset the archer and end counters to 1.
Imports System.Threading
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.BringToFront()
        Clear_Button.Visible = False
        RichTextBox1.BackColor = Red
        RichTextBox1.Text = Format(Ends, "00")
        Shooting_Time_Display.ForeColor = Color.Black
        Clear_Button.Visible = False

        My.Computer.Audio.Play(My.Resources._2500_150, AudioPlayMode.Background)

        ' Copies the stored settings into the shared variables that the tick handlers read.
        ' SaveSettings writes the same five values back.
        Interval = My.Settings.IntervalSetting
        Archers = My.Settings.ArchersSetting
        BuzzerOnOff = My.Settings.BuzzerOnOffSetting
        WarningBeepsNumber = My.Settings.WarningBeepsNumberSetting
        BuzzerVolume = My.Settings.BuzzerVolumeSetting
        Timer_Settings.Show()

    End Sub

    ''' <summary>
    ''' Toggles between running and stopped. In both cases the round restarts at archer 1, end 1.
    ''' Starting goes through WarnTimer if any warning beeps are set, otherwise straight to Timer1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CounterOnOff = False Then
            SecondsLeft = Interval
            BeepCounter = 0
            Open_Setup.Enabled = False
            CounterOnOff = True
            Button1.Text = "STOP"
        Else
            CounterOnOff = False
            Timer1.Enabled = False
            WarnTimer.Enabled = False
            Open_Setup.Enabled = True
            Shooting_Time_Display.Text = "00"
            Button1.Text = "START"
        End If

        Archer_Shooting = 1
        Ends = 1
        ArcherUp_Display.Text = Archer_Shooting
        RichTextBox1.Text = Format(Ends, "00")
        If WarningBeepsNumber = 0 And CounterOnOff = True Then
            Timer1.Enabled = True
        ElseIf WarningBeepsNumber <> 0 And CounterOnOff = True Then
            WarnTimer.Enabled = True
        End If
    End Sub


    Private Sub WarnTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarnTimer.Tick
        BeepCounter = BeepCounter + 1
        ' Colours by the parity of the beeps still remaining. With WarningBeepsNumber = 3, ticks 1
        ' to 3 leave 3, 2 and 1 beeps, giving yellow, red, yellow, and the display shows 3, 2, 1.
        If (WarningBeepsNumber - BeepCounter + 1) And 1 Then
            Me.BackColor = Yellow
            Me.Refresh()
            RichTextBox1.BackColor = Yellow
            RichTextBox1.Refresh()
        Else
            Me.BackColor = Red
            Me.Refresh()
            RichTextBox1.BackColor = Red
            RichTextBox1.Refresh()
        End If

        Shooting_Time_Display.Text = WarningBeepsNumber - BeepCounter + 1
        Shooting_Time_Display.Refresh()

        ' After the last warning beep, control passes to the shooting countdown. BeepCounter is
        ' cleared so the next warning phase starts again at full count.
        If BeepCounter = WarningBeepsNumber Then
            Timer1.Enabled = True
            WarnTimer.Enabled = False
            BeepCounter = 0
        End If
        'SEGUENTE METODO TEMPORIZZATO PER BEEP PER I SECONDI DI WARNING   
        My.Computer.Audio.Play(My.Resources._2500_150, AudioPlayMode.Background)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.BackColor = Green
        RichTextBox1.BackColor = Green
        Shooting_Time_Display.Text = SecondsLeft
        Shooting_Time_Display.Refresh()

        'SEGUENTE METODO TEMPORIZZATO PER BEEP AL DI LÀ SECONDI DI ANNUNCIO PARTENZA DEL TIRO

        If SecondsLeft = Interval And WarningBeepsNumber <> 0 Then
            My.Computer.Audio.Play(My.Resources._850_250, AudioPlayMode.Background)
        End If

        ' Values outside 1 to 6 leave BuzzerVolumeObject holding whatever it held before.
        If BuzzerVolume = 1 Then
            BuzzerVolumeObject = My.Resources.BUZZER_1_Level_1
        ElseIf BuzzerVolume = 2 Then
            BuzzerVolumeObject = My.Resources.BUZZER_1_Level_2
        ElseIf BuzzerVolume = 3 Then
            BuzzerVolumeObject = My.Resources.BUZZER_1_Level_3
        ElseIf BuzzerVolume = 4 Then
            BuzzerVolumeObject = My.Resources.BUZZER_1_Level_4
        ElseIf BuzzerVolume = 5 Then
            BuzzerVolumeObject = My.Resources.BUZZER_1_Level_5
        ElseIf BuzzerVolume = 6 Then
            BuzzerVolumeObject = My.Resources.BUZZER_1_Level_6
        End If

        ' Without warnings, the start buzzer sounds only for the very first phase of the round,
        ' archer 1 of end 1.
        If SecondsLeft = Interval And Archer_Shooting = 1 And Ends = 1 And _
                BuzzerOnOff = "ON" And WarningBeepsNumber = 0 Then
            My.Computer.Audio.Play(BuzzerVolumeObject, AudioPlayMode.Background)
        End If

        If SecondsLeft = 0 And BuzzerOnOff = "ON" Then
            My.Computer.Audio.Play(BuzzerVolumeObject, AudioPlayMode.Background)
        End If

        ' When the last archer finishes, the count wraps to archer 1 and the end number goes up.
        ' Otherwise only the archer number goes up.
        If SecondsLeft = 0 And Archer_Shooting = Archers Then
            Archer_Shooting = 1
            Ends = Ends + 1
            ArcherUp_Display.Text = Archer_Shooting
            RichTextBox1.Text = Format(Ends, "00")
        ElseIf SecondsLeft = 0 And Archer_Shooting <> Archers Then
            Archer_Shooting = Archer_Shooting + 1
            ArcherUp_Display.Text = Archer_Shooting
        End If


        ' Keeps Ends within two digits. End 99 advances to 100 and is reset to 1 here.
        If Ends = 100 Then
            Ends = 1
            RichTextBox1.Text = Format(Ends, "00")
        End If


        ' At zero with warnings, Timer1 hands back to WarnTimer for the next archer. Without
        ' warnings Timer1 keeps ticking, and the countdown simply restarts.
        If SecondsLeft = 0 And WarningBeepsNumber <> 0 And CounterOnOff = True Then
            Timer1.Enabled = False
            WarnTimer.Enabled = True
        ElseIf SecondsLeft = 0 And WarningBeepsNumber = 0 And CounterOnOff = True Then
            Timer1.Enabled = True
            WarnTimer.Enabled = False
        ElseIf CounterOnOff = False Then
            Timer1.Enabled = False
            WarnTimer.Enabled = False

        End If

        ' Setting Interval + 1 means the decrement below leaves Interval, so the next tick
        ' displays the full time. With Interval = 3 the ticks show 3, 2, 1, 0, 3 and so on.
        If SecondsLeft = 0 Then
            SecondsLeft = Interval + 1
            Me.BackColor = Red
            RichTextBox1.BackColor = Red
        End If
        SecondsLeft = SecondsLeft - 1
    End Sub

    ''' <summary>
    ''' End terminates the process at once, so the settings must be saved before it.
    ''' </summary>
    Private Sub Exit_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_Button.Click
        SaveSettings()
        End

    End Sub


    Private Sub Shooting_Time_Display_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Shooting_Time_Display.Click
    End Sub


    ''' <summary>
    ''' Zeroes the counters directly without touching the timers.
    ''' </summary>
    Private Sub Clear_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Button.Click
        BeepCounter = 0
        SecondsLeft = 0
        Ends = 0

    End Sub
   
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles RichTextBox1.TextChanged
        RichTextBox1.Hide()
        RichTextBox1.Show()
    End Sub

    Private Sub Open_Setup_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open_Setup.Click
        Makeup_Fade_In()
    End Sub


    ''' <summary>
    ''' Confines the mouse cursor to Timer_Settings.Shape1, then fades the window in over ten 50 ms
    ''' steps, from 10% to 100% opacity. Thread.Sleep blocks the UI thread, so each step calls
    ''' Refresh to paint before the next pause.
    ''' </summary>
    Private Sub Makeup_Fade_In()
        Cursor.Clip = Timer_Settings.Shape1
        Timer_Settings.Show()

        For Percent As Integer = 10 To 100 Step 10
            Timer_Settings.Opacity = Percent / 100
            Timer_Settings.Refresh()
            Thread.Sleep(50)
        Next
    End Sub

    ''' <summary>
    ''' My.Settings.Save persists the values, so they are reloaded by Form1_Load the next time the
    ''' program starts.
    ''' </summary>
    Public Sub SaveSettings()
        My.Settings.IntervalSetting = Interval
        My.Settings.ArchersSetting = Archers
        My.Settings.BuzzerOnOffSetting = BuzzerOnOff
        My.Settings.WarningBeepsNumberSetting = WarningBeepsNumber
        My.Settings.BuzzerVolumeSetting = BuzzerVolume
        My.Settings.Save()
    End Sub

End Class
