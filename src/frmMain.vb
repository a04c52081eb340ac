' A Windows form that shows physical memory, page file and processor figures, then refreshes the
' memory and load meters on a timer. On load it fills a memory structure through the kernel32
' GlobalMemoryStatusEx call and reads processor properties once through a WMI Win32_Processor
' query into string fields. It writes those fields to labels and then enables the timer. Each tick
' repeats the memory read, sizes the meter bars from the percentage fields that GetMemoryInfo
' leaves behind, and queries per-processor load again. FormatBytes and FormatHertz turn raw counts
' into unit strings for every display.
Imports System.Management
Imports System.Runtime.InteropServices

Partial Friend Class frmMain

	''' <summary>
	''' Field order and sizes must match the native structure, because the call writes into it by
	''' layout.
	''' </summary>
	<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
	Private Structure MEMORYSTATUSEX
		Public dwLength As Integer
		Public dwMemoryLoad As Integer
		Public ullTotalPhys As ULong
		Public ullAvailPhys As ULong
		Public ullTotalPageFile As ULong
		Public ullAvailPageFile As ULong
		Public ullTotalVirtual As ULong
		Public ullAvailVirtual As ULong
		Public ullAvailExtendedVirtual As ULong
	End Structure

	''' <summary>
	''' The structure is passed ByRef and filled in place; being declared as a Sub, the call's
	''' return value is never read.
	''' </summary>
	<DllImport("kernel32", SetLastError:=True, CharSet:=CharSet.Auto)> _
	Private Shared Sub GlobalMemoryStatusEx( _
		ByRef lpBuffer As MEMORYSTATUSEX _
	)
	End Sub


	''' <summary>
	''' One buffer is reused on every refresh; GetMemoryInfo resets its length before each call.
	''' </summary>
	Private memoryInfo As MEMORYSTATUSEX
	Private mullTotalRAM As ULong
	Private mullAvailRAM As ULong
	Private mullTotalPage As ULong
	Private mullAvailPage As ULong

	Private mintLastPcent As Integer
	''' <summary>
	''' These percentages run from 0 to 100; GetMemoryInfo sets them and the timer tick reads them
	''' to size the meters.
	''' </summary>
	Private mintPercentFree As Integer
	Private mintPercentUsedPage As Integer
	Private mintPercentUsed As Integer

	Private mvarCPUAddressWidth As String
	Private mvarCPUDescription As String
	Private mvarCPUFSBSpeed As String
	Private mvarCPUL2CacheSize As String
	Private mvarCPUL2CacheSpeed As String
	Private mvarCPULoadPercentage() As Integer
	Private mvarCPUManufacturer As String
	Private mvarCPUName As String
	Private mvarCPUNumberOfCPUs As Integer
	Private mvarCPUSocket As String
	Private mvarCPUSpeed As String

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	''' <summary>
	''' GetMemoryInfo and GetCPUInfo must run before DisplayCPUInfo reads their fields, and the
	''' timer starts last so its first tick finds them set; version 2.3 gives a title ending in
	''' "2.3".
	''' </summary>
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title & " " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString
		
		' Processes pending messages so the form can paint before the slower queries run.
		System.Windows.Forms.Application.DoEvents()
		
		GetMemoryInfo()
		GetCPUInfo()
		DisplayCPUInfo()
		tmrUpdate.Enabled = True
	End Sub
	
	''' <summary>
	''' After a failed processor query every field is an empty string, so the labels show only their
	''' prefixes.
	''' </summary>
	Private Sub DisplayCPUInfo()
		lblNumCpu.Text = "CPU总数: " & CStr(GetCPUNumberOfCPUs())
		lblManfacturer.Text = "Mfg: " & mvarCPUManufacturer
		lblDescription.Text = mvarCPUDescription
		lblName.Text = mvarCPUName
		lblCpuSpeed.Text = "频率: " & mvarCPUSpeed
		lblFsbSpeed.Text = "FSB: " & mvarCPUFSBSpeed
		lblL2CacheSize.Text = "L2 缓存: " & mvarCPUL2CacheSize
		lblL2CacheSpeed.Text = "L2 缓存: " & mvarCPUL2CacheSpeed
		lblSocket.Text = mvarCPUSocket
	End Sub
	
	Private Sub GetMemoryInfo()
        System.Windows.Forms.Application.DoEvents()

		' The native call reads dwLength to know the structure size, so it is set before each
		' call.
		memoryInfo.dwLength = Marshal.SizeOf(memoryInfo)
		GlobalMemoryStatusEx(memoryInfo)

		mullTotalRAM = memoryInfo.ullTotalPhys
		mullAvailRAM = memoryInfo.ullAvailPhys
		mullTotalPage = memoryInfo.ullTotalPageFile
		mullAvailPage = memoryInfo.ullAvailPageFile

		' For example, 8 GB total with 2 GB available gives 25 percent free.
		mintPercentFree = CInt(System.Math.Round(CDbl(mullAvailRAM) / CDbl(mullTotalRAM) * 100#))
		' With a 16 GB page total and 12 GB available, 4 of 16 GB are used, giving 25 percent.
		mintPercentUsedPage = CInt(System.Math.Round(CDbl(mullTotalPage - mullAvailPage) / CDbl(mullTotalPage) * 100#))

		' Used is derived from the rounded free value, so the two always add up to 100.
		mintPercentUsed = 100 - mintPercentFree
		mintLastPcent = mintPercentFree

		txtTotal.Text = FormatBytes(mullTotalRAM)
		txtFree.Text = FormatBytes(mullAvailRAM)
		txtTotalPage.Text = FormatBytes(mullTotalPage)
		txtAvailPage.Text = FormatBytes(mullAvailPage)
		txtPercentFree.Text = CStr(mintPercentFree) & " %"
		txtPercentUsed.Text = CStr(mintPercentUsed) & " %"
		txtUsed.Text = FormatBytes(mullTotalRAM - mullAvailRAM)
		
		' The three ranges cover every integer; 25 percent free falls in 21 To 49.
		Select Case mintPercentFree
            Case Is <= 20
			txtStatus.Text = "匮乏"
            Case 21 To 49
			txtStatus.Text = "一般"
            Case Is >= 50
			txtStatus.Text = "很好"
		End Select
		
		' The same three texts appear in reverse order, because here the value is the used share
		' and a high value is the poor case.
		Select Case mintPercentUsedPage
            Case Is <= 20
			txtPageStatus.Text = "很好"
            Case 21 To 49
			txtPageStatus.Text = "一般"
            Case Is >= 50
			txtPageStatus.Text = "匮乏"
		End Select
	End Sub
	
	Private Sub cmdAboutUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAboutUpdate.Click
		frmAboutUpdate.ShowDialog()
	End Sub
	
	Private Sub cmdAboutOriginal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAboutOriginal.Click
		frmAboutOriginal.ShowDialog()
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		Me.Close()
	End Sub
	
	Private Sub tmrUpdate_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrUpdate.Tick
		GetMemoryInfo()
        System.Windows.Forms.Application.DoEvents()
		' Each bar is 185 pixels at most and its height is the complementary share; 75 percent
		' used gives CInt(25 / 100 * 185) = 46.
		mtrUsedRam.Height = CInt((100 - mintPercentUsed) / 100# * 185#)
		lblUsedRam.Text = " " & CStr(mintPercentUsed) & "%"
		mtrFreeRam.Height = CInt((100 - mintPercentFree) / 100# * 185#)
		lblFreeRam.Text = " " & CStr(mintPercentFree) & "%"
		mtrUsedPage.Height = CInt((100 - mintPercentUsedPage) / 100# * 185#)
		lblUsedPage.Text = " " & CStr(mintPercentUsedPage) & "%"
		If GetCPUNumberOfCPUs() >= 1 Then
			' Only the first processor's load is shown on the meter. When the query gives no
			' processor, the meter keeps its last reading.
			Dim loads() As Integer = GetCPULoadPercentage()
			If Not loads Is Nothing Then
				Dim load As Integer = loads(0)
				lblSpeed.Text = " " & CStr(load) & "%"
				mtrSpeed.Height = CInt((100 - load) / 100# * 185#)
			End If
		End If
        System.Windows.Forms.Application.DoEvents()
	End Sub
	
	''' <summary>
	''' Each processor entry overwrites the same fields, so the last entry returned is the one
	''' displayed.
	''' </summary>
	Private Sub GetCPUInfo()
		Dim Searcher As ManagementObjectSearcher = Nothing
		Dim Query As SelectQuery
		Dim Info As ManagementObject
		Dim Items As ManagementObjectCollection = Nothing
		
		Try
			Query = New SelectQuery("Win32_Processor")
			Searcher = New ManagementObjectSearcher(Query)
			
			Items = Searcher.Get()
			For Each Info In Items
				System.Windows.Forms.Application.DoEvents()
				
				mvarCPUAddressWidth = CStr(Info.Item("AddressWidth")) & " bit"
				mvarCPUDescription = CStr(Info.Item("Description"))
				mvarCPUFSBSpeed = CStr(Info.Item("ExtClock")) & " MHz"
				' L2CacheSize is treated as kilobytes; 256 becomes 262144 bytes and displays as
				' "256 KB".
				mvarCPUL2CacheSize = FormatBytes(CULng(CDbl(Info("L2CacheSize")) * 1024#))
				mvarCPUL2CacheSpeed = FormatHertz(CDbl(Info.Item("L2CacheSpeed")) * 1000000#)
				mvarCPUManufacturer = CStr(Info.Item("Manufacturer"))
				mvarCPUName = CStr(Info.Item("Name"))
				mvarCPUSocket = CStr(Info.Item("SocketDesignation"))
				' The clock is treated as MHz; 2400 becomes 2.4E9 Hz and displays as "2.40 GHz".
				mvarCPUSpeed = FormatHertz(CDbl(Info.Item("CurrentClockSpeed")) * 1000000#)
				
			Next Info
		Catch
			mvarCPUAddressWidth = ""
			mvarCPUDescription = ""
			mvarCPUFSBSpeed = ""
			mvarCPUL2CacheSize = ""
			mvarCPUL2CacheSpeed = ""
			mvarCPUManufacturer = ""
			mvarCPUName = ""
			mvarCPUSocket = ""
			mvarCPUSpeed = ""
		Finally
			If Not Items Is Nothing Then Items.Dispose()
			If Not Searcher Is Nothing Then Searcher.Dispose()
		End Try
		
	End Sub
	
	''' <summary>
	''' The array grows by one slot per processor entry; with no entries, or on any exception, the
	''' result is Nothing.
	''' </summary>
	Private Function GetCPULoadPercentage() As Integer()
		Dim i As Integer
		Dim Searcher As ManagementObjectSearcher = Nothing
		Dim Query As SelectQuery
		Dim Info As ManagementObject
		Dim Items As ManagementObjectCollection = Nothing
		Dim res() As Integer
		
		Try
			Query = New SelectQuery("Win32_Processor")
			Searcher = New ManagementObjectSearcher(Query)
			res = Nothing
			Items = Searcher.Get()
			For Each Info In Items
                System.Windows.Forms.Application.DoEvents()
                ReDim Preserve res(i)
                res(i) = CInt(Info.Item("LoadPercentage"))
                i = i + 1
			Next Info
			Return res
		Catch
			Return Nothing
		Finally
			If Not Items Is Nothing Then Items.Dispose()
			If Not Searcher Is Nothing Then Searcher.Dispose()
		End Try
	End Function
	
	''' <summary>
	''' Counts logical processors from the runtime rather than from WMI, so it need not equal the
	''' number of load entries.
	''' </summary>
	Private Function GetCPUNumberOfCPUs() As Integer
		Try
			Return System.Environment.ProcessorCount
		Catch 
			Return 0
		End Try
	End Function
	
	Private Function FormatBytes(ByVal ullBytes As ULong) As String
		Dim l_res As Double
		
		Try
			Select Case ullBytes
				' Using the value itself as the upper bound makes this range open-ended;
				' 3221225472 bytes gives "3.00 GB".
				Case 1073741824 To ullBytes
					l_res = ullBytes / (1024# * 1024# * 1024#)
					Return FormatNumber(l_res, 2) & " GB"
				Case 1048576 To 1073741823
					l_res = ullBytes / (1024# * 1024#)
					Return FormatNumber(l_res, 0) & " MB"
				' Kilobytes and megabytes are rounded to whole numbers; 5000 bytes gives 4.88,
				' shown as "5 KB".
				Case 1024 To 1048575
					l_res = ullBytes / 1024#
					Return FormatNumber(l_res, 0) & " KB"
				Case 0 To 1023
					l_res = ullBytes
					Return FormatNumber(l_res, 0) & " bytes"
				Case Else
					Return ""
			End Select
		Catch 
			Return ""
		End Try
	End Function
	
	
	Private Function FormatHertz(ByVal dblHertz As Double) As String
		Dim l_res As Double
		
		Try
			' Negative input matches no range and returns an empty string.
			Select Case dblHertz
				' As in FormatBytes, this range is open-ended upward; 1.5E9 gives "1.50 GHz".
				Case 1000000000 To dblHertz
					l_res = dblHertz / (1000# * 1000# * 1000#)
					Return FormatNumber(l_res, 2) & " GHz"
				Case 1000000 To 999999999
					l_res = dblHertz / (1000# * 1000#)
					Return FormatNumber(l_res, 2) & " MHz"
				Case 1000 To 999999
					l_res = dblHertz / (1000#)
					Return FormatNumber(l_res, 2) & " KHz"
				Case 0 To 999
					l_res = dblHertz
					Return FormatNumber(l_res, 0) & " Hz"
				Case Else
					Return ""
			End Select
		Catch 
			Return ""
		End Try
	End Function
End Class
