' Collects a message and a color and effect chosen from option-button groups; AddMessage, reached
' by the Add button or Enter, stores the checked buttons' Tag values in the public fields and
' closes the form, so callers read TxtColor and TxtEffect afterwards. Cancel closes without
' setting them.
Option Strict Off
Option Explicit On
Friend Class FrmAddMsg
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Stays Nothing until AddMessage finds a checked color option, and keeps its old value if none
	''' is checked.
	''' </summary>
	Public TxtColor As Object
	Public TxtEffect As Object
	
	Private Sub CmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdAdd.Click
		AddMessage()
	End Sub
	
	Private Sub CmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdCancel.Click
		Me.Close()
	End Sub
	
	Private Sub FrmAddMsg_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview is off, so Enter typed in TxtMsg is handled by TxtMsg_KeyDown.
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            AddMessage()
        End If
    End Sub
	
	Private Sub FrmAddMsg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		TxtMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(77, 127, 230))
		
	End Sub
	
	Public Sub AddMessage()
		Dim i As Short
		' Trim makes whitespace-only text count as blank, so "   " is rejected and the form stays
		' open.
		If Trim(TxtMsg.Text) <> "" Then
			' Each match overwrites the last, so if several were checked the highest index wins.
			For i = 0 To OptColor.UBound
				If OptColor(i).Checked = True Then
					TxtColor = OptColor(i).Tag
				End If
			Next 
			
			For i = 0 To OptEffect.UBound
				If OptEffect(i).Checked = True Then
					TxtEffect = OptEffect(i).Tag
				End If
			Next 
			
			Close()
		Else
			MsgBox("The message box can not be blank!", MsgBoxStyle.Critical)
		End If
	End Sub
	
	Private Sub TxtMsg_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TxtMsg.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            AddMessage()
        End If
    End Sub
End Class
