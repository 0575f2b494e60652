<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Font_Label = New System.Windows.Forms.Label
        Me.Resolution = New System.Windows.Forms.Label
        Me.Welcome_Button = New System.Windows.Forms.Button
        Me.Welcome_Label = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Font_Label
        '
        Me.Font_Label.AutoSize = True
        Me.Font_Label.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Font_Label.ForeColor = System.Drawing.Color.Red
        Me.Font_Label.Location = New System.Drawing.Point(104, 128)
        Me.Font_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Font_Label.Name = "Font_Label"
        Me.Font_Label.Size = New System.Drawing.Size(825, 32)
        Me.Font_Label.TabIndex = 9
        Me.Font_Label.Text = "Font Archery Timer.ttf and .NET Framework Must Be Installed"
        '
        'Resolution
        '
        Me.Resolution.AutoSize = True
        Me.Resolution.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolution.ForeColor = System.Drawing.Color.Red
        Me.Resolution.Location = New System.Drawing.Point(296, 88)
        Me.Resolution.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Resolution.Name = "Resolution"
        Me.Resolution.Size = New System.Drawing.Size(411, 32)
        Me.Resolution.TabIndex = 8
        Me.Resolution.Text = "Screen Resolution: 1024 x 768"
        '
        'Welcome_Button
        '
        Me.Welcome_Button.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Welcome_Button.Location = New System.Drawing.Point(448, 632)
        Me.Welcome_Button.Name = "Welcome_Button"
        Me.Welcome_Button.Size = New System.Drawing.Size(160, 48)
        Me.Welcome_Button.TabIndex = 6
        Me.Welcome_Button.Text = "ACCEPT"
        Me.Welcome_Button.UseVisualStyleBackColor = True
        '
        'Welcome_Label
        '
        Me.Welcome_Label.AutoSize = True
        Me.Welcome_Label.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Welcome_Label.Font = New System.Drawing.Font("Arial", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Welcome_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Welcome_Label.Location = New System.Drawing.Point(232, 16)
        Me.Welcome_Label.Name = "Welcome_Label"
        Me.Welcome_Label.Size = New System.Drawing.Size(534, 55)
        Me.Welcome_Label.TabIndex = 5
        Me.Welcome_Label.Text = "Archery Interval  Timer"
        Me.Welcome_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(848, 392)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Label1"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Font_Label)
        Me.Controls.Add(Me.Resolution)
        Me.Controls.Add(Me.Welcome_Button)
        Me.Controls.Add(Me.Welcome_Label)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Font_Label As System.Windows.Forms.Label
    Friend WithEvents Resolution As System.Windows.Forms.Label
    Friend WithEvents Welcome_Button As System.Windows.Forms.Button
    Friend WithEvents Welcome_Label As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
