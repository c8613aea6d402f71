Partial Public Class Form1

	''' <summary>
	''' All controls and window settings come from InitializeComponent in Form1.Designer.vb.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

End Class
