' The start, 关闭, 改进 and 原作 jobs.
Public Class StartTests

	' Runs the program through its own start, calling whenLoaded with frmMain once its Load has run.
	Private Shared Sub RunProgram(ByVal whenLoaded As Action(Of frmMain))
		' Make points STUBS_ROOT at a new folder before Main starts, so the form's Load reads the
		' made-up machine's files.
		MadeUpMachine.Make()
		Dim done As Boolean = False
		' Idle fires whenever the message loop empties, many times over, so done keeps whenLoaded
		' to one call; an enabled tmrUpdate marks Load as finished.
		Dim onIdle As EventHandler = Sub(sender, e)
			Dim form As frmMain = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault()
			If done OrElse form Is Nothing OrElse Not form.tmrUpdate.Enabled Then Return
			done = True
			whenLoaded(form)
		End Sub
		AddHandler Application.Idle, onIdle
		Try
			' Main runs the message loop and returns only once the program ends, so whenLoaded
			' must end it, as both tests do.
			Global.solralio.My.MyApplication.Main(New String() {})
		Finally
			' Application.Idle is shared, so a handler left behind would fire in later tests.
			RemoveHandler Application.Idle, onIdle
		End Try
		' Fails if the program ended before its window finished loading.
		Assert.True(done)
	End Sub

	<Fact>
	Public Sub StartShowsFrmMainWithItsTitle()
		Dim title As String = Nothing
		RunProgram(Sub(form)
			title = form.Text
			form.Close()
		End Sub)
		Assert.Equal("内存性能状态指示器 2.0", title)
	End Sub

	<Fact>
	Public Sub CloseButtonClosesTheWindowAndEndsTheProgram()
		Dim shown As frmMain = Nothing
		RunProgram(Sub(form)
			shown = form
			form.cmdExit.PerformClick()
		End Sub)
		' Main has returned, so the program has ended with its window.
		Assert.True(shown.IsDisposed)
	End Sub

	' Clicks the button, and 确定 in the dialog that it opens, returning the dialog's labels.
	Private Shared Function ClickAndConfirm(Of T As Form)(ByVal form As frmMain, ByVal button As Button) As String()
		Dim texts As String() = Nothing
		Dim shown As T = Nothing
		' The dialog's modal loop raises Idle while PerformClick waits, so this reads the labels
		' and presses the accept button from inside that loop.
		Dim onIdle As EventHandler = Sub(sender, e)
			Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
			If texts IsNot Nothing OrElse dialog Is Nothing OrElse Not dialog.Visible Then Return
			shown = dialog
			Assert.True(dialog.Modal)
			texts = dialog.Controls.OfType(Of Label)().Select(Function(l) l.Text).ToArray()
			DirectCast(dialog.AcceptButton, Button).PerformClick()
		End Sub
		AddHandler Application.Idle, onIdle
		Try
			button.PerformClick()
		Finally
			RemoveHandler Application.Idle, onIdle
		End Try
		' PerformClick returns only after the dialog has closed.
		Assert.Equal(DialogResult.OK, shown.DialogResult)
		Assert.False(shown.Visible)
		Assert.True(form.Visible)
		Return texts
	End Function

	<Fact>
	Public Sub UpdateButtonShowsAboutThisEdition()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			Assert.Equal({"内存性能状态指示器 2.0", "改进: 星辰网络"}, ClickAndConfirm(Of frmAboutUpdate)(form, form.cmdAboutUpdate))
		Finally
			form.Dispose()
		End Try
	End Sub

	<Fact>
	Public Sub OriginalButtonShowsTheOriginalsAddress()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			Assert.Contains("原作地址: http://www.sample.example", ClickAndConfirm(Of frmAboutOriginal)(form, form.cmdAboutOriginal))
		Finally
			form.Dispose()
		End Try
	End Sub
End Class
