' The processor-panel and meters jobs, through the WMI stand-in, and the rules that they rest on.
Public Class ProcessorTests

	<Fact>
	Public Sub LoadShowsTheProcessor()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			Assert.Equal({MadeUpMachine.Name, "Mfg: GenuineIntel", "Intel64 Family 6 Model 167 Stepping 8", "频率: 2.00 GHz", "L2 缓存: 2 MB"},
				{form.lblName.Text, form.lblManfacturer.Text, form.lblDescription.Text, form.lblCpuSpeed.Text, form.lblL2CacheSize.Text})
		Finally
			form.Dispose()
		End Try
	End Sub

	<Fact>
	Public Sub TickSetsTheFourMeters()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			' Since the Load's query, 1000 more of the processor's time, 400 of it busy: 40 %.
			MadeUpMachine.Write("proc/stat", "cpu0 400 0 200 1300 100 0 0 0 0 0" & vbLf)
			Dim ticked As Boolean = False
			AddHandler form.tmrUpdate.Tick, Sub() ticked = True
			MadeUpMachine.RunUntil(Function() ticked)
			Assert.True(ticked)
			' 62 % used, 38 % free and 60 % of the page file used, as in the memory test; each
			' meter's cover is (100 - %) / 100 * 185 high.
			Assert.Equal({70, 115, 74, 111}, {form.mtrUsedRam.Height, form.mtrFreeRam.Height, form.mtrUsedPage.Height, form.mtrSpeed.Height})
			Assert.Equal({" 62%", " 38%", " 60%", " 40%"}, {form.lblUsedRam.Text, form.lblFreeRam.Text, form.lblUsedPage.Text, form.lblSpeed.Text})
		Finally
			form.Dispose()
		End Try
	End Sub

	<Fact>
	Public Sub TickWithNoProcessorFromTheQueryKeepsTheLastLoad()
		Dim form As frmMain = MadeUpMachine.ShowMain()
		Try
			Dim load As String = form.lblSpeed.Text
			MadeUpMachine.Write("proc/cpuinfo", "")
			MadeUpMachine.WriteMemory(8388608, 4194304, 2097152, 1048576)
			Dim ticked As Boolean = False
			AddHandler form.tmrUpdate.Tick, Sub() ticked = True
			MadeUpMachine.RunUntil(Function() ticked)
			' The memory meters move on; the processor's meter keeps its reading.
			Assert.Equal({" 50%", load}, {form.lblUsedRam.Text, form.lblSpeed.Text})
		Finally
			form.Dispose()
		End Try
	End Sub

	<Fact>
	Public Sub FormatHertzChangesUnitAtEachEdge()
		Dim form As New frmMain
		Try
			Dim edges() As Double = {999, 1000, 999999, 1000000, 999999999, 1000000000}
			Assert.Equal({"999 Hz", "1.00 KHz", "1,000.00 KHz", "1.00 MHz", "1,000.00 MHz", "1.00 GHz"},
				edges.Select(Function(h) CStr(MadeUpMachine.CallPrivate(form, "FormatHertz", h))).ToArray())
		Finally
			form.Dispose()
		End Try
	End Sub
End Class
