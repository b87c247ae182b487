Public Class FrmAddMsgTests
	' Runs Act on the open FrmAddMsg from a Timer, once the dialog's message loop is running.
	Private Shared Sub OnOpen(ByVal Act As Action(Of autoclicker.FrmAddMsg))
		Dim T As New Timer With {.Interval = 100}
		AddHandler T.Tick, Sub()
			For Each F As Form In Application.OpenForms
				If TypeOf F Is autoclicker.FrmAddMsg Then
					T.Stop()
					Act(F)
					Exit For
				End If
			Next
		End Sub
		T.Start()
	End Sub
	
	<Fact> Public Sub MainPrintsTheComposedMessageLine()
		Dim Out As New IO.StringWriter
		Console.SetOut(Out)
		OnOpen(Sub(F)
			F.TxtMsg.Text = "Hello"
			F._OptColor_1.Checked = True
			F._OptEffect_2.Checked = True
			F.CmdAdd.PerformClick()
		End Sub)
		autoclicker.MainModule.Main()
		Assert.Equal("red:wave:Hello", Out.ToString().Trim())
	End Sub
End Class
