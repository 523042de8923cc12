Public Class Form1

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	''' <summary>
	''' Windows Forms requires a single-threaded apartment thread.
	''' </summary>
	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New Form1)
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' Text reads each list's currently selected item.
		lblOut.Text = "You are " & lbxAdv.Text & " " & lbxAdj.Text & "!!"
	End Sub
End Class
