''' <summary>
''' Shows the message dialog, then prints its color, effect and message joined.
''' </summary>
Module MainModule
	Public Sub Main()
		Using Frm As New FrmAddMsg
			Frm.ShowDialog()
			Console.WriteLine(Frm.TxtColor & Frm.TxtEffect & Frm.TxtMsg.Text)
		End Using
	End Sub
End Module
