Imports System.Reflection
Imports App = Archery_Interval_Timer2.My.MyProject
Imports Resources = Archery_Interval_Timer2.My.Resources.Resources
Imports Settings = Archery_Interval_Timer2.My.MySettings

' One test for each job of the timer, through the program's own forms.
Public Class JobTests

    <Fact>
    Sub Welcome_screen_is_the_start_and_ACCEPT_opens_the_timer_screen()
        ' Each test body runs through Run, so the default forms are created and used on the one
        ' worker thread.
        Run(Sub()
                NewStart()
                ' OnCreateMainForm and MainForm are not public on the application class, so
                ' reflection calls them the way the program does at start-up.
                Dim start = GetType(Archery_Interval_Timer2.My.MyApplication)
                start.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App.Application, Nothing)
                Dim welcome = App.Forms.Form3
                ' The form chosen as main form must be the same Form3 instance the test then
                ' shows, not another copy.
                Assert.Same(welcome, start.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(App.Application))
                welcome.Show()
                Assert.False(String.IsNullOrEmpty(Resources.Opening_Screen))
                Assert.Equal(Resources.Opening_Screen, welcome.Label1.Text)

                ' PerformClick raises the button's Click handler with no message loop running.
                welcome.Welcome_Button.PerformClick()

                ' Form3 is hidden but not disposed, so ACCEPT hides the welcome screen rather than
                ' closing it.
                Assert.False(welcome.Visible)
                Assert.False(welcome.IsDisposed)
                Assert.True(App.Forms.Form1.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub Timer_screen_opens_red_with_the_saved_settings_and_the_setup_dialog()
        Run(Sub()
                ' Reset puts the stored settings back to their defaults, and the globals are
                ' zeroed so that the values asserted below can only come from loading those
                ' settings.
                Settings.Default.Reset()
                Interval = 0
                Archers = 0
                BuzzerOnOff = ""
                WarningBeepsNumber = 0
                BuzzerVolume = 0

                Dim timer = OpenTimerScreen()

                Assert.Equal(Color.Red, timer.BackColor)
                ' A new screen shows archer 1, end "01" with two digits, and shooting time "00".
                Assert.Equal("1", timer.ArcherUp_Display.Text)
                Assert.Equal("01", timer.RichTextBox1.Text)
                Assert.Equal("00", timer.Shooting_Time_Display.Text)
                ' The defaults are: interval 10, archers 2, warning beeps 4 and volume 4.
                Assert.Equal({10, 2, 4, 4}, {Interval, Archers, WarningBeepsNumber, BuzzerVolume})
                Assert.Equal("ON", BuzzerOnOff)
                Assert.True(App.Forms.Timer_Settings.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub Setup_dialog_shows_the_values_and_its_lists_set_them()
        Run(Sub()
                Settings.Default.Reset()
                OpenTimerScreen()
                Dim setup = App.Forms.Timer_Settings
                ' The dialog's five lists show the same defaults as text.
                Assert.Equal({"2", "10", "4", "ON", "4"}, {setup.Archers_ComboBox.Text, setup.ComboBox_Interval.Text,
                             setup.WarningBeepsComboBox.Text, setup.BuzzerComboBox.Text, setup.ComboBoxBuzzerVolume.Text})
                Assert.Equal(Resources.Version, setup.VersionLabel.Text)

                ' ChooseSettings sets only three lists, so the buzzer and volume lists are set
                ' here first.
                setup.BuzzerComboBox.SelectedItem = "OFF"
                setup.ComboBoxBuzzerVolume.SelectedItem = "6"
                ChooseSettings("9", "20", "0")

                ' The values are read back only after RETURN, so the dialog stores its choices
                ' when it closes.
                Assert.Equal({9, 20, 0, 6}, {Archers, Interval, WarningBeepsNumber, BuzzerVolume})
                Assert.Equal("OFF", BuzzerOnOff)
                Assert.False(setup.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub SETUP_reopens_the_dialog_and_is_disabled_while_the_timer_runs()
        Run(Sub()
                Dim timer = OpenTimerScreen()
                ChooseSettings("2", "5", "3")

                timer.Open_Setup.PerformClick()
                Assert.True(App.Forms.Timer_Settings.Visible)
                ' The reopened dialog must be fully opaque.
                Assert.Equal(1.0, App.Forms.Timer_Settings.Opacity)
                App.Forms.Timer_Settings.ReturnButton.PerformClick()

                ' Button1 toggles between START and STOP, and SETUP is disabled only while the
                ' timer runs.
                timer.Button1.PerformClick()
                Assert.False(timer.Open_Setup.Enabled)
                timer.Button1.PerformClick()
                Assert.True(timer.Open_Setup.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub START_runs_warning_and_shooting_phases_and_STOP_resets()
        Run(Sub()
                ' Every warning and buzzer sound resource must load before the timer plays them.
                Assert.All({Resources._2500_150, Resources._850_250, Resources.BUZZER_1_Level_1, Resources.BUZZER_1_Level_2,
                           Resources.BUZZER_1_Level_3, Resources.BUZZER_1_Level_4, Resources.BUZZER_1_Level_5,
                           Resources.BUZZER_1_Level_6}, AddressOf Assert.NotNull)
                Dim timer = OpenTimerScreen()
                ' These are 2 archers, a 2-second interval and 1 warning second.
                ChooseSettings("2", "2", "1")

                timer.Button1.PerformClick()
                Assert.Equal("STOP", timer.Button1.Text)
                ' With a warning count above 0, START runs WarnTimer first and holds Timer1 off.
                Assert.True(timer.WarnTimer.Enabled)
                Assert.False(timer.Timer1.Enabled)

                ' The single warning tick shows "1" in yellow, then hands over to Timer1.
                Tick(timer.WarnTimer)
                Assert.Equal("1", timer.Shooting_Time_Display.Text)
                Assert.Equal(Color.Yellow, timer.BackColor)
                Assert.True(timer.Timer1.Enabled)
                Assert.False(timer.WarnTimer.Enabled)

                ' The first shooting tick shows the full interval, "2", in lime green.
                Tick(timer.Timer1)
                Assert.Equal("2", timer.Shooting_Time_Display.Text)
                Assert.Equal(Color.LimeGreen, timer.BackColor)
                ' Two more ticks count 2 down through 1 to 0; at 0 archer 2 is up, the screen
                ' turns red and the warning phase starts again.
                Tick(timer.Timer1)
                Tick(timer.Timer1)
                Assert.Equal("0", timer.Shooting_Time_Display.Text)
                Assert.Equal("2", timer.ArcherUp_Display.Text)
                Assert.Equal(Color.Red, timer.BackColor)
                Assert.True(timer.WarnTimer.Enabled)
                Assert.False(timer.Timer1.Enabled)

                ' STOP turns off both timers and puts the displays back to their start values.
                timer.Button1.PerformClick()
                Assert.False(timer.WarnTimer.Enabled Or timer.Timer1.Enabled)
                Assert.Equal({"00", "1", "01", "START"}, {timer.Shooting_Time_Display.Text, timer.ArcherUp_Display.Text,
                             timer.RichTextBox1.Text, timer.Button1.Text})
            End Sub)
    End Sub

    <Fact>
    Sub EXIT_saves_the_five_settings()
        Run(Sub()
                Dim timer = OpenTimerScreen()
                Interval = 7
                Archers = 5
                BuzzerOnOff = "OFF"
                WarningBeepsNumber = 2
                BuzzerVolume = 6

                ' SaveSettings stores the values; the two changes after it are only in memory.
                timer.SaveSettings()
                Settings.Default.IntervalSetting = 1
                Settings.Default.BuzzerOnOffSetting = "ON"
                ' Reload discards the two in-memory changes, so the asserts see only what
                ' SaveSettings stored.
                Settings.Default.Reload()

                Dim saved = Settings.Default
                Assert.Equal({7, 5, 2, 6}, {saved.IntervalSetting, saved.ArchersSetting, saved.WarningBeepsNumberSetting, saved.BuzzerVolumeSetting})
                Assert.Equal("OFF", saved.BuzzerOnOffSetting)
            End Sub)
    End Sub

End Class
