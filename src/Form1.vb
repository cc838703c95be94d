' Saves twelve answer boxes, one per line, to a text file named after the username box, and opens
' a second form through its shared default instance. This form also keeps a shared default
' instance, built on first access or taken from the first start-up instance.
Option Strict Off
Option Explicit On
Friend Class Form1
	Inherits System.Windows.Forms.Form

	<System.STAThread()> _
	Public Shared Sub Main()
		Application.Run(New Form1())
	End Sub

	Public Sub New()
		MyBase.New()
		' The first instance becomes the default only while DefInstance is building it, or when
		' this form declares the entry point.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Form1
		Get
			' Builds a replacement when none exists or the last was disposed, and sets the flag so
			' the constructor adopts it.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Form1)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
    Private Sub Text1_Change()

    End Sub

    Private Sub cmdnext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdnext.Click
        Form2.DefInstance.Show()
    End Sub


    Private Sub cmdsubmit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsubmit.Click
        'Open a file in write/create mode
        FileOpen(1, username.Text & ".txt", OpenMode.Output)
        ' Output mode overwrites any existing file of that name.
        PrintLine(1, Answer(0).Text)
        PrintLine(1, Answer(1).Text)
        PrintLine(1, Answer(2).Text)
        PrintLine(1, Answer(3).Text)
        PrintLine(1, Answer(4).Text)
        PrintLine(1, Answer(5).Text)
        PrintLine(1, Answer(6).Text)
        PrintLine(1, Answer(7).Text)
        PrintLine(1, Answer(8).Text)
        PrintLine(1, Answer(9).Text)
        PrintLine(1, Answer(10).Text)
        PrintLine(1, Answer(11).Text)
        FileClose(1)
    End Sub


End Class
