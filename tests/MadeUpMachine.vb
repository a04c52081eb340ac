<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A made-up machine for the stand-ins: Linux's files under a new folder that STUBS_ROOT names.
Friend Module MadeUpMachine
	Friend Const Name As String = "Made-up Processor 9000"

	Friend Sub Make()
		Environment.SetEnvironmentVariable("STUBS_ROOT", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
		' 8 GiB of memory with 3 GiB available, and 2 GiB of swap with 1 GiB free.
		WriteMemory(8388608, 3145728, 2097152, 1048576)
		Write("proc/cpuinfo", "processor	: 0" & vbLf & "vendor_id	: GenuineIntel" & vbLf & "cpu family	: 6" & vbLf & "model		: 167" & vbLf &
			"model name	: " & Name & vbLf & "stepping	: 8" & vbLf & "cpu MHz		: 2000.000" & vbLf & "physical id	: 0" & vbLf)
		Write("proc/stat", "cpu  100 0 100 800 0 0 0 0 0 0" & vbLf & "cpu0 100 0 100 800 0 0 0 0 0 0" & vbLf & "intr 0" & vbLf)
		Write("sys/devices/system/cpu/cpu0/cache/index2/level", "2" & vbLf)
		Write("sys/devices/system/cpu/cpu0/cache/index2/size", "2048K" & vbLf)
	End Sub

	Friend Sub WriteMemory(ByVal totalKB As Long, ByVal availableKB As Long, ByVal swapTotalKB As Long, ByVal swapFreeKB As Long)
		Write("proc/meminfo", "MemTotal:       " & totalKB & " kB" & vbLf & "MemFree:        0 kB" & vbLf & "MemAvailable:   " & availableKB & " kB" & vbLf &
			"SwapTotal:      " & swapTotalKB & " kB" & vbLf & "SwapFree:       " & swapFreeKB & " kB" & vbLf)
	End Sub

	Friend Sub Write(ByVal name As String, ByVal text As String)
		Dim file As String = Path.Combine(Environment.GetEnvironmentVariable("STUBS_ROOT"), name)
		Directory.CreateDirectory(Path.GetDirectoryName(file))
		System.IO.File.WriteAllText(file, text)
	End Sub

	' frmMain shown, so that its Load has run.
	Friend Function ShowMain() As frmMain
		Make()
		Dim form As New frmMain
		form.Show()
		Return form
	End Function

	Friend Function CallPrivate(ByVal form As Object, ByVal method As String, ByVal ParamArray args() As Object) As Object
		Return form.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
	End Function

	' Runs the window messages, as the program's message loop does, until the condition holds.
	Friend Sub RunUntil(ByVal condition As Func(Of Boolean))
		Dim deadline As Date = Date.Now.AddSeconds(10)
		Do Until condition() OrElse Date.Now > deadline
			Application.DoEvents()
			Threading.Thread.Sleep(10)
		Loop
	End Sub
End Module
