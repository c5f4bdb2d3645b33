' Stand-in for the HAL, the hardware program that reads the counter board (a device that can't
' be had here). It maps the same slot file as JalnoTia and writes into the input slot a running
' pulse count with random (Poisson) pulses at a mean CPS, or with "ion" a steady rate for
' IonChamber, and prints the output slot once a second.
' Usage: mono HalStandIn.exe <input slot> <mean CPS> [<output slot>] [ion]
Module HalStandIn

    Sub Main(ByVal args() As String)
        Dim slotIn As Integer = CInt(args(0))
        Dim meanCps As Double = Val(args(1))
        Dim slotOut As Integer = If(args.Length > 2 AndAlso args(2) <> "ion", CInt(Val(args(2))), -1)
        Dim ion As Boolean = Array.IndexOf(args, "ion") >= 0
        Dim rnd As New Random
        Dim count As Single = 0
        Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Dim last As Double = 0
        Dim nextPrint As Double = 1
        Do
            Threading.Thread.Sleep(10)
            Dim now As Double = watch.Elapsed.TotalSeconds
            If ion Then
                WriteSlot(slotIn, CSng(meanCps))
            Else
                count += Poisson(rnd, meanCps * (now - last))
                WriteSlot(slotIn, count)
            End If
            last = now
            If now >= nextPrint Then
                nextPrint += 1
                Console.WriteLine("{0:HH:mm:ss}  slot {1}: {2}   output slot {3}: {4}", DateTime.Now, slotIn, ReadSlot(slotIn), slotOut, ReadSlot(slotOut))
            End If
        Loop
    End Sub

    ' The number of pulses in a time whose mean count is lambda (Knuth's method).
    Private Function Poisson(ByVal rnd As Random, ByVal lambda As Double) As Integer
        Dim limit As Double = Math.Exp(-lambda)
        Dim p As Double = rnd.NextDouble()
        Dim k As Integer = 0
        While p > limit
            k += 1
            p *= rnd.NextDouble()
        End While
        Return k
    End Function

End Module
