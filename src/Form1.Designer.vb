Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _Answer_11 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_10 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_9 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_8 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_7 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_6 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_5 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_4 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_3 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_2 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_1 As System.Windows.Forms.TextBox
	Public WithEvents _Answer_0 As System.Windows.Forms.TextBox
	Public WithEvents cmdnext As System.Windows.Forms.Button
	Public WithEvents cmdsubmit As System.Windows.Forms.Button
	Public WithEvents username As System.Windows.Forms.TextBox
	Public WithEvents _question_11 As System.Windows.Forms.Label
	Public WithEvents _question_10 As System.Windows.Forms.Label
	Public WithEvents _question_9 As System.Windows.Forms.Label
	Public WithEvents _question_8 As System.Windows.Forms.Label
	Public WithEvents _question_7 As System.Windows.Forms.Label
	Public WithEvents _question_6 As System.Windows.Forms.Label
	Public WithEvents _question_5 As System.Windows.Forms.Label
	Public WithEvents _question_4 As System.Windows.Forms.Label
	Public WithEvents _question_3 As System.Windows.Forms.Label
	Public WithEvents _question_2 As System.Windows.Forms.Label
	Public WithEvents _question_1 As System.Windows.Forms.Label
	Public WithEvents _question_0 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Answer As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents question As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip1.Active = True
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me._Answer_11 = New System.Windows.Forms.TextBox()
        Me._Answer_10 = New System.Windows.Forms.TextBox()
        Me._Answer_9 = New System.Windows.Forms.TextBox()
        Me._Answer_8 = New System.Windows.Forms.TextBox()
        Me._Answer_7 = New System.Windows.Forms.TextBox()
        Me._Answer_6 = New System.Windows.Forms.TextBox()
        Me._Answer_5 = New System.Windows.Forms.TextBox()
        Me._Answer_4 = New System.Windows.Forms.TextBox()
        Me._Answer_3 = New System.Windows.Forms.TextBox()
        Me._Answer_2 = New System.Windows.Forms.TextBox()
        Me._Answer_1 = New System.Windows.Forms.TextBox()
        Me._Answer_0 = New System.Windows.Forms.TextBox()
        Me.cmdnext = New System.Windows.Forms.Button()
        Me.cmdsubmit = New System.Windows.Forms.Button()
        Me.username = New System.Windows.Forms.TextBox()
        Me._question_11 = New System.Windows.Forms.Label()
        Me._question_10 = New System.Windows.Forms.Label()
        Me._question_9 = New System.Windows.Forms.Label()
        Me._question_8 = New System.Windows.Forms.Label()
        Me._question_7 = New System.Windows.Forms.Label()
        Me._question_6 = New System.Windows.Forms.Label()
        Me._question_5 = New System.Windows.Forms.Label()
        Me._question_4 = New System.Windows.Forms.Label()
        Me._question_3 = New System.Windows.Forms.Label()
        Me._question_2 = New System.Windows.Forms.Label()
        Me._question_1 = New System.Windows.Forms.Label()
        Me._question_0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Answer = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.question = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Answer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.question, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Text = "Form1"
        Me.ClientSize = New System.Drawing.Size(514, 370)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Form1"
        Me.Frame1.Text = "Associative Questions"
        Me.Frame1.Size = New System.Drawing.Size(441, 337)
        Me.Frame1.Location = New System.Drawing.Point(24, 24)
        Me.Frame1.TabIndex = 0
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Enabled = True
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Name = "Frame1"
        Me._Answer_11.AutoSize = False
        Me._Answer_11.Size = New System.Drawing.Size(121, 25)
        Me._Answer_11.Location = New System.Drawing.Point(280, 256)
        Me._Answer_11.TabIndex = 29
        Me._Answer_11.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_11.AcceptsReturn = True
        Me._Answer_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_11.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_11.CausesValidation = True
        Me._Answer_11.Enabled = True
        Me._Answer_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_11.HideSelection = True
        Me._Answer_11.ReadOnly = False
        Me._Answer_11.Maxlength = 0
        Me._Answer_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_11.MultiLine = False
        Me._Answer_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_11.TabStop = True
        Me._Answer_11.Visible = True
        Me._Answer_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_11.Name = "_Answer_11"
        Me._Answer_10.AutoSize = False
        Me._Answer_10.Size = New System.Drawing.Size(121, 25)
        Me._Answer_10.Location = New System.Drawing.Point(280, 224)
        Me._Answer_10.TabIndex = 28
        Me._Answer_10.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_10.AcceptsReturn = True
        Me._Answer_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_10.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_10.CausesValidation = True
        Me._Answer_10.Enabled = True
        Me._Answer_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_10.HideSelection = True
        Me._Answer_10.ReadOnly = False
        Me._Answer_10.Maxlength = 0
        Me._Answer_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_10.MultiLine = False
        Me._Answer_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_10.TabStop = True
        Me._Answer_10.Visible = True
        Me._Answer_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_10.Name = "_Answer_10"
        Me._Answer_9.AutoSize = False
        Me._Answer_9.Size = New System.Drawing.Size(121, 25)
        Me._Answer_9.Location = New System.Drawing.Point(280, 192)
        Me._Answer_9.TabIndex = 27
        Me._Answer_9.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_9.AcceptsReturn = True
        Me._Answer_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_9.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_9.CausesValidation = True
        Me._Answer_9.Enabled = True
        Me._Answer_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_9.HideSelection = True
        Me._Answer_9.ReadOnly = False
        Me._Answer_9.Maxlength = 0
        Me._Answer_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_9.MultiLine = False
        Me._Answer_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_9.TabStop = True
        Me._Answer_9.Visible = True
        Me._Answer_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_9.Name = "_Answer_9"
        Me._Answer_8.AutoSize = False
        Me._Answer_8.Size = New System.Drawing.Size(121, 25)
        Me._Answer_8.Location = New System.Drawing.Point(280, 160)
        Me._Answer_8.TabIndex = 26
        Me._Answer_8.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_8.AcceptsReturn = True
        Me._Answer_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_8.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_8.CausesValidation = True
        Me._Answer_8.Enabled = True
        Me._Answer_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_8.HideSelection = True
        Me._Answer_8.ReadOnly = False
        Me._Answer_8.Maxlength = 0
        Me._Answer_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_8.MultiLine = False
        Me._Answer_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_8.TabStop = True
        Me._Answer_8.Visible = True
        Me._Answer_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_8.Name = "_Answer_8"
        Me._Answer_7.AutoSize = False
        Me._Answer_7.Size = New System.Drawing.Size(121, 25)
        Me._Answer_7.Location = New System.Drawing.Point(280, 128)
        Me._Answer_7.TabIndex = 25
        Me._Answer_7.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_7.AcceptsReturn = True
        Me._Answer_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_7.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_7.CausesValidation = True
        Me._Answer_7.Enabled = True
        Me._Answer_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_7.HideSelection = True
        Me._Answer_7.ReadOnly = False
        Me._Answer_7.Maxlength = 0
        Me._Answer_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_7.MultiLine = False
        Me._Answer_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_7.TabStop = True
        Me._Answer_7.Visible = True
        Me._Answer_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_7.Name = "_Answer_7"
        Me._Answer_6.AutoSize = False
        Me._Answer_6.Size = New System.Drawing.Size(121, 25)
        Me._Answer_6.Location = New System.Drawing.Point(280, 96)
        Me._Answer_6.TabIndex = 24
        Me._Answer_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_6.AcceptsReturn = True
        Me._Answer_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_6.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_6.CausesValidation = True
        Me._Answer_6.Enabled = True
        Me._Answer_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_6.HideSelection = True
        Me._Answer_6.ReadOnly = False
        Me._Answer_6.Maxlength = 0
        Me._Answer_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_6.MultiLine = False
        Me._Answer_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_6.TabStop = True
        Me._Answer_6.Visible = True
        Me._Answer_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_6.Name = "_Answer_6"
        Me._Answer_5.AutoSize = False
        Me._Answer_5.Size = New System.Drawing.Size(121, 25)
        Me._Answer_5.Location = New System.Drawing.Point(80, 256)
        Me._Answer_5.TabIndex = 23
        Me._Answer_5.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_5.AcceptsReturn = True
        Me._Answer_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_5.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_5.CausesValidation = True
        Me._Answer_5.Enabled = True
        Me._Answer_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_5.HideSelection = True
        Me._Answer_5.ReadOnly = False
        Me._Answer_5.Maxlength = 0
        Me._Answer_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_5.MultiLine = False
        Me._Answer_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_5.TabStop = True
        Me._Answer_5.Visible = True
        Me._Answer_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_5.Name = "_Answer_5"
        Me._Answer_4.AutoSize = False
        Me._Answer_4.Size = New System.Drawing.Size(121, 25)
        Me._Answer_4.Location = New System.Drawing.Point(80, 224)
        Me._Answer_4.TabIndex = 22
        Me._Answer_4.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_4.AcceptsReturn = True
        Me._Answer_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_4.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_4.CausesValidation = True
        Me._Answer_4.Enabled = True
        Me._Answer_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_4.HideSelection = True
        Me._Answer_4.ReadOnly = False
        Me._Answer_4.Maxlength = 0
        Me._Answer_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_4.MultiLine = False
        Me._Answer_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_4.TabStop = True
        Me._Answer_4.Visible = True
        Me._Answer_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_4.Name = "_Answer_4"
        Me._Answer_3.AutoSize = False
        Me._Answer_3.Size = New System.Drawing.Size(121, 25)
        Me._Answer_3.Location = New System.Drawing.Point(80, 192)
        Me._Answer_3.TabIndex = 21
        Me._Answer_3.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_3.AcceptsReturn = True
        Me._Answer_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_3.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_3.CausesValidation = True
        Me._Answer_3.Enabled = True
        Me._Answer_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_3.HideSelection = True
        Me._Answer_3.ReadOnly = False
        Me._Answer_3.Maxlength = 0
        Me._Answer_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_3.MultiLine = False
        Me._Answer_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_3.TabStop = True
        Me._Answer_3.Visible = True
        Me._Answer_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_3.Name = "_Answer_3"
        Me._Answer_2.AutoSize = False
        Me._Answer_2.Size = New System.Drawing.Size(121, 25)
        Me._Answer_2.Location = New System.Drawing.Point(80, 160)
        Me._Answer_2.TabIndex = 20
        Me._Answer_2.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_2.AcceptsReturn = True
        Me._Answer_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_2.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_2.CausesValidation = True
        Me._Answer_2.Enabled = True
        Me._Answer_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_2.HideSelection = True
        Me._Answer_2.ReadOnly = False
        Me._Answer_2.Maxlength = 0
        Me._Answer_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_2.MultiLine = False
        Me._Answer_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_2.TabStop = True
        Me._Answer_2.Visible = True
        Me._Answer_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_2.Name = "_Answer_2"
        Me._Answer_1.AutoSize = False
        Me._Answer_1.Size = New System.Drawing.Size(121, 25)
        Me._Answer_1.HideSelection = False
        Me._Answer_1.Location = New System.Drawing.Point(80, 128)
        Me._Answer_1.TabIndex = 19
        Me._Answer_1.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_1.AcceptsReturn = True
        Me._Answer_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_1.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_1.CausesValidation = True
        Me._Answer_1.Enabled = True
        Me._Answer_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_1.ReadOnly = False
        Me._Answer_1.Maxlength = 0
        Me._Answer_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_1.MultiLine = False
        Me._Answer_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_1.TabStop = True
        Me._Answer_1.Visible = True
        Me._Answer_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_1.Name = "_Answer_1"
        Me._Answer_0.AutoSize = False
        Me._Answer_0.Size = New System.Drawing.Size(121, 25)
        Me._Answer_0.Location = New System.Drawing.Point(80, 96)
        Me._Answer_0.TabIndex = 18
        Me._Answer_0.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_0.AcceptsReturn = True
        Me._Answer_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._Answer_0.BackColor = System.Drawing.SystemColors.Window
        Me._Answer_0.CausesValidation = True
        Me._Answer_0.Enabled = True
        Me._Answer_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Answer_0.HideSelection = True
        Me._Answer_0.ReadOnly = False
        Me._Answer_0.Maxlength = 0
        Me._Answer_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Answer_0.MultiLine = False
        Me._Answer_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_0.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._Answer_0.TabStop = True
        Me._Answer_0.Visible = True
        Me._Answer_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Answer_0.Name = "_Answer_0"
        Me.cmdnext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdnext.Text = "Next"
        Me.cmdnext.Size = New System.Drawing.Size(105, 33)
        Me.cmdnext.Location = New System.Drawing.Point(208, 296)
        Me.cmdnext.TabIndex = 17
        Me.cmdnext.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdnext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdnext.CausesValidation = True
        Me.cmdnext.Enabled = True
        Me.cmdnext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdnext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdnext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdnext.TabStop = True
        Me.cmdnext.Name = "cmdnext"
        Me.cmdsubmit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdsubmit.Text = "Submit"
        Me.cmdsubmit.Size = New System.Drawing.Size(105, 33)
        Me.cmdsubmit.Location = New System.Drawing.Point(80, 296)
        Me.cmdsubmit.TabIndex = 16
        Me.cmdsubmit.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsubmit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdsubmit.CausesValidation = True
        Me.cmdsubmit.Enabled = True
        Me.cmdsubmit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsubmit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsubmit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsubmit.TabStop = True
        Me.cmdsubmit.Name = "cmdsubmit"
        Me.username.AutoSize = False
        Me.username.Size = New System.Drawing.Size(137, 25)
        Me.username.Location = New System.Drawing.Point(104, 56)
        Me.username.TabIndex = 3
        Me.username.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.username.AcceptsReturn = True
        Me.username.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.username.BackColor = System.Drawing.SystemColors.Window
        Me.username.CausesValidation = True
        Me.username.Enabled = True
        Me.username.ForeColor = System.Drawing.SystemColors.WindowText
        Me.username.HideSelection = True
        Me.username.ReadOnly = False
        Me.username.Maxlength = 0
        Me.username.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.username.MultiLine = False
        Me.username.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.username.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.username.TabStop = True
        Me.username.Visible = True
        Me.username.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.username.Name = "username"
        Me._question_11.Text = "12. Half"
        Me._question_11.Size = New System.Drawing.Size(41, 25)
        Me._question_11.Location = New System.Drawing.Point(224, 256)
        Me._question_11.TabIndex = 15
        Me._question_11.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_11.BackColor = System.Drawing.SystemColors.Control
        Me._question_11.Enabled = True
        Me._question_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_11.UseMnemonic = True
        Me._question_11.Visible = True
        Me._question_11.AutoSize = False
        Me._question_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_11.Name = "_question_11"
        Me._question_10.Text = "11. New"
        Me._question_10.Size = New System.Drawing.Size(57, 25)
        Me._question_10.Location = New System.Drawing.Point(224, 224)
        Me._question_10.TabIndex = 14
        Me._question_10.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_10.BackColor = System.Drawing.SystemColors.Control
        Me._question_10.Enabled = True
        Me._question_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_10.UseMnemonic = True
        Me._question_10.Visible = True
        Me._question_10.AutoSize = False
        Me._question_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_10.Name = "_question_10"
        Me._question_9.Text = "10. Red"
        Me._question_9.Size = New System.Drawing.Size(57, 25)
        Me._question_9.Location = New System.Drawing.Point(224, 192)
        Me._question_9.TabIndex = 13
        Me._question_9.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_9.BackColor = System.Drawing.SystemColors.Control
        Me._question_9.Enabled = True
        Me._question_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_9.UseMnemonic = True
        Me._question_9.Visible = True
        Me._question_9.AutoSize = False
        Me._question_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_9.Name = "_question_9"
        Me._question_8.Text = "9. Short"
        Me._question_8.Size = New System.Drawing.Size(49, 25)
        Me._question_8.Location = New System.Drawing.Point(224, 160)
        Me._question_8.TabIndex = 12
        Me._question_8.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_8.BackColor = System.Drawing.SystemColors.Control
        Me._question_8.Enabled = True
        Me._question_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_8.UseMnemonic = True
        Me._question_8.Visible = True
        Me._question_8.AutoSize = False
        Me._question_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_8.Name = "_question_8"
        Me._question_7.Text = "8. Day"
        Me._question_7.Size = New System.Drawing.Size(57, 25)
        Me._question_7.Location = New System.Drawing.Point(224, 128)
        Me._question_7.TabIndex = 11
        Me._question_7.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_7.BackColor = System.Drawing.SystemColors.Control
        Me._question_7.Enabled = True
        Me._question_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_7.UseMnemonic = True
        Me._question_7.Visible = True
        Me._question_7.AutoSize = False
        Me._question_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_7.Name = "_question_7"
        Me._question_6.Text = "7. Green"
        Me._question_6.Size = New System.Drawing.Size(65, 25)
        Me._question_6.Location = New System.Drawing.Point(224, 96)
        Me._question_6.TabIndex = 10
        Me._question_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_6.BackColor = System.Drawing.SystemColors.Control
        Me._question_6.Enabled = True
        Me._question_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_6.UseMnemonic = True
        Me._question_6.Visible = True
        Me._question_6.AutoSize = False
        Me._question_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_6.Name = "_question_6"
        Me._question_5.Text = "6. Good"
        Me._question_5.Size = New System.Drawing.Size(41, 25)
        Me._question_5.Location = New System.Drawing.Point(24, 264)
        Me._question_5.TabIndex = 9
        Me._question_5.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_5.BackColor = System.Drawing.SystemColors.Control
        Me._question_5.Enabled = True
        Me._question_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_5.UseMnemonic = True
        Me._question_5.Visible = True
        Me._question_5.AutoSize = False
        Me._question_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_5.Name = "_question_5"
        Me._question_4.Text = "5. Bad"
        Me._question_4.Size = New System.Drawing.Size(41, 25)
        Me._question_4.Location = New System.Drawing.Point(24, 232)
        Me._question_4.TabIndex = 8
        Me._question_4.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_4.BackColor = System.Drawing.SystemColors.Control
        Me._question_4.Enabled = True
        Me._question_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_4.UseMnemonic = True
        Me._question_4.Visible = True
        Me._question_4.AutoSize = False
        Me._question_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_4.Name = "_question_4"
        Me._question_3.Text = "4. Sun"
        Me._question_3.Size = New System.Drawing.Size(41, 25)
        Me._question_3.Location = New System.Drawing.Point(24, 200)
        Me._question_3.TabIndex = 7
        Me._question_3.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_3.BackColor = System.Drawing.SystemColors.Control
        Me._question_3.Enabled = True
        Me._question_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_3.UseMnemonic = True
        Me._question_3.Visible = True
        Me._question_3.AutoSize = False
        Me._question_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_3.Name = "_question_3"
        Me._question_2.Text = "3. Night"
        Me._question_2.Size = New System.Drawing.Size(41, 25)
        Me._question_2.Location = New System.Drawing.Point(24, 168)
        Me._question_2.TabIndex = 6
        Me._question_2.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_2.BackColor = System.Drawing.SystemColors.Control
        Me._question_2.Enabled = True
        Me._question_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_2.UseMnemonic = True
        Me._question_2.Visible = True
        Me._question_2.AutoSize = False
        Me._question_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_2.Name = "_question_2"
        Me._question_1.Text = "2. Happy"
        Me._question_1.Size = New System.Drawing.Size(49, 25)
        Me._question_1.Location = New System.Drawing.Point(16, 136)
        Me._question_1.TabIndex = 5
        Me._question_1.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_1.BackColor = System.Drawing.SystemColors.Control
        Me._question_1.Enabled = True
        Me._question_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_1.UseMnemonic = True
        Me._question_1.Visible = True
        Me._question_1.AutoSize = False
        Me._question_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_1.Name = "_question_1"
        Me._question_0.Text = "1. Blue"
        Me._question_0.Size = New System.Drawing.Size(41, 25)
        Me._question_0.Location = New System.Drawing.Point(24, 104)
        Me._question_0.TabIndex = 4
        Me._question_0.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._question_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._question_0.BackColor = System.Drawing.SystemColors.Control
        Me._question_0.Enabled = True
        Me._question_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._question_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._question_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._question_0.UseMnemonic = True
        Me._question_0.Visible = True
        Me._question_0.AutoSize = False
        Me._question_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._question_0.Name = "_question_0"
        Me.Label2.Text = "Username:"
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Size = New System.Drawing.Size(105, 33)
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.TabIndex = 2
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        Me.Label1.Text = "Please enter a username and a response to the following questions: "
        Me.Label1.Size = New System.Drawing.Size(385, 33)
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        Me.Controls.Add(Frame1)
        Me.Frame1.Controls.Add(_Answer_11)
        Me.Frame1.Controls.Add(_Answer_10)
        Me.Frame1.Controls.Add(_Answer_9)
        Me.Frame1.Controls.Add(_Answer_8)
        Me.Frame1.Controls.Add(_Answer_7)
        Me.Frame1.Controls.Add(_Answer_6)
        Me.Frame1.Controls.Add(_Answer_5)
        Me.Frame1.Controls.Add(_Answer_4)
        Me.Frame1.Controls.Add(_Answer_3)
        Me.Frame1.Controls.Add(_Answer_2)
        Me.Frame1.Controls.Add(_Answer_1)
        Me.Frame1.Controls.Add(_Answer_0)
        Me.Frame1.Controls.Add(cmdnext)
        Me.Frame1.Controls.Add(cmdsubmit)
        Me.Frame1.Controls.Add(username)
        Me.Frame1.Controls.Add(_question_11)
        Me.Frame1.Controls.Add(_question_10)
        Me.Frame1.Controls.Add(_question_9)
        Me.Frame1.Controls.Add(_question_8)
        Me.Frame1.Controls.Add(_question_7)
        Me.Frame1.Controls.Add(_question_6)
        Me.Frame1.Controls.Add(_question_5)
        Me.Frame1.Controls.Add(_question_4)
        Me.Frame1.Controls.Add(_question_3)
        Me.Frame1.Controls.Add(_question_2)
        Me.Frame1.Controls.Add(_question_1)
        Me.Frame1.Controls.Add(_question_0)
        Me.Frame1.Controls.Add(Label2)
        Me.Frame1.Controls.Add(Label1)
        Me.Answer.SetIndex(_Answer_11, CType(11, Short))
        Me.Answer.SetIndex(_Answer_10, CType(10, Short))
        Me.Answer.SetIndex(_Answer_9, CType(9, Short))
        Me.Answer.SetIndex(_Answer_8, CType(8, Short))
        Me.Answer.SetIndex(_Answer_7, CType(7, Short))
        Me.Answer.SetIndex(_Answer_6, CType(6, Short))
        Me.Answer.SetIndex(_Answer_5, CType(5, Short))
        Me.Answer.SetIndex(_Answer_4, CType(4, Short))
        Me.Answer.SetIndex(_Answer_3, CType(3, Short))
        Me.Answer.SetIndex(_Answer_2, CType(2, Short))
        Me.Answer.SetIndex(_Answer_1, CType(1, Short))
        Me.Answer.SetIndex(_Answer_0, CType(0, Short))
        Me.question.SetIndex(_question_11, CType(11, Short))
        Me.question.SetIndex(_question_10, CType(10, Short))
        Me.question.SetIndex(_question_9, CType(9, Short))
        Me.question.SetIndex(_question_8, CType(8, Short))
        Me.question.SetIndex(_question_7, CType(7, Short))
        Me.question.SetIndex(_question_6, CType(6, Short))
        Me.question.SetIndex(_question_5, CType(5, Short))
        Me.question.SetIndex(_question_4, CType(4, Short))
        Me.question.SetIndex(_question_3, CType(3, Short))
        Me.question.SetIndex(_question_2, CType(2, Short))
        Me.question.SetIndex(_question_1, CType(1, Short))
        Me.question.SetIndex(_question_0, CType(0, Short))
        CType(Me.question, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Answer, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
