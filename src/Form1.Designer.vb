Partial Class Form1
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

	Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StartTxt As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EndTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TimeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TotalTxt As System.Windows.Forms.TextBox
    Friend WithEvents FrameTxt As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimeTxt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.FrameTxt = New System.Windows.Forms.TextBox
        Me.TotalTxt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.StartTxt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.EndTxt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(244, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input track time in Minutes:Seconds (eg 3:36):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimeTxt
        '
        Me.TimeTxt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TimeTxt.Location = New System.Drawing.Point(248, 12)
        Me.TimeTxt.Name = "TimeTxt"
        Me.TimeTxt.Size = New System.Drawing.Size(72, 20)
        Me.TimeTxt.TabIndex = 1
        Me.TimeTxt.Text = "0:0"
        Me.TimeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(244, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(Optional) Fraction of second 0-75 Frames:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrameTxt
        '
        Me.FrameTxt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FrameTxt.Location = New System.Drawing.Point(248, 36)
        Me.FrameTxt.Name = "FrameTxt"
        Me.FrameTxt.Size = New System.Drawing.Size(72, 20)
        Me.FrameTxt.TabIndex = 3
        Me.FrameTxt.Text = "0"
        Me.FrameTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalTxt
        '
        Me.TotalTxt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TotalTxt.Location = New System.Drawing.Point(248, 60)
        Me.TotalTxt.Name = "TotalTxt"
        Me.TotalTxt.ReadOnly = True
        Me.TotalTxt.Size = New System.Drawing.Size(72, 20)
        Me.TotalTxt.TabIndex = 4
        Me.TotalTxt.TabStop = False
        Me.TotalTxt.Text = "0"
        Me.TotalTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(324, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Sectors"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(92, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Total:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartTxt
        '
        Me.StartTxt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.StartTxt.Location = New System.Drawing.Point(248, 96)
        Me.StartTxt.Name = "StartTxt"
        Me.StartTxt.Size = New System.Drawing.Size(72, 20)
        Me.StartTxt.TabIndex = 7
        Me.StartTxt.Text = "0"
        Me.StartTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(92, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "End Sector:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndTxt
        '
        Me.EndTxt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.EndTxt.Location = New System.Drawing.Point(248, 120)
        Me.EndTxt.Name = "EndTxt"
        Me.EndTxt.ReadOnly = True
        Me.EndTxt.Size = New System.Drawing.Size(72, 20)
        Me.EndTxt.TabIndex = 8
        Me.EndTxt.TabStop = False
        Me.EndTxt.Text = "0"
        Me.EndTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 20)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Start Sector:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(324, 116)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 24)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Copy"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(400, 146)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Label7, Me.Label5, Me.EndTxt, Me.StartTxt, Me.Label4, Me.Label3, Me.TotalTxt, Me.FrameTxt, Me.Label2, Me.TimeTxt, Me.Label1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "CD Track Time to Frames Calculator"
        Me.ResumeLayout(False)

    End Sub

End Class
