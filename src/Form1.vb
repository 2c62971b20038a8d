''' <summary>
''' A Windows form that sets up a digital I/O device through the AIOUSB library, shows 16 lines as
''' high or low images, and lets the user toggle lines and set port directions. Load sets every port
''' to input, seeds DIOData with all bits set and starts the ReadTime timer. Each tick reads all
''' lines into DIOData and redraws only the images whose bits changed since the last reading. The
''' click and checkbox handlers write to the device and set DoUpdate, so the next tick redraws all
''' 16 images.
''' </summary>
Friend Class Form1
    Inherits System.Windows.Forms.Form
    Public DeviceIndex As UInteger
    Dim DIOData As Integer
    Dim DoUpdate As Boolean
    Public DetectOK As Boolean

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim status As Integer
        Dim Direction As Byte
        DeviceIndex = &HFFFFFFFDUI

        Direction = &H0  '0 for all input
        ' -1 sets every bit of the starting output data.
        DIOData = -1
        status = AIOUSB.DIO_Configure(DeviceIndex, 0, Direction, DIOData)
        DoUpdate = True
        Me.ReadTime.Enabled = True


    End Sub

    Private Sub LevelImage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LevelImage.Click
        Dim index As Short = LevelImage.GetIndex(eventSender)
        ' XOR flips only this line's bit; for example, index 3 toggles the value 8.
        DIOData = DIOData Xor (1 << index)
        Call AIOUSB.DIO_Write1(DeviceIndex, index, CByte((DIOData And (1 << index)) <> 0))
        DoUpdate = True
    End Sub

    Private Sub OutCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OutCheck.CheckStateChanged
        Dim portstate As Byte
        Dim status As UInteger
        Dim index As Short = OutCheck.GetIndex(eventSender)
        Dim bit As Short

        ' Builds the direction mask from the first two checkboxes: bit 0 from OutCheck(0) and bit
        ' 1 from OutCheck(1). With both checked the mask is 3.
        For bit = 0 To 1
            If OutCheck(bit).CheckState = System.Windows.Forms.CheckState.Checked Then
                portstate = portstate Or (1 << bit)
            End If
        Next bit

        ' Sets all 8 bits of the clicked port; index 1 sets &HFF00.
        DIOData = DIOData Or (&HFFS << (index * 8))

        status = AIOUSB.DIO_Configure(DeviceIndex, 0, portstate, DIOData)
        DoUpdate = True
    End Sub

    Private Sub ReadTime_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReadTime.Tick
        Dim oldData As Integer
        Dim changes As Integer
        Dim index As Short

        ' oldData keeps the previous reading, because DIO_ReadAll overwrites DIOData. The copy
        ' must come first or the XOR below finds no changed lines.
        oldData = DIOData
        Call AIOUSB.DIO_ReadAll(DeviceIndex, DIOData)
        changes = DIOData Xor oldData

        If DoUpdate Then
            ' -1 marks every bit as changed, so the loop redraws all 16 images.
            changes = -1
            DoUpdate = False
        End If

        For index = 0 To 15
            If (changes And (1 << index)) Then
                If (DIOData And (1 << index)) Then
                    LevelImage(index).Image = HighImage.Image
                Else
                    LevelImage(index).Image = LowImage.Image
                End If
            End If
        Next index

    End Sub
End Class
