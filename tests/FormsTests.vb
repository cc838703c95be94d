Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works in a fresh working folder, where the forms read and write <username>.txt.
Public MustInherit Class WorkingFolderTest
	Implements System.IDisposable

	''' <summary>
	''' A random temp folder gets a "work" subfolder, so a path built with ".." from Folder still
	''' lands inside the random folder that Dispose deletes.
	''' </summary>
	Protected ReadOnly Folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName(), "work")
	''' <summary>
	''' Field initializers run before the constructor body, so this keeps the directory from before
	''' the switch into Folder.
	''' </summary>
	Private ReadOnly m_previous As String = System.Environment.CurrentDirectory

	''' <summary>
	''' Order matters: index n is shown by Form1 as question n+1, e.g. index 0 gives "1. Blue", and
	''' the Submit test gets "True" from a file written in this order.
	''' </summary>
	Protected Shared ReadOnly PromptWords() As String = {"Blue", "Happy", "Night", "Sun", "Bad", "Good", "Green", "Day", "Short", "Red", "New", "Half"}

	Protected Sub New()
		System.IO.Directory.CreateDirectory(Folder)
		System.Environment.CurrentDirectory = Folder
	End Sub

	''' <summary>
	''' The old directory is restored first, so Folder is no longer the current directory when it is
	''' deleted.
	''' </summary>
	Public Sub Dispose() Implements System.IDisposable.Dispose
		System.Environment.CurrentDirectory = m_previous
		' Deleting the random parent also removes any file written beside "work", such as
		' outside.txt.
		System.IO.Directory.Delete(System.IO.Path.GetDirectoryName(Folder), True)
	End Sub
End Class

Public Class Form1Tests
	Inherits WorkingFolderTest

	<Fact>
	Public Sub StartShowsTheTwelvePromptsWithAnswerBoxes()
		' Form1 must be the type that declares the program's entry point.
		Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
		Using form As New Form1()
			form.Show()
			Assert.Equal("Associative Questions", form.Frame1.Text)
			For n As Short = 0 To 11
				Assert.Equal((n + 1) & ". " & PromptWords(n), form.question(n).Text)
				Assert.True(form.Answer(n).Visible)
			Next
			Assert.Equal("Submit", form.cmdsubmit.Text)
			Assert.Equal("Next", form.cmdnext.Text)
		End Using
	End Sub

	<Fact>
	Public Sub SubmitReplacesTheUsersFileWithOneAnswerALine()
		' The file starts with twenty empty lines, so finding exactly twelve afterwards shows it
		' was replaced, not appended to or partly overwritten.
		System.IO.File.WriteAllLines("ann.txt", New String(19) {})
		Using form As New Form1()
			form.Show()
			form.username.Text = "ann"
			For n As Integer = 0 To 11
				' The answer boxes are found by their control names inside Frame1 rather than
				' through the control array.
				form.Frame1.Controls("_Answer_" & n).Text = "answer " & n
			Next
			form.cmdsubmit.PerformClick()
		End Using
		Dim lines() As String = System.IO.File.ReadAllLines("ann.txt")
		Assert.Equal(12, lines.Length)
		For n As Integer = 0 To 11
			Assert.Equal("answer " & n, lines(n))
		Next
	End Sub

	<Fact>
	Public Sub NextShowsTheDefaultForm2AndANewOneOnceItIsClosed()
		Using form As New Form1()
			form.Show()
			form.cmdnext.PerformClick()
			Dim first As Form2 = Form2.DefInstance
			Assert.True(first.Visible)
			form.cmdnext.PerformClick()
			' A second click while the form is still open reuses the same instance.
			Assert.Same(first, Form2.DefInstance)
			first.Close()
			form.cmdnext.PerformClick()
			Assert.NotSame(first, Form2.DefInstance)
			Assert.True(Form2.DefInstance.Visible)
			' Closed here so no Form2 stays open into later tests.
			Form2.DefInstance.Close()
		End Using
	End Sub
End Class

Public Class Form2Tests
	Inherits WorkingFolderTest

	' Clicks Submit and closes the message box it opens, returning the box's text.
	Private Shared Function SubmitAndReadMessage(ByVal form As Form2) As String
		Dim message As String = Nothing
		' PerformClick does not return while the modal message box is up, so this timer ticks
		' inside that box's message loop, then reads and closes the box after about 50 ms.
		Using closer As New System.Windows.Forms.Timer()
			closer.Interval = 50
			AddHandler closer.Tick, Sub()
				For Each box As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
					' Mono's message box keeps its text in this field.
					Dim field As System.Reflection.FieldInfo = box.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
					' Open forms without that field, such as the Form2 under test, are skipped.
					If field IsNot Nothing Then
						message = CStr(field.GetValue(box))
						box.Close()
						Exit For
					End If
				Next
			End Sub
			closer.Start()
			form.cmd_submit.PerformClick()
		End Using
		' This stays Nothing if Submit opened no box.
		Return message
	End Function

	Private Shared Function Shown(ByVal username As String) As Form2
		Dim form As New Form2()
		form.Show()
		form.username.Text = username
		Return form
	End Function

	<Fact>
	Public Sub OpeningShowsThreePromptWords()
		Using form As Form2 = Shown("")
			Assert.Contains(form.Label2.Text, PromptWords)
			Assert.Contains(form.Label3.Text, PromptWords)
			Assert.Contains(form.Label4.Text, PromptWords)
		End Using
	End Sub

	<Fact>
	Public Sub SubmitSaysTrueOnlyForThePromptWordsInOrder()
		System.IO.File.WriteAllLines("bob.txt", PromptWords)
		' Reversed, the file starts with "Half" instead of "Blue", so the in-order check must
		' fail.
		System.IO.File.WriteAllLines("eve.txt", PromptWords.Reverse())
		Using form As Form2 = Shown("bob")
			Assert.Equal("True", SubmitAndReadMessage(form))
			form.username.Text = "eve"
			Assert.Equal("False", SubmitAndReadMessage(form))
		End Using
	End Sub

	<Fact>
	Public Sub SubmitReportsError53ForAMissingFileOrOneOutsideTheWorkingFolder()
		System.IO.File.WriteAllLines(System.IO.Path.Combine(Folder, "..", "outside.txt"), PromptWords)
		Using form As Form2 = Shown("nobody")
			Assert.Equal("Could not find file """ & System.IO.Path.Combine(Folder, "nobody.txt") & """", SubmitAndReadMessage(form))
			' This file exists one level up, yet the form still reports it as not found.
			form.username.Text = "../outside"
			Assert.Equal("File not found.", SubmitAndReadMessage(form))
		End Using
	End Sub

	<Fact>
	Public Sub SubmitReportsTheReadErrorOfAShortFileWithTheFileClosed()
		' The file has eleven lines, one short of the twelve prompt words.
		System.IO.File.WriteAllLines("amy.txt", PromptWords.Take(11))
		Using form As Form2 = Shown("amy")
			Assert.Equal("Input past end of file.", SubmitAndReadMessage(form))
		End Using
		' Form1 writes through file number 1, which a file left open by the check would still hold.
		Using form As New Form1()
			form.Show()
			form.username.Text = "amy"
			form.cmdsubmit.PerformClick()
		End Using
		' Twelve lines means Form1 could open and rewrite the file after the failed check.
		Assert.Equal(12, System.IO.File.ReadAllLines("amy.txt").Length)
	End Sub
End Class
