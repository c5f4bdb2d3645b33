' The HAL's shared memory: 1000 slots (0..999) of one Single each, in one memory-mapped file in
' the system temp folder that every program maps. A slot number of -1 means "not used".
Module Module_Slots

    Friend Const SlotCount As Integer = 1000
    Private SlotsView As IO.MemoryMappedFiles.MemoryMappedViewAccessor

    Private Function View() As IO.MemoryMappedFiles.MemoryMappedViewAccessor
        If SlotsView Is Nothing Then
            Dim fs As New FileStream(Path.Combine(Path.GetTempPath(), "HalSlots.bin"), FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
            If fs.Length < SlotCount * 4 Then fs.SetLength(SlotCount * 4)
            Dim mmf As IO.MemoryMappedFiles.MemoryMappedFile = IO.MemoryMappedFiles.MemoryMappedFile.CreateFromFile(fs, Nothing, SlotCount * 4, _
                IO.MemoryMappedFiles.MemoryMappedFileAccess.ReadWrite, Nothing, HandleInheritability.None, False)
            SlotsView = mmf.CreateViewAccessor(0, SlotCount * 4)
        End If
        Return SlotsView
    End Function

    Friend Function ReadSlot(ByVal Slot As Integer) As Single
        If Slot < 0 Or Slot >= SlotCount Then Return 0
        Return View.ReadSingle(Slot * 4)
    End Function

    Friend Sub WriteSlot(ByVal Slot As Integer, ByVal Value As Single)
        If Slot < 0 Or Slot >= SlotCount Then Return
        View.Write(Slot * 4, Value)
    End Sub

End Module
