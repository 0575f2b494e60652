''' <summary>
''' A settings form that confines the mouse cursor to its own bounds and shows saved values in its
''' combo boxes. Each combo box change writes back to a shared setting. Returning clips the cursor
''' to Form1's bounds, fades this form out, activates Form1 and hides itself. Cursor_Clip_Routine
''' reapplies the clip to this form for callers that show it again.
''' </summary>
Public Class Timer_Settings

    ''' <summary>
    ''' Bounds of this form, captured at load and used to clip the cursor while it is shown.
    ''' </summary>
    Public Shape1 As Rectangle
    ''' <summary>
    ''' Form1's bounds, captured at load, used to clip the cursor on return.
    ''' </summary>
    Public Shape2 As Rectangle

    Private Sub Timer_Settings_Startup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.KeyPreview = True

        Shape1.Location = Me.Location
        Shape1.Size = Me.Size

        Shape2.Size = Form1.Size
        Shape2.Location = Form1.Location

        Cursor.Clip = Shape1

        VersionLabel.Text = My.Resources.Version

        '******************************** START LOADING SAVED SETTINGS ********************************

        ComboBox_Interval.Text = Interval

        Archers_ComboBox.Text = Archers

        WarningBeepsComboBox.Text = WarningBeepsNumber

        BuzzerComboBox.Text = BuzzerOnOff

        ComboBoxBuzzerVolume.Text = BuzzerVolume

        '******************************** DONE LOADING SAVED SETTINGS ********************************

    End Sub

    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Cursor.Clip = Shape2
        Makeup_Fade()
    End Sub

    Private Sub Makeup_Fade()
        ' Opacity goes from 0.9 to 0.1 in nine steps, 50 ms apart, about 450 ms in all. Refresh is
        ' needed because Sleep blocks the message loop.
        For a = 90 To 10 Step -10
            Me.Opacity = a / 100
            Me.Refresh()
            Threading.Thread.Sleep(50)
        Next a
        Form1.Activate()
        Me.Hide()

    End Sub

    Public Sub Cursor_Clip_Routine()
        Cursor.Clip = Shape1
    End Sub

    Private Sub ComboBox_Interval_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Interval.SelectedIndexChanged
        ' CByte raises an overflow for values outside 0 to 255.
        Interval = CByte(ComboBox_Interval.SelectedItem)
    End Sub

    Private Sub Archers_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Archers_ComboBox.SelectedIndexChanged
        Archers = CByte(Archers_ComboBox.SelectedItem)
    End Sub

    Private Sub WarningBeepsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarningBeepsComboBox.SelectedIndexChanged
        WarningBeepsNumber = CByte(WarningBeepsComboBox.SelectedItem)
    End Sub

    Private Sub BuzzerComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuzzerComboBox.SelectedIndexChanged
        ' Stored as the selected item itself, without a byte conversion.
        BuzzerOnOff = BuzzerComboBox.SelectedItem
    End Sub

    Private Sub Warning_Beeps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Warning_Beeps.Click

    End Sub

    Private Sub ComboBoxBuzzerVolume_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBuzzerVolume.SelectedIndexChanged
        BuzzerVolume = CByte(ComboBoxBuzzerVolume.SelectedItem)
    End Sub

End Class
