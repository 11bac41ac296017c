' Samples this process's processor time on a timer and raises CpuUsageUpdated with its share of
' the whole machine's capacity since the previous sample. The constructor records the first
' baseline, Start and Stop drive the timer, and each tick computes usage and then moves the
' baseline forward.
Imports System.Timers

Public Class CpuUsageMonitor
    Private ReadOnly cpuTimer As System.Timers.Timer
    Private lastCPUTime As TimeSpan
    Private lastTime As DateTime
    Private ReadOnly proc As Process

    Public Event CpuUsageUpdated(usagePercent As Double)

    Public Sub New(Optional intervalMs As Integer = 1000)
        proc = Process.GetCurrentProcess()
        lastCPUTime = proc.TotalProcessorTime
        lastTime = DateTime.Now


        cpuTimer = New System.Timers.Timer(intervalMs)
        AddHandler cpuTimer.Elapsed, AddressOf OnTimerElapsed
    End Sub

    Public Sub Start()
        cpuTimer.Start()
    End Sub

    Public Sub [Stop]()
        cpuTimer.Stop()
    End Sub

    Private Sub OnTimerElapsed(sender As Object, e As ElapsedEventArgs)
        Dim currentCPUTime = proc.TotalProcessorTime
        Dim currentTime = DateTime.Now


        Dim cpuUsedMs As Double = (currentCPUTime - lastCPUTime).TotalMilliseconds
        Dim timePassedMs As Double = (currentTime - lastTime).TotalMilliseconds
        ' Dividing by the core count scales to all processors: for example, 500 ms of CPU over
        ' 1000 ms on 4 cores gives 500 / 4000 * 100 = 12.5.
        Dim cpuUsage As Double = cpuUsedMs / (timePassedMs * Environment.ProcessorCount) * 100


        lastCPUTime = currentCPUTime
        lastTime = currentTime
        ' The event is raised on a timer thread, not the caller's thread.
        RaiseEvent CpuUsageUpdated(Math.Round(cpuUsage, 1))
    End Sub
End Class
