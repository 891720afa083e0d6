Module Module1

    ' Address (sysxa-sysxd) and data (sysxe) of the next Roland DT1 message; see progedit.Sysex.
    Public sysxa, sysxb, sysxc, sysxd, sysxe As Integer
    ' Internal Zone 1 block of the RD-2000 address map (zones 2-4 are &H28, &H30, &H38).
    Public sysxc1 As Integer = &H20
    ' Next row the Tone Library search looks at; row 0 is the title row.
    Public adatarow As Integer = 1
    ' The open MIDI output, IntPtr.Zero while none is open.
    Public hMidiOut As IntPtr

    Public Structure MIDIOUTCAPS
        Public wMid, wPid As Short
        Public vDriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public szPname As String
        Public wTechnology, wVoices, wNotes, wChannelMask As Short
        Public dwSupport As Integer
    End Structure

    Public Structure MIDIHDR
        Public lpData As IntPtr
        Public dwBufferLength, dwBytesRecorded As Integer
        Public dwUser As IntPtr
        Public dwFlags As Integer
        Public lpNext, reserved As IntPtr
        Public dwOffset As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Public dwReserved() As IntPtr
    End Structure

    Public Const MIDIERR_STILLPLAYING As Integer = 65

    Declare Function midiOutGetNumDevs Lib "winmm.dll" () As Integer
    Declare Function midiOutGetDevCaps Lib "winmm.dll" Alias "midiOutGetDevCapsA" (ByVal uDeviceID As IntPtr, ByRef lpCaps As MIDIOUTCAPS, ByVal cbCaps As Integer) As Integer
    Declare Function midiOutOpen Lib "winmm.dll" (ByRef lphmo As IntPtr, ByVal uDeviceID As Integer, ByVal dwCallback As IntPtr, ByVal dwInstance As IntPtr, ByVal fdwOpen As Integer) As Integer
    Declare Function midiOutPrepareHeader Lib "winmm.dll" (ByVal hmo As IntPtr, ByVal pmh As IntPtr, ByVal cbmh As Integer) As Integer
    Declare Function midiOutLongMsg Lib "winmm.dll" (ByVal hmo As IntPtr, ByVal pmh As IntPtr, ByVal cbmh As Integer) As Integer
    Declare Function midiOutUnprepareHeader Lib "winmm.dll" (ByVal hmo As IntPtr, ByVal pmh As IntPtr, ByVal cbmh As Integer) As Integer
    Declare Function midiOutClose Lib "winmm.dll" (ByVal hmo As IntPtr) As Integer

End Module
