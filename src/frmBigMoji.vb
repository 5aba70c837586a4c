''' <summary>
''' The banner over the vote count: 当選 or 落選, closing itself after a short wait.
''' </summary>
Public Class frmBigMoji

	Private Sub frmBigMoji_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
		If TourakuFLG Then
			Label1.Text = "当選"
		Else
			Label1.Text = "落選"
		End If
		Wait(2000)
		Me.Close()
	End Sub
End Class
