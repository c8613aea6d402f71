Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

	<Fact>
	Public Sub StartOpensTestWindowAndClosingEndsIt()
		Dim form As Form = Nothing, label As Control = Nothing
		' Handles the first idle event once the message loop is running: it records the first open
		' form and its Label1, then closes the form so the loop can end.
		Dim closeOnIdle As EventHandler = Sub()
			If form IsNot Nothing Then Return
			form = Application.OpenForms(0)
			label = form.Controls("Label1")
			form.Close()
		End Sub
		AddHandler Application.Idle, closeOnIdle
		' This blocks until the form closes, so the asserts below read values captured by the
		' handler.
		GetType(TestApplication.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
		RemoveHandler Application.Idle, closeOnIdle
		Assert.Equal("Test", form.Text)
		Assert.Equal("Версия 2.0", label.Text)
		Assert.True(form.IsDisposed)
	End Sub

End Class
