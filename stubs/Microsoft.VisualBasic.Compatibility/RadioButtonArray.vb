' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.dll), which Mono lacks.
' Only the members that FrmAddMsg calls.
Namespace VB6
	Public Class RadioButtonArray
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize
		
		Private ReadOnly Buttons As New System.Collections.Generic.SortedDictionary(Of Short, System.Windows.Forms.RadioButton)
		
		Public Sub New(ByVal Container As System.ComponentModel.IContainer)
			Container.Add(Me)
		End Sub
		
		Public Sub SetIndex(ByVal Button As System.Windows.Forms.RadioButton, ByVal Index As Short)
			Buttons(Index) = Button
		End Sub
		
		Default Public ReadOnly Property Item(ByVal Index As Short) As System.Windows.Forms.RadioButton
			Get
				Return Buttons(Index)
			End Get
		End Property
		
		Public Function UBound() As Short
			Return Buttons.Keys.Max()
		End Function
		
		''' <summary>
		''' Empty here; the compatibility library's control arrays hook up their buttons' events in
		''' EndInit.
		''' </summary>
		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub
		
		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class
End Namespace
