' Stand-in for the AIOUSB driver and the USB DIO board behind it (a Windows DLL and a device, not to be had here):
' one board with 16 digital lines in two ports of 8, lines 0-7 port 0 and lines 8-15 port 1. Each function
' returns its status, 0 for success.
Public Module AIOUSB

	' The levels that outside wiring holds on the lines, read on the lines of an input port; all pulled high.
	Public OutsideLevels As Integer = &HFFFF

	Private OutMask As Byte
	Private Latch As Integer

	' Bit n of the mask makes port n an output (1) or an input (0); the low 16 bits of data become the latch.
	Public Function DIO_Configure(ByVal DeviceIndex As UInteger, ByVal bTristate As Byte, ByRef pOutMask As Byte, ByRef pData As Integer) As UInteger
		OutMask = pOutMask
		Latch = pData And &HFFFF
		Return 0
	End Function

	Public Function DIO_Write1(ByVal DeviceIndex As UInteger, ByVal BitIndex As UInteger, ByVal bData As Byte) As UInteger
		If bData <> 0 Then
			Latch = Latch Or (1 << BitIndex)
		Else
			Latch = Latch And Not (1 << BitIndex)
		End If
		Return 0
	End Function

	' The latch on the lines of an output port, the outside levels on those of an input port.
	Public Function DIO_ReadAll(ByVal DeviceIndex As UInteger, ByRef pData As Integer) As UInteger
		Dim driven As Integer
		Dim port As Integer
		For port = 0 To 1
			If (OutMask And (1 << port)) <> 0 Then driven = driven Or (&HFF << (port * 8))
		Next port
		pData = (Latch And driven) Or (OutsideLevels And &HFFFF And Not driven)
		Return 0
	End Function

End Module
