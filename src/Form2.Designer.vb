Option Strict Off
Option Explicit On
Partial Class Form2
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _answer_2 As System.Windows.Forms.TextBox
	Public WithEvents _answer_1 As System.Windows.Forms.TextBox
	Public WithEvents cmd_submit As System.Windows.Forms.Button
	Public WithEvents _answer_0 As System.Windows.Forms.TextBox
	Public WithEvents username As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents answer As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._answer_2 = New System.Windows.Forms.TextBox
		Me._answer_1 = New System.Windows.Forms.TextBox
		Me.cmd_submit = New System.Windows.Forms.Button
		Me._answer_0 = New System.Windows.Forms.TextBox
		Me.username = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.answer = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame1.SuspendLayout()
		CType(Me.answer, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me._answer_2)
		Me.Frame1.Controls.Add(Me._answer_1)
		Me.Frame1.Controls.Add(Me.cmd_submit)
		Me.Frame1.Controls.Add(Me._answer_0)
		Me.Frame1.Controls.Add(Me.username)
		Me.Frame1.Controls.Add(Me.Label5)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(24, 16)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(417, 305)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Please enter your username"
		Me._answer_2.AcceptsReturn = True
		Me._answer_2.AutoSize = False
		Me._answer_2.BackColor = System.Drawing.SystemColors.Window
		Me._answer_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._answer_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._answer_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.answer.SetIndex(Me._answer_2, CType(2, Short))
		Me._answer_2.Location = New System.Drawing.Point(168, 264)
		Me._answer_2.MaxLength = 0
		Me._answer_2.Name = "_answer_2"
		Me._answer_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._answer_2.Size = New System.Drawing.Size(129, 33)
		Me._answer_2.TabIndex = 10
		Me._answer_2.Text = ""
		Me._answer_1.AcceptsReturn = True
		Me._answer_1.AutoSize = False
		Me._answer_1.BackColor = System.Drawing.SystemColors.Window
		Me._answer_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._answer_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._answer_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.answer.SetIndex(Me._answer_1, CType(1, Short))
		Me._answer_1.Location = New System.Drawing.Point(168, 224)
		Me._answer_1.MaxLength = 0
		Me._answer_1.Name = "_answer_1"
		Me._answer_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._answer_1.Size = New System.Drawing.Size(129, 33)
		Me._answer_1.TabIndex = 9
		Me._answer_1.Text = ""
		Me.cmd_submit.BackColor = System.Drawing.SystemColors.Control
		Me.cmd_submit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd_submit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmd_submit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmd_submit.Location = New System.Drawing.Point(312, 264)
		Me.cmd_submit.Name = "cmd_submit"
		Me.cmd_submit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd_submit.Size = New System.Drawing.Size(89, 33)
		Me.cmd_submit.TabIndex = 7
		Me.cmd_submit.Text = "Submit"
		Me._answer_0.AcceptsReturn = True
		Me._answer_0.AutoSize = False
		Me._answer_0.BackColor = System.Drawing.SystemColors.Window
		Me._answer_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._answer_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._answer_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.answer.SetIndex(Me._answer_0, CType(0, Short))
		Me._answer_0.Location = New System.Drawing.Point(168, 184)
		Me._answer_0.MaxLength = 0
		Me._answer_0.Name = "_answer_0"
		Me._answer_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._answer_0.Size = New System.Drawing.Size(129, 33)
		Me._answer_0.TabIndex = 3
		Me._answer_0.Text = ""
		Me.username.AcceptsReturn = True
		Me.username.AutoSize = False
		Me.username.BackColor = System.Drawing.SystemColors.Window
		Me.username.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.username.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.username.ForeColor = System.Drawing.SystemColors.WindowText
		Me.username.Location = New System.Drawing.Point(80, 40)
		Me.username.MaxLength = 0
		Me.username.Name = "username"
		Me.username.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.username.Size = New System.Drawing.Size(137, 33)
		Me.username.TabIndex = 2
		Me.username.Text = ""
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(8, 120)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(321, 33)
		Me.Label5.TabIndex = 8
		Me.Label5.Text = "Please fill in your answers to the questions below:"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(40, 184)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(105, 33)
		Me.Label2.TabIndex = 6
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(40, 224)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(105, 33)
		Me.Label3.TabIndex = 5
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(40, 264)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(105, 33)
		Me.Label4.TabIndex = 4
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 40)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(121, 33)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Username:"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(508, 350)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "Form2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Form2"
		Me.Frame1.ResumeLayout(False)
		CType(Me.answer, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		
	End Sub
#End Region 
End Class
