' The memory-figures job, through the kernel32 stand-in, and the rules that it rests on.
Public Class MemoryTests

	<Fact>
	Public Sub LoadFillsTheMemoryFigures()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			Assert.Equal({"8.00 GB", "3.00 GB", "5.00 GB", "38 %", "62 %", "一般", "10.00 GB", "4.00 GB", "匮乏"},
				{form.txtTotal.Text, form.txtFree.Text, form.txtUsed.Text, form.txtPercentFree.Text, form.txtPercentUsed.Text,
				form.txtStatus.Text, form.txtTotalPage.Text, form.txtAvailPage.Text, form.txtPageStatus.Text})
		Finally
			form.Dispose()
		End Try
	End Sub

	<Fact>
	Public Sub RatingsChangeAtTheirEdges()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			' 1000 kB of memory and 1000 kB of swap: available, free swap, % free and % of the page
			' file used, and the two ratings.
			Dim cases(,) As Object = {
				{200, 1000, "20 %", "匮乏", "一般"}, {210, 1000, "21 %", "一般", "一般"},
				{490, 1000, "49 %", "一般", "一般"}, {500, 1000, "50 %", "很好", "一般"},
				{600, 1000, "60 %", "很好", "很好"}, {580, 1000, "58 %", "很好", "一般"},
				{520, 500, "52 %", "很好", "一般"}, {500, 500, "50 %", "很好", "匮乏"}}
			For i As Integer = 0 To cases.GetUpperBound(0)
				MadeUpMachine.WriteMemory(1000, cases(i, 0), 1000, cases(i, 1))
				MadeUpMachine.CallPrivate(form, "GetMemoryInfo")
				Assert.Equal({cases(i, 2), cases(i, 3), cases(i, 4)}, {form.txtPercentFree.Text, form.txtStatus.Text, form.txtPageStatus.Text})
			Next
		Finally
			form.Dispose()
		End Try
	End Sub

	<Fact>
	Public Sub FormatBytesChangesUnitAtEachEdge()
		Dim form As New frmMain
		Try
			Dim edges() As ULong = {1023, 1024, 1048575, 1048576, 1073741823, 1073741824}
			Assert.Equal({"1,023 bytes", "1 KB", "1,024 KB", "1 MB", "1,024 MB", "1.00 GB"},
				edges.Select(Function(b) CStr(MadeUpMachine.CallPrivate(form, "FormatBytes", b))).ToArray())
		Finally
			form.Dispose()
		End Try
	End Sub
End Class
