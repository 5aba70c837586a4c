''' <summary>
''' Turns clicks and selections on the dialogue form into flags: clicking the text, picture or form
''' requests the next scene, the three buttons confirm the schedule, and the skip button also
''' switches on pass-through mode; a timer drives looping MIDI and closing stops it.
''' </summary>
Public Class frmMain

	'=================================================
	' ダイアログ制御関連
	Private Sub lblSerif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSerif.Click, lblRole.Click, PictureBox1.Click, Me.Click
		senkyo.NextScene = True
	End Sub

	Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
		senkyo.YoteiKettei = True
	End Sub

	Private Sub boxChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxYotei1.SelectedIndexChanged, boxYotei2.SelectedIndexChanged, boxYotei3.SelectedIndexChanged
		' Button1 is enabled only when none of the three schedule boxes has an empty selection,
		' and a change in any box re-checks all three.
		If (boxYotei1.SelectedItem = "" Or boxYotei2.SelectedItem = "" Or boxYotei3.SelectedItem = "") Then
			' どれかが空
			Button1.Enabled = False
		Else
			' 全部選択されている
			Button1.Enabled = True
		End If
	End Sub

	'=================================================
	' 基本動作に関する

	Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		MyMidi.Stopmidi()
		' End exits the whole program at once, so the MIDI is stopped first.
		If WhenClosingEnd Then
			End
		End If
	End Sub
	Private Sub btnSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkip.Click
		' Setting the mode before NextScene means skip mode is already on when the scene advance
		' is requested.
		SerifThruMode = True
		NextScene = True
	End Sub


	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		MyMidi.PlayLoopMidi()
	End Sub

	Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub
End Class
