Module MainModule
	Public Sub Main()
		Dim Frm As New FrmAddMsg
		Frm.ShowDialog()
		Console.WriteLine(Frm.TxtColor & Frm.TxtEffect & Frm.TxtMsg.Text)
	End Sub
End Module
