''' <summary>
''' Picks an adverb and an adjective in the form's list boxes by control name, clicks the button,
''' then checks the label's compliment text.
''' </summary>
Public Class Form1Tests
	<Fact> Public Sub OkWritesTheCompliment()
		Using form As New ListBoxwithAdverb.Form1
			form.Show()
			CType(form.Controls("lbxAdv"), ListBox).SelectedItem = "very"
			CType(form.Controls("lbxAdj"), ListBox).SelectedItem = "cute"
			CType(form.Controls("Button1"), Button).PerformClick()
			Assert.Equal("You are very cute!!", form.Controls("lblOut").Text)
		End Using
	End Sub
End Class
