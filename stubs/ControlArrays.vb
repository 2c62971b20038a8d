' Stand-in for the VB6 control arrays of the VB6 compatibility library, which is not to be had here:
' PictureBoxArray and CheckBoxArray with only the members that Form1 calls.
Namespace Microsoft.VisualBasic.Compatibility.VB6

	' The controls joined under their indexes; each array passes on the event that Form1 handles.
	Public MustInherit Class ControlArray(Of T As System.Windows.Forms.Control)
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize

		Private ReadOnly controls As New System.Collections.Generic.Dictionary(Of Short, T)

		Protected Sub New(ByVal container As System.ComponentModel.IContainer)
			container.Add(Me)
		End Sub

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub

		Public Sub SetIndex(ByVal control As T, ByVal index As Short)
			controls(index) = control
			HookEvent(control)
		End Sub

		Public Function GetIndex(ByVal control As T) As Short
			For Each pair As System.Collections.Generic.KeyValuePair(Of Short, T) In controls
				If pair.Value Is control Then Return pair.Key
			Next
			Throw New System.ArgumentException("The control is not in this array.")
		End Function

		Default Public ReadOnly Property Item(ByVal index As Short) As T
			Get
				Return controls(index)
			End Get
		End Property

		Protected MustOverride Sub HookEvent(ByVal control As T)
	End Class

	Public Class PictureBoxArray
		Inherits ControlArray(Of System.Windows.Forms.PictureBox)

		Public Event Click As System.EventHandler

		Public Sub New(ByVal container As System.ComponentModel.IContainer)
			MyBase.New(container)
		End Sub

		Protected Overrides Sub HookEvent(ByVal control As System.Windows.Forms.PictureBox)
			AddHandler control.Click, Sub(sender, e) RaiseEvent Click(sender, e)
		End Sub
	End Class

	Public Class CheckBoxArray
		Inherits ControlArray(Of System.Windows.Forms.CheckBox)

		Public Event CheckStateChanged As System.EventHandler

		Public Sub New(ByVal container As System.ComponentModel.IContainer)
			MyBase.New(container)
		End Sub

		Protected Overrides Sub HookEvent(ByVal control As System.Windows.Forms.CheckBox)
			AddHandler control.CheckStateChanged, Sub(sender, e) RaiseEvent CheckStateChanged(sender, e)
		End Sub
	End Class

End Namespace
