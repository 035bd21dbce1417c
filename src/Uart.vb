''' <summary>
''' Serial receive counters and the waits used while a reply comes in.
''' </summary>
Module Uart
    Public TT1, TT2, TTnow As Integer
    Public RRn, RRn1 As Integer
    Public RR() As Byte

    Public Sub Sleep(ByVal T As Integer)
        System.Threading.Thread.Sleep(T)
    End Sub

    ''' <summary>
    ''' Waits T ms while the window keeps painting.
    ''' </summary>
    Public Sub SleepREC(ByVal T As Integer, ByVal Disp As Boolean)
        Dim T0 As Integer = My.Computer.Clock.TickCount
        Do While My.Computer.Clock.TickCount - T0 < T
            Application.DoEvents()
            System.Threading.Thread.Sleep(1)
        Loop
    End Sub
End Module
