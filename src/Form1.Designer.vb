<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents ReadTime As System.Windows.Forms.Timer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ReadTime = New System.Windows.Forms.Timer(components)
		Me._OutCheck_1 = New System.Windows.Forms.CheckBox
		Me._OutCheck_0 = New System.Windows.Forms.CheckBox
		Me._LevelImage_15 = New System.Windows.Forms.PictureBox
		Me._LevelImage_14 = New System.Windows.Forms.PictureBox
		Me._LevelImage_13 = New System.Windows.Forms.PictureBox
		Me._LevelImage_12 = New System.Windows.Forms.PictureBox
		Me._LevelImage_11 = New System.Windows.Forms.PictureBox
		Me._LevelImage_10 = New System.Windows.Forms.PictureBox
		Me._LevelImage_9 = New System.Windows.Forms.PictureBox
		Me._LevelImage_8 = New System.Windows.Forms.PictureBox
		Me._LevelImage_7 = New System.Windows.Forms.PictureBox
		Me._LevelImage_6 = New System.Windows.Forms.PictureBox
		Me._LevelImage_5 = New System.Windows.Forms.PictureBox
		Me._LevelImage_4 = New System.Windows.Forms.PictureBox
		Me._LevelImage_3 = New System.Windows.Forms.PictureBox
		Me._LevelImage_2 = New System.Windows.Forms.PictureBox
		Me._LevelImage_1 = New System.Windows.Forms.PictureBox
		Me._LevelImage_0 = New System.Windows.Forms.PictureBox
		Me.LowImage = New System.Windows.Forms.PictureBox
		Me.HighImage = New System.Windows.Forms.PictureBox
		Me.LevelImage = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.OutCheck = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		CType(Me._LevelImage_15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._LevelImage_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LowImage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HighImage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LevelImage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OutCheck, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ReadTime
		'
		Me.ReadTime.Interval = 1
		'
		'_OutCheck_1
		'
		Me._OutCheck_1.BackColor = System.Drawing.SystemColors.Control
		Me._OutCheck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutCheck_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutCheck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OutCheck.SetIndex(Me._OutCheck_1, CType(1, Short))
		Me._OutCheck_1.Location = New System.Drawing.Point(280, 88)
		Me._OutCheck_1.Name = "_OutCheck_1"
		Me._OutCheck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutCheck_1.Size = New System.Drawing.Size(105, 17)
		Me._OutCheck_1.TabIndex = 1
		Me._OutCheck_1.Text = "Output"
		Me._OutCheck_1.UseVisualStyleBackColor = False
		'
		'_OutCheck_0
		'
		Me._OutCheck_0.BackColor = System.Drawing.SystemColors.Control
		Me._OutCheck_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutCheck_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutCheck_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OutCheck.SetIndex(Me._OutCheck_0, CType(0, Short))
		Me._OutCheck_0.Location = New System.Drawing.Point(64, 88)
		Me._OutCheck_0.Name = "_OutCheck_0"
		Me._OutCheck_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutCheck_0.Size = New System.Drawing.Size(97, 13)
		Me._OutCheck_0.TabIndex = 0
		Me._OutCheck_0.Text = "Output"
		Me._OutCheck_0.UseVisualStyleBackColor = False
		'
		'_LevelImage_15
		'
		Me._LevelImage_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_15, CType(15, Short))
		Me._LevelImage_15.Location = New System.Drawing.Point(240, 48)
		Me._LevelImage_15.Name = "_LevelImage_15"
		Me._LevelImage_15.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_15.TabIndex = 2
		Me._LevelImage_15.TabStop = False
		'
		'_LevelImage_14
		'
		Me._LevelImage_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_14, CType(14, Short))
		Me._LevelImage_14.Location = New System.Drawing.Point(264, 48)
		Me._LevelImage_14.Name = "_LevelImage_14"
		Me._LevelImage_14.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_14.TabIndex = 3
		Me._LevelImage_14.TabStop = False
		'
		'_LevelImage_13
		'
		Me._LevelImage_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_13, CType(13, Short))
		Me._LevelImage_13.Location = New System.Drawing.Point(288, 48)
		Me._LevelImage_13.Name = "_LevelImage_13"
		Me._LevelImage_13.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_13.TabIndex = 4
		Me._LevelImage_13.TabStop = False
		'
		'_LevelImage_12
		'
		Me._LevelImage_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_12, CType(12, Short))
		Me._LevelImage_12.Location = New System.Drawing.Point(312, 48)
		Me._LevelImage_12.Name = "_LevelImage_12"
		Me._LevelImage_12.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_12.TabIndex = 5
		Me._LevelImage_12.TabStop = False
		'
		'_LevelImage_11
		'
		Me._LevelImage_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_11, CType(11, Short))
		Me._LevelImage_11.Location = New System.Drawing.Point(336, 48)
		Me._LevelImage_11.Name = "_LevelImage_11"
		Me._LevelImage_11.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_11.TabIndex = 6
		Me._LevelImage_11.TabStop = False
		'
		'_LevelImage_10
		'
		Me._LevelImage_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_10, CType(10, Short))
		Me._LevelImage_10.Location = New System.Drawing.Point(360, 48)
		Me._LevelImage_10.Name = "_LevelImage_10"
		Me._LevelImage_10.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_10.TabIndex = 7
		Me._LevelImage_10.TabStop = False
		'
		'_LevelImage_9
		'
		Me._LevelImage_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_9, CType(9, Short))
		Me._LevelImage_9.Location = New System.Drawing.Point(384, 48)
		Me._LevelImage_9.Name = "_LevelImage_9"
		Me._LevelImage_9.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_9.TabIndex = 8
		Me._LevelImage_9.TabStop = False
		'
		'_LevelImage_8
		'
		Me._LevelImage_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_8, CType(8, Short))
		Me._LevelImage_8.Location = New System.Drawing.Point(408, 48)
		Me._LevelImage_8.Name = "_LevelImage_8"
		Me._LevelImage_8.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_8.TabIndex = 9
		Me._LevelImage_8.TabStop = False
		'
		'_LevelImage_7
		'
		Me._LevelImage_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_7, CType(7, Short))
		Me._LevelImage_7.Location = New System.Drawing.Point(16, 48)
		Me._LevelImage_7.Name = "_LevelImage_7"
		Me._LevelImage_7.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_7.TabIndex = 10
		Me._LevelImage_7.TabStop = False
		'
		'_LevelImage_6
		'
		Me._LevelImage_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_6, CType(6, Short))
		Me._LevelImage_6.Location = New System.Drawing.Point(40, 48)
		Me._LevelImage_6.Name = "_LevelImage_6"
		Me._LevelImage_6.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_6.TabIndex = 11
		Me._LevelImage_6.TabStop = False
		'
		'_LevelImage_5
		'
		Me._LevelImage_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_5, CType(5, Short))
		Me._LevelImage_5.Location = New System.Drawing.Point(64, 48)
		Me._LevelImage_5.Name = "_LevelImage_5"
		Me._LevelImage_5.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_5.TabIndex = 12
		Me._LevelImage_5.TabStop = False
		'
		'_LevelImage_4
		'
		Me._LevelImage_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_4, CType(4, Short))
		Me._LevelImage_4.Location = New System.Drawing.Point(88, 48)
		Me._LevelImage_4.Name = "_LevelImage_4"
		Me._LevelImage_4.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_4.TabIndex = 13
		Me._LevelImage_4.TabStop = False
		'
		'_LevelImage_3
		'
		Me._LevelImage_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_3, CType(3, Short))
		Me._LevelImage_3.Location = New System.Drawing.Point(112, 48)
		Me._LevelImage_3.Name = "_LevelImage_3"
		Me._LevelImage_3.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_3.TabIndex = 14
		Me._LevelImage_3.TabStop = False
		'
		'_LevelImage_2
		'
		Me._LevelImage_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_2, CType(2, Short))
		Me._LevelImage_2.Location = New System.Drawing.Point(136, 48)
		Me._LevelImage_2.Name = "_LevelImage_2"
		Me._LevelImage_2.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_2.TabIndex = 15
		Me._LevelImage_2.TabStop = False
		'
		'_LevelImage_1
		'
		Me._LevelImage_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_1, CType(1, Short))
		Me._LevelImage_1.Location = New System.Drawing.Point(160, 48)
		Me._LevelImage_1.Name = "_LevelImage_1"
		Me._LevelImage_1.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_1.TabIndex = 16
		Me._LevelImage_1.TabStop = False
		'
		'_LevelImage_0
		'
		Me._LevelImage_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.LevelImage.SetIndex(Me._LevelImage_0, CType(0, Short))
		Me._LevelImage_0.Location = New System.Drawing.Point(184, 48)
		Me._LevelImage_0.Name = "_LevelImage_0"
		Me._LevelImage_0.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_0.TabIndex = 17
		Me._LevelImage_0.TabStop = False
		'
		'LowImage
		'
		Me.LowImage.Cursor = System.Windows.Forms.Cursors.Default
		Me.LowImage.Image = CType(resources.GetObject("LowImage.Image"), System.Drawing.Image)
		Me.LowImage.Location = New System.Drawing.Point(88, 8)
		Me.LowImage.Name = "LowImage"
		Me.LowImage.Size = New System.Drawing.Size(25, 25)
		Me.LowImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.LowImage.TabIndex = 18
		Me.LowImage.TabStop = False
		Me.LowImage.Visible = False
		'
		'HighImage
		'
		Me.HighImage.Cursor = System.Windows.Forms.Cursors.Default
		Me.HighImage.Image = CType(resources.GetObject("HighImage.Image"), System.Drawing.Image)
		Me.HighImage.Location = New System.Drawing.Point(56, 8)
		Me.HighImage.Name = "HighImage"
		Me.HighImage.Size = New System.Drawing.Size(25, 25)
		Me.HighImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.HighImage.TabIndex = 19
		Me.HighImage.TabStop = False
		Me.HighImage.Visible = False
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(448, 129)
		Me.Controls.Add(Me._OutCheck_1)
		Me.Controls.Add(Me._OutCheck_0)
		Me.Controls.Add(Me._LevelImage_15)
		Me.Controls.Add(Me._LevelImage_14)
		Me.Controls.Add(Me._LevelImage_13)
		Me.Controls.Add(Me._LevelImage_12)
		Me.Controls.Add(Me._LevelImage_11)
		Me.Controls.Add(Me._LevelImage_10)
		Me.Controls.Add(Me._LevelImage_9)
		Me.Controls.Add(Me._LevelImage_8)
		Me.Controls.Add(Me._LevelImage_7)
		Me.Controls.Add(Me._LevelImage_6)
		Me.Controls.Add(Me._LevelImage_5)
		Me.Controls.Add(Me._LevelImage_4)
		Me.Controls.Add(Me._LevelImage_3)
		Me.Controls.Add(Me._LevelImage_2)
		Me.Controls.Add(Me._LevelImage_1)
		Me.Controls.Add(Me._LevelImage_0)
		Me.Controls.Add(Me.LowImage)
		Me.Controls.Add(Me.HighImage)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "USB DIO Sample"
		CType(Me._LevelImage_15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._LevelImage_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LowImage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HighImage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LevelImage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OutCheck, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents _OutCheck_1 As System.Windows.Forms.CheckBox
	Public WithEvents _OutCheck_0 As System.Windows.Forms.CheckBox
	Public WithEvents _LevelImage_15 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_14 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_13 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_12 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_11 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_10 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_9 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_8 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_7 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_6 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_5 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_4 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_3 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_2 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_1 As System.Windows.Forms.PictureBox
	Public WithEvents _LevelImage_0 As System.Windows.Forms.PictureBox
	Public WithEvents LowImage As System.Windows.Forms.PictureBox
	Public WithEvents HighImage As System.Windows.Forms.PictureBox
	Public WithEvents LevelImage As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents OutCheck As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
#End Region
End Class
