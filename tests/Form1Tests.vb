''' <summary>
''' Each test drives the real Form1 as a user would: shown, its buttons pressed, the log Text1 read.
''' The board stand-in is shared, so every test ends with the board closed.
''' </summary>
Public Class Form1Tests
	''' <summary>
	''' Shows the form first, since PerformClick raises no Click on a control that cannot be
	''' selected, and a hidden form's buttons cannot be.
	''' </summary>
	Private Shared Function ShownForm1() As Form1
		Dim form As New Form1
		form.Show()
		Return form
	End Function

	<Fact>
	Public Sub TheEntryPointStartsForm1()
		Dim started As Form = Nothing
		' Runs at idle while the entry point is running; the started check closes only the first
		' open form and ignores later idle events.
		Dim closeFirstForm As EventHandler = Sub(sender, e)
			If started Is Nothing Then
				started = Application.OpenForms(0)
				started.Close()
			End If
		End Sub
		AddHandler Application.Idle, closeFirstForm
		Try
			GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
		Finally
			' Removed in Finally so the handler cannot outlive this test, even if the entry point
			' throws.
			RemoveHandler Application.Idle, closeFirstForm
		End Try
		Assert.IsType(Of Form1)(started)
	End Sub

	<Fact>
	Public Sub GetCountLogsTheBoardsWithTheId()
		Dim form = ShownForm1()
		form.btnGetCount.PerformClick()
		Assert.Equal("Count = 1" & vbCrLf, form.Text1.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub OpenThenCloseLogBothResults()
		Dim form = ShownForm1()
		form.btnOpen.PerformClick()
		form.btnClose.PerformClick()
		Assert.Equal("Open = 1" & vbCrLf & "Close = 1" & vbCrLf, form.Text1.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub TransmitShowsTheTypedBytesComingBack()
		Dim form = ShownForm1()
		form.btnOpen.PerformClick()
		form.Byte0.Text = "7"
		form.Byte1.Text = "200"
		form.Byte2.Text = "33"
		form.btnTransmit.PerformClick()
		' The three typed bytes return in bDataIn(0) to (2); slots 3 and 4 stay 0.
		Assert.Equal("Transmit return = 1" & vbCrLf & "Transmit rxDataCnt = 3" & vbCrLf & "Transmit txDataCnt = 3" & vbCrLf &
			"Transmit bDataIn(0) = 7" & vbCrLf & "Transmit bDataIn(1) = 200" & vbCrLf & "Transmit bDataIn(2) = 33" & vbCrLf &
			"Transmit bDataIn(3) = 0" & vbCrLf & "Transmit bDataIn(4) = 0" & vbCrLf, form.Text1.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub TransmitWithATextThatIsNoByteThrowsAndLogsNothing()
		Dim form = ShownForm1()
		form.btnOpen.PerformClick()
		form.Byte1.Text = "abc"
		' "abc" fails conversion before any Transmit line is logged, so only the Open line
		' remains.
		Assert.Throws(Of InvalidCastException)(Sub() form.btnTransmit.PerformClick())
		Assert.Equal("Open = 1" & vbCrLf, form.Text1.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub ClosingTheWindowClosesTheBoard()
		Dim form = ShownForm1()
		form.btnOpen.PerformClick()
		' Closing the window with a board open must release it, so the next form's Close finds
		' nothing open and logs 0.
		form.Close()
		form = ShownForm1()
		form.btnClose.PerformClick()
		Assert.Equal("Close = 0" & vbCrLf, form.Text1.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub TransmitAndCloseWithNoBoardOpenReturnZero()
		Dim form = ShownForm1()
		form.btnTransmit.PerformClick()
		form.btnClose.PerformClick()
		' Only the start and end are checked; the lines between are not compared.
		Assert.StartsWith("Transmit return = 0" & vbCrLf & "Transmit rxDataCnt = 0" & vbCrLf & "Transmit txDataCnt = 0" & vbCrLf, form.Text1.Text)
		Assert.EndsWith("Close = 0" & vbCrLf, form.Text1.Text)
		form.Close()
	End Sub
End Class
