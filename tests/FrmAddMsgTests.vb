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
	
	' Creates FrmAddMsg, runs Act on it once it is open and shows it as Main does; returns it once it closes.
	Private Shared Function ShowWith(ByVal Act As Action(Of autoclicker.FrmAddMsg)) As autoclicker.FrmAddMsg
		Dim Frm As New autoclicker.FrmAddMsg
		OnOpen(Act)
		Frm.ShowDialog()
		Return Frm
	End Function
	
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
	
	<Fact> Public Sub EnterInTheMessageBoxAdds()
		Dim Frm = ShowWith(Sub(F)
			F.TxtMsg.Text = "Hello"
			F._OptEffect_1.Checked = True
			' Raises TxtMsg's own KeyDown event, as a key press does (SendKeys needs a window manager under Mono).
			GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.TxtMsg, {New KeyEventArgs(Keys.Enter)})
		End Sub)
		Assert.Equal("scroll:", Frm.TxtEffect)
		Assert.Null(Frm.TxtColor)
	End Sub
	
	<Fact> Public Sub BlankMessageIsRefusedAndTheDialogStaysOpen()
		Dim Refusal As Form = Nothing
		Dim StillOpen As Boolean
		Dim Frm = ShowWith(Sub(F)
			F.TxtMsg.Text = "   "
			F._OptColor_1.Checked = True
			Dim T As New Timer With {.Interval = 100}
			AddHandler T.Tick, Sub()
				T.Stop()
				Refusal = Application.OpenForms(Application.OpenForms.Count - 1)
				Refusal.Close()
			End Sub
			T.Start()
			F.CmdAdd.PerformClick()
			StillOpen = F.Visible
			F.Close()
		End Sub)
		Assert.NotNull(Refusal)
		Assert.IsNotType(Of autoclicker.FrmAddMsg)(Refusal)
		Assert.True(StillOpen)
		Assert.Null(Frm.TxtColor)
		' As Main does: under Mono, a message box left owned by an undisposed form can crash the process as it exits.
		Frm.Dispose()
	End Sub
	
	<Fact> Public Sub CancelChangesNothing()
		Dim Frm = ShowWith(Sub(F)
			F.TxtMsg.Text = "Hello"
			F._OptColor_1.Checked = True
			F._OptEffect_2.Checked = True
			F.CmdCancel.PerformClick()
		End Sub)
		Assert.Null(Frm.TxtColor)
		Assert.Null(Frm.TxtEffect)
	End Sub
End Class
