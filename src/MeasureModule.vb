''' <summary>
''' Stage and run timers. MeasureTimeFunc times one stage and MeasureTimeAll a whole run: True
''' starts the timer, False returns the milliseconds since it was started.
''' </summary>
Module MeasureModule
    Private stageStart As Long
    Private runStart As Long

    Public Function MeasureTimeFunc(start As Boolean) As Long
        If start Then
            stageStart = Now.Ticks \ TimeSpan.TicksPerMillisecond
            Return 0
        End If
        Return Now.Ticks \ TimeSpan.TicksPerMillisecond - stageStart
    End Function

    ''' <summary>
    ''' True starts the run timer and returns its start in milliseconds.
    ''' </summary>
    Public Function MeasureTimeAll(start As Boolean) As Long
        If start Then
            runStart = Now.Ticks \ TimeSpan.TicksPerMillisecond
            Return runStart
        End If
        Return Now.Ticks \ TimeSpan.TicksPerMillisecond - runStart
    End Function

    ''' <summary>
    ''' The jig's test-mode codes (mftmode), in the order of TestList.
    ''' </summary>
    Public Enum TestType
        Code_HiFU = 1
        Code_RF = 2
    End Enum
End Module
