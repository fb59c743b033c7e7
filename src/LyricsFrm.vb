' Once loaded, the form collects its word labels into four arrays, and clicking its image asks the
' Windows shell to open a web address.
Option Strict Off
Option Explicit On
Friend Class LyricsFrm
	Inherits System.Windows.Forms.Form
	Public CWordOne() As System.Windows.Forms.Label
	Public CWordTwo() As System.Windows.Forms.Label
	Public CWordThree() As System.Windows.Forms.Label
	Public CWordFour() As System.Windows.Forms.Label
	''' <summary>
	''' Binds the ANSI entry point of shell32, so the window handle travels as a 32-bit Integer.
	''' </summary>
	Private Declare Function ShellExecute Lib "shell32.dll"  Alias "ShellExecuteA"(ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
	
	Private Sub LyricsFrm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' All four arrays stay Nothing until Load runs.
		CWordOne = ControlArrayUtils.getControlArray(Me, "CWordOne")
		CWordTwo = ControlArrayUtils.getControlArray(Me, "CWordTwo")
		CWordThree = ControlArrayUtils.getControlArray(Me, "CWordThree")
		CWordFour = ControlArrayUtils.getControlArray(Me, "CWordFour")
	End Sub
	
	Private Sub Image1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image1.Click
		' The "open" verb hands the address to the shell's registered handler, and the result is
		' discarded.
		ShellExecute(Me.Handle.ToInt32, "open", "http://www.hymnsite.example", "", "", 0)
	End Sub
End Class
