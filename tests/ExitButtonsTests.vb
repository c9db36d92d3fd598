' DefInstance is shared state and WinForms wants one thread at a time, so every test
' stays in this one class, which xunit runs sequentially.
Public Class ExitButtonsTests

	<Fact>
	Public Sub MainShowsTheWindowAndReturnsWhenAButtonClosesIt()
		' Clearing DefInstance first means the Idle handler reads the form that this run of Main
		' makes, not one left over from another test.
		ExitButtons.DefInstance = Nothing
		Dim shown As ExitButtons = Nothing
		Dim clickOnce As EventHandler = Sub(sender, e)
			' Idle fires again and again, so the handler removes itself first and the button is
			' clicked only once.
			RemoveHandler Application.Idle, clickOnce
			shown = ExitButtons.DefInstance
			shown.ExitButton.PerformClick()
		End Sub
		' Main runs its message loop on its own STA thread, because WinForms needs a
		' single-threaded apartment.
		Dim ui As New Threading.Thread(Sub()
			AddHandler Application.Idle, clickOnce
			ExitButtons.Main()
		End Sub)
		ui.SetApartmentState(Threading.ApartmentState.STA)
		ui.Start()
		' The timeout stops a message loop that never ends from blocking the whole test run.
		Dim returned = ui.Join(TimeSpan.FromSeconds(20))
		If Not returned Then ui.Abort()
		Assert.True(returned, "Main did not return after a button was clicked")
		Assert.Equal("Exit Buttons -- Clcik to Stop", shown.Text)
		Assert.True(shown.IsDisposed)
	End Sub

	<Fact>
	Public Sub EachOfTheNineButtonsClosesItsForm()
		For Each name In {"ArrestoButton", "AnschlagButton", "ExitButton", "QuitButton", "StopButton", "PareButton", "AltoButton", "BatenteButton", "BastaButton"}
			Dim form As New ExitButtons
			form.Show()
			DirectCast(form.Controls(name), Button).PerformClick()
			Assert.True(form.IsDisposed, name & " did not close its form")
		Next
	End Sub

	<Fact>
	Public Sub DefInstanceGivesTheAdoptedFormThenANewOneOnceItIsClosed()
		ExitButtons.DefInstance = Nothing
		Dim adopted As New ExitButtons
		' Constructing a form while DefInstance is empty makes that form the instance.
		Assert.Same(adopted, ExitButtons.DefInstance)
		adopted.Show()
		adopted.Close()
		' Close disposes the adopted form, so reading DefInstance now gives a new form that has
		' not been shown.
		Dim fresh = ExitButtons.DefInstance
		Assert.NotSame(adopted, fresh)
		Assert.False(fresh.IsDisposed)
		Assert.False(fresh.Visible)
	End Sub
End Class
