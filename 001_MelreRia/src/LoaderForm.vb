Public Class LoaderForm
	Private progressBar As ProgressBar
	Private animationTimer As Timer
	Private isAnimating As Boolean
	''' <summary>
	''' Polled on each 50 ms tick; setting True closes the form at the next tick.
	''' </summary>
	Public Property CloseForm As Boolean = False
	Public Sub New()
		InitializeComponents()
		StartAnimation()

	End Sub

	Private Sub InitializeComponents()
		Me.FormBorderStyle = FormBorderStyle.None
		Me.StartPosition = FormStartPosition.CenterScreen
		Me.Size = New Size(300, 100)
		Me.BackColor = Color.Black
		Me.TransparencyKey = Color.Black

		progressBar = New ProgressBar()
		' Set progress bar width to match form width
		progressBar.Width = Me.Width - 40
		' Center progress bar vertically
		progressBar.Location = New Point(20, (Me.Height - progressBar.Height) \ 2)
		progressBar.BackColor = Color.White
		Me.Controls.Add(progressBar)

		animationTimer = New Timer()
		animationTimer.Interval = 50
		AddHandler animationTimer.Tick, AddressOf AnimateProgressBar
	End Sub

	Private Sub StartAnimation()
		isAnimating = True
		animationTimer.Start()
	End Sub

	''' <summary>
	''' Steps by 10 and wraps to 0 after Maximum, e.g. with the default Maximum 100, (100 + 10) Mod
	''' 110 = 0.
	''' </summary>
	Private Sub AnimateProgressBar(ByVal sender As Object, ByVal e As EventArgs)
		If isAnimating AndAlso Me.CloseForm = False Then
			' Change the progress value to create animation effect
			progressBar.Value = (progressBar.Value + 10) Mod (progressBar.Maximum + 10)
		Else
			' If the animation is not active or a form should be closed, close the loader form; one
			' that was never shown (MDIParent1.ShowLoaderForm) only stops its timer
			If IsHandleCreated Then Me.Invoke(Sub() Me.Close()) Else animationTimer.Stop()
		End If
	End Sub

	''' <summary>
	''' Stops ticks from running against the closed form.
	''' </summary>
	Protected Overrides Sub OnClosed(ByVal e As EventArgs)
		isAnimating = False
		animationTimer.Stop()
		MyBase.OnClosed(e)
	End Sub

	Private Sub CheckForClose(ByVal sender As Object, ByVal e As EventArgs)
		' If this method was called when the timer fired, check if we should close the form
		If Me.CloseForm Then
			' Stop the timer
			CType(sender, Timer).Stop()

			' Close the form
			Me.Close()
		End If
	End Sub

End Class
