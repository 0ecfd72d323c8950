Option Strict Off
Option Explicit On
Public Class ExitButtonsTests
	<Fact> Public Sub MainShowsTheThreeColumnsOfExitButtons()
		Dim program As New Thread(AddressOf ExitButtons.Main)
		' Windows Forms needs a single-threaded apartment thread to run the form's message loop.
		program.SetApartmentState(ApartmentState.STA)
		program.Start()
		Dim window As ExitButtons = Nothing
		Dim waited As Integer
		' Polls every 100 ms for up to 10 seconds until the form shows up in OpenForms.
		Do While window Is Nothing AndAlso waited < 10000
			Thread.Sleep(100)
			waited += 100
			window = Application.OpenForms.OfType(Of ExitButtons).FirstOrDefault()
		Loop
		Assert.NotNull(window)
		Dim columns As String() = Nothing
		' Invoke runs the inspection and Close on the thread that owns the form's controls.
		window.Invoke(New MethodInvoker(Sub()
			' A button belongs to a label's column when its Left is within 50 pixels of the
			' label's, and buttons are listed from top to bottom.
			columns = (From label In window.Controls.OfType(Of Label)() Order By label.Left
				Select label.Text & ": " & String.Join(" ", From button In window.Controls.OfType(Of Button)()
					Where Math.Abs(button.Left - label.Left) < 50 Order By button.Top Select button.Text)).ToArray()
			window.Close()
		End Sub))
		Assert.Equal("Exit Buttons -- U. I. Only", window.Text)
		Assert.Equal({"English: Quit Stop Exit", "Spanish: Pare Alto Basta", "Others: Batente Anschlag Arresto"}, columns)
		' The program thread must finish within 10 seconds after the form closes.
		Assert.True(program.Join(10000))
	End Sub

	<Fact> Public Sub DefInstanceIsTheFirstOpenOrSetForm()
		' Clearing DefInstance lets the first constructed form register itself.
		ExitButtons.DefInstance = Nothing
		Dim first As New ExitButtons
		Dim second As New ExitButtons
		Assert.Same(first, ExitButtons.DefInstance)
		first.Dispose()
		' Once the registered form is disposed, reading DefInstance is expected to supply a new,
		' undisposed form.
		Dim fresh As ExitButtons = ExitButtons.DefInstance
		Assert.NotSame(first, fresh)
		Assert.False(fresh.IsDisposed)
		Assert.Same(fresh, ExitButtons.DefInstance)
		ExitButtons.DefInstance = second
		Assert.Same(second, ExitButtons.DefInstance)
		fresh.Dispose()
		second.Dispose()
	End Sub

	<Fact> Public Sub QuitClosesTheForm()
		Dim shown As ExitButtons = ExitButtons.DefInstance
		shown.Show()
		' Clicking Command5 is expected to dispose the shown form while DefInstance still yields a
		' live one.
		shown.Command5.PerformClick()
		Assert.True(shown.IsDisposed)
		Assert.False(ExitButtons.DefInstance.IsDisposed)
	End Sub
End Class
