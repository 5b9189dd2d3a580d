' Declares public module-level variables that any code in the project can read and write as shared
' state.
Imports Microsoft.DirectX.DirectSound

Module Module1
    Public enmarche As Boolean, freq As Double, t As Short, pts As Integer, osc2Samp As Double
    Public time As Double
    Public ptx, pty As Single
    Public Samples As Integer
    Public largeurx, hauteury As Single
    Public ymax, ymin, echelle As Double
    ''' <summary>
    ''' A bound of 2000 gives 2001 bytes, indexed 0 to 2000.
    ''' </summary>
    Public myByte(2000) As Byte
    ''' <summary>
    ''' Both arrays hold 12 Doubles, indexed 0 through 11.
    ''' </summary>
    Public intvol(11), dephase(11) As Double
End Module
