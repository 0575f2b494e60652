' The rules that the running timer rests on.
Public Class TimerRuleTests

    <Fact>
    Sub Warning_count_colours_by_parity_and_hands_over_after_the_last_second()
        Run(Sub()
                Dim timer = OpenTimerScreen()
                ChooseSettings("2", "5", "3")
                timer.Button1.PerformClick()

                Dim shown As New List(Of String)
                ' With 3 warning seconds, the ticks show 3, 2 and 1; odd counts are yellow and the
                ' even one is red, on the form and on the end box alike.
                For Each expected In {Color.Yellow, Color.Red, Color.Yellow}
                    Assert.True(timer.WarnTimer.Enabled)
                    Tick(timer.WarnTimer)
                    Assert.Equal(expected, timer.BackColor)
                    Assert.Equal(expected, timer.RichTextBox1.BackColor)
                    shown.Add(timer.Shooting_Time_Display.Text)
                Next
                Assert.Equal({"3", "2", "1"}, shown)
                Assert.True(timer.Timer1.Enabled)
                Assert.False(timer.WarnTimer.Enabled)
                ' After the last warning second the first Timer1 tick shows the full 5-second
                ' interval.
                Tick(timer.Timer1)
                Assert.Equal("5", timer.Shooting_Time_Display.Text)
                timer.Button1.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub Without_warning_the_archers_rotate_at_once_and_the_end_wraps_after_99()
        Run(Sub()
                Dim timer = OpenTimerScreen()
                ' With 0 warning seconds, START goes straight to Timer1.
                ChooseSettings("2", "1", "0")
                timer.Button1.PerformClick()
                Assert.True(timer.Timer1.Enabled)
                Assert.False(timer.WarnTimer.Enabled)

                ' A 1-second interval takes two ticks per archer, "1" then 0, and the next archer
                ' starts without a warning phase.
                Tick(timer.Timer1)
                Tick(timer.Timer1)
                Assert.Equal("2", timer.ArcherUp_Display.Text)
                Assert.Equal("01", timer.RichTextBox1.Text)
                Assert.True(timer.Timer1.Enabled)
                Assert.False(timer.WarnTimer.Enabled)
                Tick(timer.Timer1)
                Assert.Equal("1", timer.Shooting_Time_Display.Text)
                ' After the last archer, archer 1 is up again and the end count goes up by one, to
                ' "02".
                Tick(timer.Timer1)
                Assert.Equal("1", timer.ArcherUp_Display.Text)
                Assert.Equal("02", timer.RichTextBox1.Text)

                ' Ends is set straight to 99; four ticks finish the end, and 99 wraps to 1, shown
                ' as "01".
                Ends = 99
                Tick(timer.Timer1)
                Tick(timer.Timer1)
                Tick(timer.Timer1)
                Tick(timer.Timer1)
                Assert.Equal("01", timer.RichTextBox1.Text)
                Assert.Equal(1, Ends)
                timer.Button1.PerformClick()
            End Sub)
    End Sub

End Class
