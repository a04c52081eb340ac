Partial Friend Class frmAboutUpdate

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub frmAboutUpdate_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The title and version are read from assembly info as frmMain_Load builds them.
		lblTitle.Text = My.Application.Info.Title & " " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString
		lblCompany.Text = "改进: " & My.Application.Info.CompanyName
	End Sub
End Class
