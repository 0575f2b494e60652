<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Timer_Settings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ReturnButton = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Archers_ComboBox = New System.Windows.Forms.ComboBox
        Me.IntervalLabel = New System.Windows.Forms.Label
        Me.ComboBox_Interval = New System.Windows.Forms.ComboBox
        Me.Warning_Beeps = New System.Windows.Forms.Label
        Me.WarningBeepsComboBox = New System.Windows.Forms.ComboBox
        Me.BuzzerLabel = New System.Windows.Forms.Label
        Me.BuzzerComboBox = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BuzzerVolumeLabel = New System.Windows.Forms.Label
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.ComboBoxBuzzerVolume = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'ReturnButton
        '
        Me.ReturnButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnButton.Location = New System.Drawing.Point(115, 312)
        Me.ReturnButton.Name = "ReturnButton"
        Me.ReturnButton.Size = New System.Drawing.Size(112, 34)
        Me.ReturnButton.TabIndex = 5
        Me.ReturnButton.Text = "RETURN"
        Me.ReturnButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(37, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(229, 27)
        Me.Label2.TabIndex = 39
        Me.Label2.Tag = ""
        Me.Label2.Text = "NUMBER OF ARCHERS - "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label2, "This is simply the number of archers that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be practicing together. The t" & _
                "imer will " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automatically keep track of who is up.")
        '
        'Archers_ComboBox
        '
        Me.Archers_ComboBox.BackColor = System.Drawing.Color.Blue
        Me.Archers_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Archers_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Archers_ComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Archers_ComboBox.ForeColor = System.Drawing.Color.White
        Me.Archers_ComboBox.FormattingEnabled = True
        Me.Archers_ComboBox.ItemHeight = 19
        Me.Archers_ComboBox.Items.AddRange(New Object() {"9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.Archers_ComboBox.Location = New System.Drawing.Point(263, 67)
        Me.Archers_ComboBox.MaxDropDownItems = 12
        Me.Archers_ComboBox.Name = "Archers_ComboBox"
        Me.Archers_ComboBox.Size = New System.Drawing.Size(48, 27)
        Me.Archers_ComboBox.TabIndex = 1
        '
        'IntervalLabel
        '
        Me.IntervalLabel.BackColor = System.Drawing.Color.Blue
        Me.IntervalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntervalLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalLabel.ForeColor = System.Drawing.Color.White
        Me.IntervalLabel.Location = New System.Drawing.Point(37, 115)
        Me.IntervalLabel.Name = "IntervalLabel"
        Me.IntervalLabel.Size = New System.Drawing.Size(229, 27)
        Me.IntervalLabel.TabIndex = 10
        Me.IntervalLabel.Text = "INTERVAL TIME (Seconds) - "
        Me.IntervalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.IntervalLabel, "The time in seconds that you will have to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "get your arrow shot before the next" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "archer is up.")
        '
        'ComboBox_Interval
        '
        Me.ComboBox_Interval.BackColor = System.Drawing.Color.Blue
        Me.ComboBox_Interval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Interval.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox_Interval.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Interval.ForeColor = System.Drawing.Color.White
        Me.ComboBox_Interval.FormattingEnabled = True
        Me.ComboBox_Interval.ItemHeight = 19
        Me.ComboBox_Interval.Items.AddRange(New Object() {"20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBox_Interval.Location = New System.Drawing.Point(263, 115)
        Me.ComboBox_Interval.MaxDropDownItems = 12
        Me.ComboBox_Interval.Name = "ComboBox_Interval"
        Me.ComboBox_Interval.Size = New System.Drawing.Size(48, 27)
        Me.ComboBox_Interval.TabIndex = 2
        '
        'Warning_Beeps
        '
        Me.Warning_Beeps.BackColor = System.Drawing.Color.Blue
        Me.Warning_Beeps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Warning_Beeps.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Warning_Beeps.ForeColor = System.Drawing.Color.White
        Me.Warning_Beeps.Location = New System.Drawing.Point(37, 167)
        Me.Warning_Beeps.Name = "Warning_Beeps"
        Me.Warning_Beeps.Size = New System.Drawing.Size(229, 27)
        Me.Warning_Beeps.TabIndex = 43
        Me.Warning_Beeps.Text = "WARNING TIME (Seconds) - "
        Me.Warning_Beeps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Warning_Beeps, "This is the number of warning seconds before" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the interval time" & _
                " begins. There will be a tone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sounded with each second.")
        '
        'WarningBeepsComboBox
        '
        Me.WarningBeepsComboBox.BackColor = System.Drawing.Color.Blue
        Me.WarningBeepsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WarningBeepsComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WarningBeepsComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningBeepsComboBox.ForeColor = System.Drawing.Color.White
        Me.WarningBeepsComboBox.FormattingEnabled = True
        Me.WarningBeepsComboBox.ItemHeight = 19
        Me.WarningBeepsComboBox.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "0"})
        Me.WarningBeepsComboBox.Location = New System.Drawing.Point(263, 167)
        Me.WarningBeepsComboBox.MaxDropDownItems = 12
        Me.WarningBeepsComboBox.Name = "WarningBeepsComboBox"
        Me.WarningBeepsComboBox.Size = New System.Drawing.Size(48, 27)
        Me.WarningBeepsComboBox.TabIndex = 3
        '
        'BuzzerLabel
        '
        Me.BuzzerLabel.BackColor = System.Drawing.Color.Blue
        Me.BuzzerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BuzzerLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuzzerLabel.ForeColor = System.Drawing.Color.White
        Me.BuzzerLabel.Location = New System.Drawing.Point(37, 214)
        Me.BuzzerLabel.Name = "BuzzerLabel"
        Me.BuzzerLabel.Size = New System.Drawing.Size(229, 27)
        Me.BuzzerLabel.TabIndex = 48
        Me.BuzzerLabel.Text = "BUZZER ON/OFF - "
        Me.BuzzerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BuzzerLabel, "Turns the end of time buzzer on and off.")
        '
        'BuzzerComboBox
        '
        Me.BuzzerComboBox.BackColor = System.Drawing.Color.Blue
        Me.BuzzerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BuzzerComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuzzerComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuzzerComboBox.ForeColor = System.Drawing.Color.White
        Me.BuzzerComboBox.FormattingEnabled = True
        Me.BuzzerComboBox.ItemHeight = 19
        Me.BuzzerComboBox.Items.AddRange(New Object() {"ON", "OFF"})
        Me.BuzzerComboBox.Location = New System.Drawing.Point(263, 214)
        Me.BuzzerComboBox.MaxDropDownItems = 12
        Me.BuzzerComboBox.Name = "BuzzerComboBox"
        Me.BuzzerComboBox.Size = New System.Drawing.Size(60, 27)
        Me.BuzzerComboBox.TabIndex = 4
        '
        'BuzzerVolumeLabel
        '
        Me.BuzzerVolumeLabel.BackColor = System.Drawing.Color.Blue
        Me.BuzzerVolumeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BuzzerVolumeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuzzerVolumeLabel.ForeColor = System.Drawing.Color.White
        Me.BuzzerVolumeLabel.Location = New System.Drawing.Point(37, 262)
        Me.BuzzerVolumeLabel.Name = "BuzzerVolumeLabel"
        Me.BuzzerVolumeLabel.Size = New System.Drawing.Size(229, 27)
        Me.BuzzerVolumeLabel.TabIndex = 50
        Me.BuzzerVolumeLabel.Text = "BUZZER VOLUME - "
        Me.BuzzerVolumeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(238, 380)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(43, 14)
        Me.VersionLabel.TabIndex = 49
        Me.VersionLabel.Text = "Label1"
        '
        'ComboBoxBuzzerVolume
        '
        Me.ComboBoxBuzzerVolume.BackColor = System.Drawing.Color.Blue
        Me.ComboBoxBuzzerVolume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuzzerVolume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxBuzzerVolume.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBuzzerVolume.ForeColor = System.Drawing.Color.White
        Me.ComboBoxBuzzerVolume.FormattingEnabled = True
        Me.ComboBoxBuzzerVolume.ItemHeight = 19
        Me.ComboBoxBuzzerVolume.Items.AddRange(New Object() {"6", "5", "4", "3", "2", "1"})
        Me.ComboBoxBuzzerVolume.Location = New System.Drawing.Point(263, 262)
        Me.ComboBoxBuzzerVolume.MaxDropDownItems = 12
        Me.ComboBoxBuzzerVolume.Name = "ComboBoxBuzzerVolume"
        Me.ComboBoxBuzzerVolume.Size = New System.Drawing.Size(48, 27)
        Me.ComboBoxBuzzerVolume.TabIndex = 51
        '
        'Timer_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(346, 403)
        Me.ControlBox = False
        Me.Controls.Add(Me.ComboBoxBuzzerVolume)
        Me.Controls.Add(Me.BuzzerVolumeLabel)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.BuzzerComboBox)
        Me.Controls.Add(Me.BuzzerLabel)
        Me.Controls.Add(Me.WarningBeepsComboBox)
        Me.Controls.Add(Me.Warning_Beeps)
        Me.Controls.Add(Me.ComboBox_Interval)
        Me.Controls.Add(Me.IntervalLabel)
        Me.Controls.Add(Me.Archers_ComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ReturnButton)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Timer_Settings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TIMER SETUP"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReturnButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Archers_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Interval As System.Windows.Forms.ComboBox
    Friend WithEvents Warning_Beeps As System.Windows.Forms.Label
    Friend WithEvents WarningBeepsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BuzzerLabel As System.Windows.Forms.Label
    Friend WithEvents BuzzerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents BuzzerVolumeLabel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBuzzerVolume As System.Windows.Forms.ComboBox
End Class
