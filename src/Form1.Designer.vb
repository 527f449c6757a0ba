Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Seconds As System.Windows.Forms.TextBox
    Friend WithEvents Colon1 As System.Windows.Forms.TextBox
    Friend WithEvents Colon2 As System.Windows.Forms.TextBox
    Friend WithEvents Hours As System.Windows.Forms.TextBox
    Friend WithEvents Minutes As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Hours = New System.Windows.Forms.TextBox
		Me.Colon1 = New System.Windows.Forms.TextBox
		Me.Colon2 = New System.Windows.Forms.TextBox
		Me.Minutes = New System.Windows.Forms.TextBox
		Me.Seconds = New System.Windows.Forms.TextBox
		Me.StartButton = New System.Windows.Forms.Button
		Me.StopButton = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		'
		'Hours
		'
		Me.Hours.BackColor = System.Drawing.SystemColors.Control
		Me.Hours.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Hours.Enabled = False
		Me.Hours.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Hours.Location = New System.Drawing.Point(32, 40)
		Me.Hours.Name = "Hours"
		Me.Hours.Size = New System.Drawing.Size(80, 78)
		Me.Hours.TabIndex = 0
		Me.Hours.Text = "12"
		'
		'Colon1
		'
		Me.Colon1.BackColor = System.Drawing.SystemColors.Control
		Me.Colon1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Colon1.Enabled = False
		Me.Colon1.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Colon1.Location = New System.Drawing.Point(112, 40)
		Me.Colon1.Name = "Colon1"
		Me.Colon1.Size = New System.Drawing.Size(24, 78)
		Me.Colon1.TabIndex = 1
		Me.Colon1.Text = ":"
		'
		'Colon2
		'
		Me.Colon2.BackColor = System.Drawing.SystemColors.Control
		Me.Colon2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Colon2.Enabled = False
		Me.Colon2.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Colon2.Location = New System.Drawing.Point(216, 40)
		Me.Colon2.Name = "Colon2"
		Me.Colon2.Size = New System.Drawing.Size(24, 78)
		Me.Colon2.TabIndex = 3
		Me.Colon2.Text = ":"
		'
		'Minutes
		'
		Me.Minutes.BackColor = System.Drawing.SystemColors.Control
		Me.Minutes.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Minutes.Enabled = False
		Me.Minutes.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Minutes.Location = New System.Drawing.Point(136, 40)
		Me.Minutes.Name = "Minutes"
		Me.Minutes.Size = New System.Drawing.Size(80, 78)
		Me.Minutes.TabIndex = 2
		Me.Minutes.Text = "12"
		'
		'Seconds
		'
		Me.Seconds.BackColor = System.Drawing.SystemColors.Control
		Me.Seconds.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Seconds.Enabled = False
		Me.Seconds.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Seconds.Location = New System.Drawing.Point(240, 40)
		Me.Seconds.Name = "Seconds"
		Me.Seconds.Size = New System.Drawing.Size(80, 78)
		Me.Seconds.TabIndex = 4
		Me.Seconds.Text = "12"
		'
		'StartButton
		'
		Me.StartButton.BackColor = System.Drawing.SystemColors.Control
		Me.StartButton.Location = New System.Drawing.Point(88, 232)
		Me.StartButton.Name = "StartButton"
		Me.StartButton.TabIndex = 6
		Me.StartButton.Text = "Start WAV"
		'
		'StopButton
		'
		Me.StopButton.BackColor = System.Drawing.SystemColors.Control
		Me.StopButton.Location = New System.Drawing.Point(184, 232)
		Me.StopButton.Name = "StopButton"
		Me.StopButton.TabIndex = 7
		Me.StopButton.Text = "Stop WAV"
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte))
		Me.ClientSize = New System.Drawing.Size(360, 381)
		Me.Controls.Add(Me.StopButton)
		Me.Controls.Add(Me.StartButton)
		Me.Controls.Add(Me.Seconds)
		Me.Controls.Add(Me.Colon2)
		Me.Controls.Add(Me.Minutes)
		Me.Controls.Add(Me.Colon1)
		Me.Controls.Add(Me.Hours)
		Me.Name = "Form1"
		Me.Text = "Form1"
		Me.ResumeLayout(False)

	End Sub

End Class
