' On load, sets Line3's colour to the form's and docks this form just above Form1.
Partial Friend Class Form2
	Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Line3.BackColor = Me.BackColor
		' Subtracting its own height puts this form's bottom edge on Form1's top edge.
		Me.Top = Form1.Top - Me.Height
		Me.Left = Form1.Left
	End Sub
End Class
