' The four jobs, through the real Form1 shown on a display, against the AIOUSB stand-in's board.
' One class, since the board stand-in is shared.
Public Class Form1Tests
	Implements System.IDisposable

	Private ReadOnly form As New Project1.Form1

	Public Sub New()
		AIOUSB.OutsideLevels = &HFFFF
		form.Show()
		Pump()
	End Sub

	Public Sub Dispose() Implements System.IDisposable.Dispose
		form.Close()
		form.Dispose()
		AIOUSB.OutsideLevels = &HFFFF
	End Sub

	' Lets the form handle its messages and its timer tick a few times.
	Private Sub Pump()
		For i As Integer = 1 To 20
			System.Windows.Forms.Application.DoEvents()
			System.Threading.Thread.Sleep(5)
		Next
	End Sub

	' Raises Click on the line's own PictureBox, as a mouse click on it does.
	Private Sub ClickLine(ByVal line As Short)
		GetType(System.Windows.Forms.Control).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(form.LevelImage(line), New Object() {System.EventArgs.Empty})
		Pump()
	End Sub

	' The lines whose pictures show High, as a 16-bit mask; every picture must show High or Low.
	Private Function Shown() As Integer
		Dim mask As Integer
		For line As Short = 0 To 15
			Dim image As System.Drawing.Image = form.LevelImage(line).Image
			Assert.True(image Is form.HighImage.Image OrElse image Is form.LowImage.Image, "line " & line)
			If image Is form.HighImage.Image Then mask = mask Or (1 << line)
		Next
		Return mask
	End Function

	Private Function BoardLines() As Integer
		Dim data As Integer
		AIOUSB.DIO_ReadAll(form.DeviceIndex, data)
		Return data
	End Function

	<Fact>
	Public Sub StartShowsAllInputsHigh()
		Assert.Equal(&HFFFF, Shown())
	End Sub

	<Fact>
	Public Sub PicturesFollowTheInputLevels()
		AIOUSB.OutsideLevels = &HFFFF And Not ((1 << 2) Or (1 << 13))
		Pump()
		Assert.Equal(&HFFFF And Not ((1 << 2) Or (1 << 13)), Shown())

		AIOUSB.OutsideLevels = &HFFFF
		Pump()
		Assert.Equal(&HFFFF, Shown())
	End Sub

	<Fact>
	Public Sub ClickTogglesALineOfAnOutputPort()
		' Mono's CheckBox.Checked does not raise CheckStateChanged; a click, like CheckState, does.
		form.OutCheck(0).CheckState = System.Windows.Forms.CheckState.Checked
		Pump()
		ClickLine(3)
		Assert.Equal(&HFFFF And Not (1 << 3), Shown())
		Assert.Equal(&HFFFF And Not (1 << 3), BoardLines())
		ClickLine(3)
		Assert.Equal(&HFFFF, Shown())
		Assert.Equal(&HFFFF, BoardLines())

		' Port 1 is an input: a click there leaves the picture at what the input reads.
		AIOUSB.OutsideLevels = &HFFFF And Not (1 << 12)
		ClickLine(12)
		Assert.Equal(&HFFFF And Not (1 << 12), Shown())
	End Sub

	<Fact>
	Public Sub OutputBoxSetsItsPortsDirection()
		AIOUSB.OutsideLevels = &HFF
		Pump()
		Assert.Equal(&HFF, Shown())

		form.OutCheck(1).CheckState = System.Windows.Forms.CheckState.Checked
		Pump()
		Assert.Equal(&HFFFF, Shown())
		Assert.Equal(&HFFFF, BoardLines())

		form.OutCheck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		Pump()
		Assert.Equal(&HFF, Shown())
	End Sub

End Class
