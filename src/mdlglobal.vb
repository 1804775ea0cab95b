''' <summary>
''' The editor's shared state: the memory image and the values the forms keep while editing it.
''' </summary>
Module mdlglobal
    ' The device memory, 512 rows of 128 bytes, and its snapshot from the last load.
    Public SysExBuffer(511, 127) As Byte
    Public SysExBufferOld(511, 127) As Byte
    ' The dump that Save writes and Form4 sends; OpenFileName is the file Save overwrites.
    Public OutBuffer() As Byte
    Public OpenFileName As String = ""
    ' 0: the image came from New or a file; 1: it came from the device.
    Public SysExType As Integer
    Public ChangeCheck As Integer
    Public BitTestReturn As Integer
    Public BitResult As Integer
    ' The shown preset: PC slots (channel, number, MSB, LSB), CC slots (channel, number, value),
    ' tempo (select, BPM).
    Public PresetPc(7, 3) As Integer
    Public PresetCc(7, 2) As Integer
    Public PresetBpm(1) As Integer
    ' Global CC entries (channel, number, on value, off value) and the 13 utility settings.
    Public GlobalCc(10, 3) As Integer
    Public Utility(12) As Integer
    Public MidiInCh As Integer
    Public MidiOutThru As Integer
    ' The presets in the shown song's 4 slots and the songs in the shown set's 40 slots.
    Public PresetInSong(3) As Integer
    Public SongInSet(39) As Integer
    Public PresetNumber As Integer
    Public SongNumber As Integer
    Public SetNumber As Integer
    Public SongBpm As Integer
    Public SelectBit As Integer
    ' The copy targets chosen in the copy combos.
    Public PresetCopy As Integer
    Public SongCopy As Integer
    Public SetCopy As Integer
    ' Splash timer ticks.
    Public IniDisplay As Integer
End Module
