' Stand-in for WMI, the Windows service behind System.Management. It answers the one query
' that the program makes, Win32_Processor, from Linux's /proc and /sys files under the folder
' that the environment variable STUBS_ROOT names (default /).

Namespace System.Management

	Public Class ObjectQuery
		Friend ClassName As String
	End Class

	Public Class SelectQuery
		Inherits ObjectQuery

		Public Sub New(ByVal className As String)
			Me.ClassName = className
		End Sub
	End Class

	Public Class ManagementBaseObject
		Friend ReadOnly Properties As New Dictionary(Of String, Object)

		Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
			Get
				Return Properties(propertyName)
			End Get
		End Property
	End Class

	Public Class ManagementObject
		Inherits ManagementBaseObject
	End Class

	Public Class ManagementObjectCollection
		Implements IDisposable

		Private ReadOnly items As List(Of ManagementBaseObject)

		Friend Sub New(ByVal items As List(Of ManagementBaseObject))
			Me.items = items
		End Sub

		Public Function GetEnumerator() As ManagementObjectEnumerator
			Return New ManagementObjectEnumerator(items)
		End Function

		Public Sub Dispose() Implements IDisposable.Dispose
		End Sub

		Public Class ManagementObjectEnumerator
			Implements IDisposable

			Private ReadOnly items As List(Of ManagementBaseObject)
			Private index As Integer = -1

			Friend Sub New(ByVal items As List(Of ManagementBaseObject))
				Me.items = items
			End Sub

			Public Function MoveNext() As Boolean
				index += 1
				Return index < items.Count
			End Function

			Public ReadOnly Property Current() As ManagementBaseObject
				Get
					Return items(index)
				End Get
			End Property

			Public Sub Dispose() Implements IDisposable.Dispose
			End Sub
		End Class
	End Class

	Public Class ManagementObjectSearcher
		Inherits System.ComponentModel.Component

		Private ReadOnly query As ObjectQuery

		Public Sub New(ByVal query As ObjectQuery)
			Me.query = query
		End Sub

		Public Function [Get]() As ManagementObjectCollection
			If query.ClassName <> "Win32_Processor" Then Throw New NotSupportedException(query.ClassName)
			Return New ManagementObjectCollection(Win32Processor.Query())
		End Function
	End Class

	Friend Module Win32Processor
		' Busy and total time of each processor in /proc/stat at this process's previous query.
		Private ReadOnly lastTimes As New Dictionary(Of String, Long())

		Private Function LinuxFile(ByVal name As String) As String
			Dim root As String = Environment.GetEnvironmentVariable("STUBS_ROOT")
			Return IO.Path.Combine(If(String.IsNullOrEmpty(root), "/", root), name)
		End Function

		' The first of the names that the processor's block holds, as it stands.
		Private Function Field(ByVal processor As Dictionary(Of String, String), ByVal ParamArray names() As String) As String
			For Each name As String In names
				If processor.ContainsKey(name) Then Return processor(name)
			Next
			Return ""
		End Function

		' One object for each physical processor package, with the figures of its first processor
		' and the load of all of its processors.
		Friend Function Query() As List(Of ManagementBaseObject)
			' /proc/cpuinfo holds a block of "name : value" lines for each processor.
			Dim packages As New Dictionary(Of String, List(Of Dictionary(Of String, String)))
			Dim processor As Dictionary(Of String, String) = Nothing
			For Each line As String In IO.File.ReadAllLines(LinuxFile("proc/cpuinfo")).Concat({""})
				Dim colon As Integer = line.IndexOf(":"c)
				If colon >= 0 Then
					If processor Is Nothing Then processor = New Dictionary(Of String, String)
					processor(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
				ElseIf processor IsNot Nothing Then
					If processor.ContainsKey("processor") Then
						Dim id As String = Field(processor, "physical id")
						If Not packages.ContainsKey(id) Then packages(id) = New List(Of Dictionary(Of String, String))
						packages(id).Add(processor)
					End If
					processor = Nothing
				End If
			Next

			' /proc/stat holds a line of times for each processor: user nice system idle iowait irq
			' softirq steal, and then guest times that user and nice already count.
			Dim stat As New Dictionary(Of String, Long())
			For Each line As String In IO.File.ReadAllLines(LinuxFile("proc/stat"))
				Dim parts() As String = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
				If parts.Length > 4 AndAlso parts(0).StartsWith("cpu") AndAlso parts(0) <> "cpu" Then
					stat(parts(0)) = parts.Skip(1).Take(8).Select(Function(p) Long.Parse(p)).ToArray()
				End If
			Next

			Dim result As New List(Of ManagementBaseObject)
			For Each package As List(Of Dictionary(Of String, String)) In packages.Values
				Dim first As Dictionary(Of String, String) = package(0)
				Dim cpu As String = "cpu" & first("processor")
				Dim item As New ManagementObject
				item.Properties("Name") = Field(first, "model name", "CPU part")
				item.Properties("Manufacturer") = Field(first, "vendor_id", "CPU implementer")
				item.Properties("Description") = Description(first)
				item.Properties("AddressWidth") = If(Environment.Is64BitOperatingSystem, 64, 32)
				item.Properties("CurrentClockSpeed") = ClockSpeed(cpu, first)
				item.Properties("L2CacheSize") = L2CacheSize(cpu)
				' Linux gives no figure for these.
				item.Properties("ExtClock") = 0
				item.Properties("L2CacheSpeed") = 0
				item.Properties("SocketDesignation") = ""
				item.Properties("LoadPercentage") = LoadPercentage(package, stat)
				result.Add(item)
			Next
			Return result
		End Function

		' As Windows gives it, such as "Intel64 Family 6 Model 167 Stepping 8".
		Private Function Description(ByVal processor As Dictionary(Of String, String)) As String
			If processor.ContainsKey("cpu family") Then
				Dim architecture As String = "x86"
				If Environment.Is64BitOperatingSystem Then architecture = If(Field(processor, "vendor_id") = "GenuineIntel", "Intel64", "AMD64")
				Return architecture & " Family " & processor("cpu family") & " Model " & Field(processor, "model") & " Stepping " & Field(processor, "stepping")
			End If
			Return "ARM Family " & Field(processor, "CPU architecture") & " Model " & Field(processor, "CPU part") & " Revision " & Field(processor, "CPU revision")
		End Function

		' In MHz.
		Private Function ClockSpeed(ByVal cpu As String, ByVal processor As Dictionary(Of String, String)) As Integer
			Dim current As String = LinuxFile("sys/devices/system/cpu/" & cpu & "/cpufreq/scaling_cur_freq")
			If IO.File.Exists(current) Then Return CInt(Long.Parse(IO.File.ReadAllText(current).Trim()) / 1000)
			If processor.ContainsKey("cpu MHz") Then Return CInt(Double.Parse(processor("cpu MHz"), Globalization.CultureInfo.InvariantCulture))
			Return 0
		End Function

		' In KB, from a size such as "2048K".
		Private Function L2CacheSize(ByVal cpu As String) As Integer
			Dim caches As String = LinuxFile("sys/devices/system/cpu/" & cpu & "/cache")
			If Not IO.Directory.Exists(caches) Then Return 0
			For Each index As String In IO.Directory.GetDirectories(caches, "index*")
				If IO.File.ReadAllText(IO.Path.Combine(index, "level")).Trim() = "2" Then
					Dim size As String = IO.File.ReadAllText(IO.Path.Combine(index, "size")).Trim()
					Dim kb As Integer = Integer.Parse(size.TrimEnd("K"c, "M"c))
					If size.EndsWith("M") Then kb *= 1024
					Return kb
				End If
			Next
			Return 0
		End Function

		' The share of busy time, all but idle and iowait, since the previous query.
		Private Function LoadPercentage(ByVal package As List(Of Dictionary(Of String, String)), ByVal stat As Dictionary(Of String, Long())) As Integer
			Dim busy, total As Long
			For Each processor As Dictionary(Of String, String) In package
				Dim cpu As String = "cpu" & processor("processor")
				If Not stat.ContainsKey(cpu) Then Continue For
				Dim times() As Long = stat(cpu)
				Dim idle As Long = times(3) + If(times.Length > 4, times(4), 0)
				Dim all As Long = times.Sum()
				Dim now() As Long = {all - idle, all}
				Dim last() As Long = Nothing
				If Not lastTimes.TryGetValue(cpu, last) Then last = {0L, 0L}
				busy += now(0) - last(0)
				total += now(1) - last(1)
				lastTimes(cpu) = now
			Next
			If total <= 0 Then Return 0
			Return CInt(Math.Round(100 * busy / total))
		End Function
	End Module
End Namespace
