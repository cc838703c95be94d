' Shows three random words from a fixed list of twelve when the form loads. On submit, it checks
' whether a text file named after the entered user name holds all twelve words in one fixed order,
' and shows True or False. The file is looked up under the current directory and rejected if its
' resolved path leaves that directory. Errors during the check close the file and pass back to the
' click handler, which displays them. A shared default instance is created on demand.
Option Strict Off
Option Explicit On
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Form2
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Form2
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag tells the constructor it is running from here, so the new form
				' registers itself as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form2
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Form2)
			m_vb6FormDefInstance = Value
		End Set
	End Property

    Public Sub New()
        MyBase.New()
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
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
#End Region 
	Private Function Validate_Renamed(ByRef pstrWords() As String) As Boolean
		
		On Error GoTo err_validate
		
		Dim intFilesHandle As Short
		Dim intLoop As Integer
		Dim strInputLine As String
		Dim blnValidateError As Boolean
		Dim strBaseDir As String
		Dim strFilePath As String
		
		intFilesHandle = FreeFile
		
		strBaseDir = System.IO.Path.GetFullPath(System.IO.Directory.GetCurrentDirectory())
		' The trailing separator stops a sibling folder such as C:\AppX from passing the prefix
		' test against C:\App.
		If Not strBaseDir.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
			strBaseDir = strBaseDir & System.IO.Path.DirectorySeparatorChar
		End If
		strFilePath = System.IO.Path.GetFullPath(System.IO.Path.Combine(strBaseDir, username.Text & ".txt"))
		If Not strFilePath.StartsWith(strBaseDir, StringComparison.OrdinalIgnoreCase) Then
			' A user name resolving outside the base directory, for example through ..\ segments,
			' is reported like a missing file.
			Err.Raise(53)
		End If
		
		FileOpen(intFilesHandle, strFilePath, OpenMode.Input)
		
		For intLoop = 0 To UBound(pstrWords)
			' Input reads the next delimited field, and running out before the last word raises an
			' error.
			Input(intFilesHandle, strInputLine)
			If strInputLine <> pstrWords(intLoop) Then
				blnValidateError = True
				Exit For
			End If
		Next
		
		FileClose(intFilesHandle)
		
		Validate_Renamed = Not blnValidateError
		
		Exit Function
		
err_validate: 
		' The handle is closed before the error is raised again so it is not left open.
		FileClose(intFilesHandle)
		
		Err.Raise(Err.Number, Err.Source, Err.Description)
		
	End Function
	
	Private Sub cmd_submit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_submit.Click
		
		On Error GoTo err_submit
		
		Dim arrWords(11) As String
		
		arrWords(0) = "Blue"
		arrWords(1) = "Happy"
		arrWords(2) = "Night"
		arrWords(3) = "Sun"
		arrWords(4) = "Bad"
		arrWords(5) = "Good"
		arrWords(6) = "Green"
		arrWords(7) = "Day"
		arrWords(8) = "Short"
		arrWords(9) = "Red"
		arrWords(10) = "New"
		arrWords(11) = "Half"
		
		MsgBox(Validate_Renamed(arrWords))
		
		Exit Sub
		
err_submit: 
		' A missing or short file is reported here rather than ending the program.
		MsgBox(Err.Description)
		
	End Sub
	
	Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Label2.Text = RandomWord
		Label3.Text = RandomWord
		Label4.Text = RandomWord
		
	End Sub
	
	Private Function RandomWord() As String
		
		Dim arrWords(11) As String
		
		arrWords(0) = "Blue"
		arrWords(1) = "Happy"
		arrWords(2) = "Night"
		arrWords(3) = "Sun"
		arrWords(4) = "Bad"
		arrWords(5) = "Good"
		arrWords(6) = "Green"
		arrWords(7) = "Day"
		arrWords(8) = "Short"
		arrWords(9) = "Red"
		arrWords(10) = "New"
		arrWords(11) = "Half"
		
		Dim value As Integer
		
		Randomize()
		' The conversion to Integer rounds, so indexes 0 and 11 get half the others' odds; for
		' example 0.97 * 11 = 10.67 gives 11, Half.
		value = Rnd() * 11
		RandomWord = arrWords(value)
		
	End Function
End Class
