' Stand-in for the VB6 control arrays of Microsoft.VisualBasic.Compatibility, which is not to be
' had here. It holds only what Project1's forms call: a control set at an index is read back there.
Namespace Microsoft.VisualBasic.Compatibility.VB6

	Public MustInherit Class ControlArray(Of T As System.Windows.Forms.Control)
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize

		Private ReadOnly m_controls As New System.Collections.Generic.Dictionary(Of Short, T)

		Protected Sub New(ByVal Container As System.ComponentModel.IContainer)
			Container.Add(Me)
		End Sub

		Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
			m_controls(Index) = o
		End Sub

		Default Public ReadOnly Property Item(ByVal Index As Short) As T
			Get
				Return m_controls(Index)
			End Get
		End Property

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class

	Public Class TextBoxArray
		Inherits ControlArray(Of System.Windows.Forms.TextBox)

		Public Sub New(ByVal Container As System.ComponentModel.IContainer)
			MyBase.New(Container)
		End Sub
	End Class

	Public Class LabelArray
		Inherits ControlArray(Of System.Windows.Forms.Label)

		Public Sub New(ByVal Container As System.ComponentModel.IContainer)
			MyBase.New(Container)
		End Sub
	End Class

End Namespace
