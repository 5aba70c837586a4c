''' <summary>
''' The candidacy registration form: the player writes a family and a given name and submits them.
''' </summary>
Public Class frmTodokedeYoushi

	Private Sub txtChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSei.TextChanged, txtMei.TextChanged
		' 姓と名の両方が書かれるまで提出できない
		btnTeisyutsu.Enabled = (txtSei.Text <> "" And txtMei.Text <> "")
	End Sub

	Private Sub btnTeisyutsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTeisyutsu.Click
		YourSei = txtSei.Text
		YourMei = txtMei.Text
		Me.Close()
	End Sub
End Class
