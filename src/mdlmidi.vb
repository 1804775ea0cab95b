''' <summary>
''' The MIDI devices of the system, through winmm.dll: their names for the MIDI IN and MIDI OUT
''' combos, the names chosen there, and the calls that open them and move SysEx messages.
''' </summary>
Module mdlmidi
    ' Device names by device number; "" where there is none.
    Public GB_MIDI_Input(100) As String
    ''' <summary>
    ''' Both arrays hold 101 entries, indices 0 to 100. The combo fill loops stop at 101 devices so
    ''' that a device number never runs past the end.
    ''' </summary>
    Public GB_MIDI_Output(100) As String
    ' The chosen devices; "None" is no device.
    Public NameInputDevice As String = "None"
    ''' <summary>
    ''' Both names start as "None", so no device is chosen until the name setters store a picked
    ''' name. MidiTests checks that both still read "None" after index 0 is picked in each combo.
    ''' </summary>
    Public NameOutputDevice As String = "None"

    ''' <summary>
    ''' These are winmm values. CALLBACK_FUNCTION tells midiInOpen that dwCallback is a function.
    ''' MIM_LONGDATA is the message the callback gets when a long (SysEx) input buffer is returned.
    ''' MIDIERR_STILLPLAYING is returned while a header is still queued on the device.
    ''' </summary>
    Public Const CALLBACK_FUNCTION As Integer = &H30000
    Public Const MIM_LONGDATA As Integer = &H3C4
    Public Const MIDIERR_STILLPLAYING As Integer = 65

    ''' <summary>
    ''' The Ansi layout matches the "A" entry point declared for midiInGetDevCaps. Marshal.SizeOf of
    ''' this structure is passed as uSize, so the field order and sizes must stay as winmm defines
    ''' them.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure MIDIINCAPS
        Public wMid As Short
        Public wPid As Short
        Public vDriverVersion As Integer
        ''' <summary>
        ''' The name is marshalled as an inline block of 32 characters. A longer device name
        ''' therefore arrives cut short at that width.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public szPname As String
        Public dwSupport As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure MIDIOUTCAPS
        Public wMid As Short
        Public wPid As Short
        Public vDriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public szPname As String
        Public wTechnology As Short
        Public wVoices As Short
        Public wNotes As Short
        Public wChannelMask As Short
        Public dwSupport As Integer
    End Structure

    ' A long message buffer. It is handed to winmm in unmanaged memory, which stays put while the
    ' device owns it.
    <StructLayout(LayoutKind.Sequential)>
    Public Structure MIDIHDR
        Public lpData As IntPtr
        Public dwBufferLength As Integer
        ''' <summary>
        ''' For input, the driver writes here how many bytes it actually received into lpData. This
        ''' can be fewer than dwBufferLength.
        ''' </summary>
        Public dwBytesRecorded As Integer
        Public dwUser As IntPtr
        ''' <summary>
        ''' Winmm sets and clears its own flags here during prepare, queue and completion.
        ''' NewMidiHdr leaves the field at 0.
        ''' </summary>
        Public dwFlags As Integer
        Public lpNext As IntPtr
        Public reserved As IntPtr
        Public dwOffset As Integer
        ''' <summary>
        ''' Exactly eight pointer slots are marshalled inline. NewMidiHdr therefore fills this field
        ''' with an 8-element array before copying the structure out.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Public dwReserved() As IntPtr
    End Structure

    ''' <summary>
    ''' This is the uSize passed to every header call. It is measured rather than fixed because the
    ''' IntPtr fields make the size differ between 32-bit and 64-bit processes.
    ''' </summary>
    Public ReadOnly MIDIHDR_SIZE As Integer = Marshal.SizeOf(GetType(MIDIHDR))

    ' A MIDIHDR and its data buffer of the given length, both in unmanaged memory.
    Public Function NewMidiHdr(ByVal length As Integer) As IntPtr
        Dim hdr As New MIDIHDR
        ' Neither block is zeroed by AllocHGlobal. StructureToPtr writes every header field from
        ' hdr, whose unset fields are 0, but the data buffer's contents stay undefined until
        ' written.
        Dim pHdr As IntPtr = Marshal.AllocHGlobal(MIDIHDR_SIZE)
        hdr.lpData = Marshal.AllocHGlobal(length)
        hdr.dwBufferLength = length
        hdr.dwReserved = New IntPtr(7) {}
        ' fDeleteOld is False because the newly allocated block holds no earlier structure whose
        ' references would need freeing.
        Marshal.StructureToPtr(hdr, pHdr, False)
        ' The caller owns both blocks and must release them through FreeMidiHdr. This may happen
        ' only after the header is unprepared and no longer held by a device.
        Return pHdr
    End Function

    Public Sub FreeMidiHdr(ByVal pHdr As IntPtr)
        ' lpData is the first field, so reading a pointer at offset 0 gives the data buffer. The
        ' data buffer is freed first because the header must still be readable to find it.
        Marshal.FreeHGlobal(Marshal.ReadIntPtr(pHdr))
        Marshal.FreeHGlobal(pHdr)
    End Sub

    ''' <summary>
    ''' midiInOpen marshals this delegate to a function pointer. The caller must keep the delegate
    ''' referenced for as long as the device is open, or the collector may reclaim it while winmm
    ''' still calls it.
    ''' </summary>
    Public Delegate Sub MidiInProc(ByVal hMidiIn As Integer, ByVal wMsg As Integer, ByVal dwInstance As IntPtr, ByVal dwParam1 As IntPtr, ByVal dwParam2 As IntPtr)

    Public Declare Function midiInGetNumDevs Lib "winmm.dll" () As Integer
    ''' <summary>
    ''' Like the other winmm calls, this returns 0 on success. The combo fill code treats any other
    ''' value as a device to skip.
    ''' </summary>
    Public Declare Ansi Function midiInGetDevCaps Lib "winmm.dll" Alias "midiInGetDevCapsA" (ByVal uDeviceID As Integer, ByRef lpCaps As MIDIINCAPS, ByVal uSize As Integer) As Integer
    Public Declare Function midiInOpen Lib "winmm.dll" (ByRef lphMidiIn As Integer, ByVal uDeviceID As Integer, ByVal dwCallback As MidiInProc, ByVal dwInstance As IntPtr, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' Input buffers follow the winmm order: prepare the header, add it, start the device, then
    ''' reset to get queued buffers back, unprepare, and close.
    ''' </summary>
    Public Declare Function midiInPrepareHeader Lib "winmm.dll" (ByVal hMidiIn As Integer, ByVal lpMidiInHdr As IntPtr, ByVal uSize As Integer) As Integer
    Public Declare Function midiInUnprepareHeader Lib "winmm.dll" (ByVal hMidiIn As Integer, ByVal lpMidiInHdr As IntPtr, ByVal uSize As Integer) As Integer
    Public Declare Function midiInAddBuffer Lib "winmm.dll" (ByVal hMidiIn As Integer, ByVal lpMidiInHdr As IntPtr, ByVal uSize As Integer) As Integer
    Public Declare Function midiInStart Lib "winmm.dll" (ByVal hMidiIn As Integer) As Integer
    Public Declare Function midiInReset Lib "winmm.dll" (ByVal hMidiIn As Integer) As Integer
    Public Declare Function midiInClose Lib "winmm.dll" (ByVal hMidiIn As Integer) As Integer
    Public Declare Function midiOutGetNumDevs Lib "winmm.dll" () As Integer
    Public Declare Ansi Function midiOutGetDevCaps Lib "winmm.dll" Alias "midiOutGetDevCapsA" (ByVal uDeviceID As Integer, ByRef lpCaps As MIDIOUTCAPS, ByVal uSize As Integer) As Integer
    ''' <summary>
    ''' With no output callback wanted, IntPtr.Zero is passed here.
    ''' </summary>
    Public Declare Function midiOutOpen Lib "winmm.dll" (ByRef lphMidiOut As Integer, ByVal uDeviceID As Integer, ByVal dwCallback As IntPtr, ByVal dwInstance As IntPtr, ByVal dwFlags As Integer) As Integer
    Public Declare Function midiOutPrepareHeader Lib "winmm.dll" (ByVal hMidiOut As Integer, ByVal lpMidiOutHdr As IntPtr, ByVal uSize As Integer) As Integer
    Public Declare Function midiOutUnprepareHeader Lib "winmm.dll" (ByVal hMidiOut As Integer, ByVal lpMidiOutHdr As IntPtr, ByVal uSize As Integer) As Integer
    ''' <summary>
    ''' The header must be prepared first. Unpreparing it returns MIDIERR_STILLPLAYING until the
    ''' device has finished sending the data.
    ''' </summary>
    Public Declare Function midiOutLongMsg Lib "winmm.dll" (ByVal hMidiOut As Integer, ByVal lpMidiOutHdr As IntPtr, ByVal uSize As Integer) As Integer
    Public Declare Function midiOutClose Lib "winmm.dll" (ByVal hMidiOut As Integer) As Integer

    ' Puts the name of every MIDI input device in GB_MIDI_Input and in the combo.
    Public Sub MidiInputDeviceComboSet(ByVal cmb As ComboBox)
        ' One caps value is reused for every device. Each successful call overwrites it before its
        ' name is read.
        Dim caps As New MIDIINCAPS
        ' For example, 3 devices give i = 0 to 2, and 150 devices are cut to 0 to 100. With no
        ' devices the loop runs from 0 to -1 and does nothing.
        For i As Integer = 0 To Math.Min(midiInGetNumDevs(), 101) - 1
            ' A device whose call fails is skipped, leaving its array slot untouched and adding no
            ' combo item. From then on, combo positions no longer line up with device numbers.
            If midiInGetDevCaps(i, caps, Marshal.SizeOf(caps)) = 0 Then
                GB_MIDI_Input(i) = caps.szPname
                ' Items are only appended and nothing here clears the combo. Calling this twice on
                ' the same combo lists every name twice.
                cmb.Items.Add(caps.szPname)
            End If
        Next
    End Sub

    ' Puts the name of every MIDI output device in GB_MIDI_Output and in the combo.
    Public Sub MidiOutputDeviceComboSet(ByVal cmb As ComboBox)
        Dim caps As New MIDIOUTCAPS
        For i As Integer = 0 To Math.Min(midiOutGetNumDevs(), 101) - 1
            If midiOutGetDevCaps(i, caps, Marshal.SizeOf(caps)) = 0 Then
                GB_MIDI_Output(i) = caps.szPname
                cmb.Items.Add(caps.szPname)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The name is stored as given, with no check that a device of that name exists. The same holds
    ''' for the output setter.
    ''' </summary>
    Public Sub MidiInDeviceNameSet(ByVal name As String)
        NameInputDevice = name
    End Sub

    Public Sub MidiOutDeviceNameSet(ByVal name As String)
        NameOutputDevice = name
    End Sub
End Module
