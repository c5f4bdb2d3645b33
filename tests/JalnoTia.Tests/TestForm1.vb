' Form1 as the program starts it (its default instance, shown, from the designer's settings),
' with its timers stopped so that each test runs their handlers one step at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestForm1

    Public Const SlotIn As Integer = 900
    Public Const SlotOut As Integer = 901

    Function StartForm1() As JalnoTia.Form1
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JalnoTia_INI.txt"))
        Dim f As JalnoTia.Form1 = Global.JalnoTia.My.MyProject.Forms.Form1
        f.Show()
        f.Timer1.Stop()
        f.Timer2.Stop()
        f.txt_SlotIn.Text = CStr(SlotIn)
        f.txt_SlotOut.Text = CStr(SlotOut)
        JalnoTia.Module_Slots.WriteSlot(SlotIn, 0)
        Run(f, "Timer1_Tick")
        Return f
    End Function

    Function Form3() As JalnoTia.Form3
        Return Global.JalnoTia.My.MyProject.Forms.Form3
    End Function

    Sub Run(ByVal f As Object, ByVal handler As String)
        f.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {f, EventArgs.Empty})
    End Sub

    ' One second: the HAL's running count reaches total, Timer1 reads it and Timer2 closes the second.
    Sub Second(ByVal f As JalnoTia.Form1, ByVal total As Single)
        JalnoTia.Module_Slots.WriteSlot(SlotIn, total)
        Run(f, "Timer1_Tick")
        Run(f, "Timer2_Tick")
    End Sub

    Function Value(ByVal l As Label) As Double
        Return Double.Parse(l.Text.Replace("+-", "").Replace("%", ""))
    End Function

End Module
