<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ArrowsComboboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoToNextEndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Beep3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Shooting_Time_Display = New System.Windows.Forms.Label
        Me.MakesupStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Archer_Label = New System.Windows.Forms.Label
        Me.End_Label = New System.Windows.Forms.Label
        Me.ArcherUp_Display = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Exit_Button = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Clear_Button = New System.Windows.Forms.Button
        Me.Open_Setup = New System.Windows.Forms.Button
        Me.WarnTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ArrowsComboboxToolStripMenuItem
        '
        Me.ArrowsComboboxToolStripMenuItem.Name = "ArrowsComboboxToolStripMenuItem"
        Me.ArrowsComboboxToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.ArrowsComboboxToolStripMenuItem.Text = "Arrows Combobox"
        '
        'ReturnToolStripMenuItem
        '
        Me.ReturnToolStripMenuItem.Name = "ReturnToolStripMenuItem"
        Me.ReturnToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReturnToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.ReturnToolStripMenuItem.Text = "Return"
        '
        'GoToNextEndToolStripMenuItem
        '
        Me.GoToNextEndToolStripMenuItem.Name = "GoToNextEndToolStripMenuItem"
        Me.GoToNextEndToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.GoToNextEndToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.GoToNextEndToolStripMenuItem.Text = "Go To Next End"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Beep3ToolStripMenuItem
        '
        Me.Beep3ToolStripMenuItem.Name = "Beep3ToolStripMenuItem"
        Me.Beep3ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.Beep3ToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.Beep3ToolStripMenuItem.Text = "3BeepStripMenuItem"
        '
        'Shooting_Time_Display
        '
        Me.Shooting_Time_Display.BackColor = System.Drawing.Color.Transparent
        Me.Shooting_Time_Display.Font = New System.Drawing.Font("Archery Timer", 549.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shooting_Time_Display.ForeColor = System.Drawing.Color.Black
        Me.Shooting_Time_Display.Location = New System.Drawing.Point(8, 16)
        Me.Shooting_Time_Display.Name = "Shooting_Time_Display"
        Me.Shooting_Time_Display.Size = New System.Drawing.Size(1324, 688)
        Me.Shooting_Time_Display.TabIndex = 31
        Me.Shooting_Time_Display.Text = "00"
        Me.Shooting_Time_Display.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MakesupStartToolStripMenuItem
        '
        Me.MakesupStartToolStripMenuItem.Name = "MakesupStartToolStripMenuItem"
        Me.MakesupStartToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MakesupStartToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.MakesupStartToolStripMenuItem.Text = "Makesup Start"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MakesupStartToolStripMenuItem, Me.GoToNextEndToolStripMenuItem, Me.ReturnToolStripMenuItem, Me.ArrowsComboboxToolStripMenuItem, Me.Beep3ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(292, 24)
        Me.MenuStrip1.TabIndex = 34
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'Archer_Label
        '
        Me.Archer_Label.AutoSize = True
        Me.Archer_Label.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Archer_Label.ForeColor = System.Drawing.Color.Black
        Me.Archer_Label.Location = New System.Drawing.Point(8, 8)
        Me.Archer_Label.Name = "Archer_Label"
        Me.Archer_Label.Size = New System.Drawing.Size(309, 56)
        Me.Archer_Label.TabIndex = 40
        Me.Archer_Label.Text = "ARCHER UP"
        '
        'End_Label
        '
        Me.End_Label.AutoSize = True
        Me.End_Label.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.End_Label.ForeColor = System.Drawing.Color.Black
        Me.End_Label.Location = New System.Drawing.Point(8, 352)
        Me.End_Label.Name = "End_Label"
        Me.End_Label.Size = New System.Drawing.Size(126, 56)
        Me.End_Label.TabIndex = 41
        Me.End_Label.Text = "END"
        '
        'ArcherUp_Display
        '
        Me.ArcherUp_Display.AllowDrop = True
        Me.ArcherUp_Display.AutoSize = True
        Me.ArcherUp_Display.BackColor = System.Drawing.Color.Transparent
        Me.ArcherUp_Display.Font = New System.Drawing.Font("Archery Timer", 210.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArcherUp_Display.ForeColor = System.Drawing.Color.Black
        Me.ArcherUp_Display.Location = New System.Drawing.Point(8, 88)
        Me.ArcherUp_Display.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ArcherUp_Display.Name = "ArcherUp_Display"
        Me.ArcherUp_Display.Size = New System.Drawing.Size(258, 312)
        Me.ArcherUp_Display.TabIndex = 42
        Me.ArcherUp_Display.Text = "1"
        Me.ArcherUp_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ControlText
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox1.Font = New System.Drawing.Font("Archery Timer", 210.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 424)
        Me.RichTextBox1.Multiline = False
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(248, 256)
        Me.RichTextBox1.TabIndex = 45
        Me.RichTextBox1.Text = "00"
        Me.RichTextBox1.WordWrap = False
        '
        'Exit_Button
        '
        Me.Exit_Button.BackColor = System.Drawing.Color.Blue
        Me.Exit_Button.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exit_Button.ForeColor = System.Drawing.Color.White
        Me.Exit_Button.Location = New System.Drawing.Point(884, 720)
        Me.Exit_Button.Name = "Exit_Button"
        Me.Exit_Button.Size = New System.Drawing.Size(120, 27)
        Me.Exit_Button.TabIndex = 32
        Me.Exit_Button.Text = "EXIT"
        Me.Exit_Button.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(704, 720)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 27)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Clear_Button
        '
        Me.Clear_Button.BackColor = System.Drawing.Color.Blue
        Me.Clear_Button.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Clear_Button.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_Button.ForeColor = System.Drawing.Color.White
        Me.Clear_Button.Location = New System.Drawing.Point(285, 720)
        Me.Clear_Button.Name = "Clear_Button"
        Me.Clear_Button.Size = New System.Drawing.Size(184, 27)
        Me.Clear_Button.TabIndex = 44
        Me.Clear_Button.Text = "CLEAR COUNTERS"
        Me.Clear_Button.UseVisualStyleBackColor = False
        '
        'Open_Setup
        '
        Me.Open_Setup.BackColor = System.Drawing.Color.Blue
        Me.Open_Setup.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Open_Setup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_Setup.ForeColor = System.Drawing.Color.White
        Me.Open_Setup.Location = New System.Drawing.Point(523, 719)
        Me.Open_Setup.Name = "Open_Setup"
        Me.Open_Setup.Size = New System.Drawing.Size(120, 27)
        Me.Open_Setup.TabIndex = 46
        Me.Open_Setup.Text = "SETUP"
        Me.Open_Setup.UseVisualStyleBackColor = False
        '
        'WarnTimer
        '
        Me.WarnTimer.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.Open_Setup)
        Me.Controls.Add(Me.Exit_Button)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Clear_Button)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.End_Label)
        Me.Controls.Add(Me.Archer_Label)
        Me.Controls.Add(Me.ArcherUp_Display)
        Me.Controls.Add(Me.Shooting_Time_Display)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ArrowsComboboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToNextEndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Beep3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Shooting_Time_Display As System.Windows.Forms.Label
    Friend WithEvents MakesupStartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Archer_Label As System.Windows.Forms.Label
    Friend WithEvents End_Label As System.Windows.Forms.Label
    Friend WithEvents ArcherUp_Display As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Exit_Button As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Clear_Button As System.Windows.Forms.Button
    Friend WithEvents Open_Setup As System.Windows.Forms.Button
    Friend WithEvents WarnTimer As System.Windows.Forms.Timer

End Class
