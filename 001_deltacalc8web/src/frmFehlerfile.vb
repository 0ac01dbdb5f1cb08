' Form that calls LoadResstrings on itself when loading, then shows the value of fehlerfile in
' RichTextBox1, and closes when Command1 is clicked.
Option Strict Off
Option Explicit On

Friend Class frmFehlerfile
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
	
	Private Sub frmFehlerfile_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Call LoadResstrings(Me)
		' Any text already in the box is replaced by fehlerfile as it stands at load time.
		RichTextBox1.Text = fehlerfile
		
	End Sub
End Class
