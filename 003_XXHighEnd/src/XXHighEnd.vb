''' <summary>
''' Gives no-op collect and dispose calls, plus parameterless wrappers that return the Windows
''' high-resolution performance counter and its frequency through the Kernel32 declarations at the
''' end.
''' </summary>
Public NotInheritable Class GC
  Public Shared Sub Collect()
    ' Will do nothing, .Net do GC automaticly
  End Sub
End Class

Public NotInheritable Class BufferDescription
  Inherits MarshalByRefObject
  Implements IDisposable
  Public Sub Dispose() Implements IDisposable.Dispose
    ' do nothing, will be GCed.
  End Sub
End Class

Public NotInheritable Class PerfCount
  Public Shared Function QueryPerformanceCounter() As Long
    Dim res As Boolean, pct As Long
    ' The one-argument call binds to the Kernel32 declaration, which fills pct by reference; its
    ' Boolean result is not used.
    res = PerfCount.QueryPerformanceCounter(pct)
    QueryPerformanceCounter = pct
  End Function
  ''' <summary>
  ''' Counts per second: elapsed seconds are a counter difference divided by this, e.g. 3,000,000
  ''' counts at 10,000,000 per second is 0.3 s.
  ''' </summary>
  Public Shared Function QueryPerformanceFrequency() As Long
    Dim res As Boolean, freq As Long
    res = PerfCount.QueryPerformanceFrequency(freq)
    QueryPerformanceFrequency = freq
  End Function

#Region " imports "
  Public Declare Function QueryPerformanceCounter Lib "Kernel32.dll" (ByRef perfcount As Long) As Boolean
  Public Declare Function QueryPerformanceFrequency Lib "Kernel32.dll" (ByRef freq As Long) As Boolean
#End Region
End Class
