' Animates a vote count when the form loads, then records the result and passes a summary to
' frmMain. Kaihyou shows the form first, then tallies rooms 1 to 4 in turn with pauses. After the
' count it sets TourakuFLG, saves scores and shows frmBigMoji modally before closing.
Option Strict Off
Option Explicit On

Public Class frmKaihyou
    Inherits System.Windows.Forms.Form

    Private Sub frmKaihyou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kaihyou()
    End Sub

    Sub Kaihyou()
        Dim i, Count, Total, Element As Integer
        Dim buffer As String
        ' Index 0 of bar and lbl is the overall total and 1 to 4 are the rooms, so both arrays
        ' must keep the same order.
        Dim bar(4) As ProgressBar
        Dim lbl(4) As Label

        buffer = ""
        Label2.Text = YourSei & " " & YourMei & "　候補 得票数"

        bar(1) = barKita            '北間暮の得票数表示バー
        bar(2) = barHigashi
        bar(3) = barNishi
        bar(4) = barMinami
        bar(0) = barTouraku

        lbl(1) = lblKita
        lbl(2) = lblHigashi
        lbl(3) = lblNishi
        lbl(4) = lblMinami
        lbl(0) = lblTouraku

        ' Shown counts are multiplied by 100, so a TouhyouSousuu of 5 displays as "0票/500票".
        lbl(0).Text = "0票/" & TouhyouSousuu(0) * 100 & "票"
        bar(0).Maximum = TouhyouSousuu(0)
        For i = 1 To 4              '各職員室ごとの設定
            bar(i).Value = 0
            bar(i).Maximum = TouhyouSousuu(i)
            lbl(i).Text = "0票/" & TouhyouSousuu(i) * 100 & "票"
        Next i

        ' Showing and pumping messages here paints the form before the blocking count loop. It is
        ' hidden first, as Mono maps no window for a Show inside the form's own Load.
        Me.Visible = False
        Me.Show()                   '表示ウィンドウの初期設定処理
        System.Windows.Forms.Application.DoEvents()


        Total = 0                   '全有権者カウンタ初期化

        For i = 1 To 4              '各職員室ごとの開票モード

            Count = 0               '各職員室カウンタ初期化
            For Element = 1 To 500
                ' An entry counts only when both field 4 and field 1 are at least 0.5, and Element
                ' runs from 1 to 500 in each room.
                If Yukensya(i, Element, 4) >= 0.5 And Yukensya(i, Element, 1) >= 0.5 Then
                    Count = Count + 1   '北職員室得票数カウンタをインクリメント
                    Total = Total + 1   '全得票数カウンタインクリメント
                    ' ProgressBar rejects a Value above Maximum, so Count must stay within
                    ' TouhyouSousuu(i).
                    bar(i).Value = Count          '北得票数プログレスバー設定
                    lbl(i).Text = Count * 100 & "票/" & TouhyouSousuu(i) * 100 & "票"
                    bar(0).Value = Total
                    lbl(0).Text = Total * 100 & "票/" & TouhyouSousuu(0) * 100 & "票"
                    Wait(10)
                End If

            Next Element

            buffer &= Basyo(i) & "得票数:" & ControlChars.CrLf & " " & Count * 100 & "票/" & TouhyouSousuu(i) * 100 & "票" & ControlChars.CrLf
            Wait(1000)

        Next i

        buffer &= ControlChars.CrLf & "全得票数:" & Total * 100 & "票/" & TouhyouSousuu(0) * 100 & "票" & ControlChars.CrLf & ControlChars.CrLf & "(開票率100%)"
        TourakuFLG = False

        ' Winning needs more than half: with a total of 9, Total 5 gives 10 > 9 and wins, while
        ' Total 4 gives 8 and does not.
        If Total * 2 > TouhyouSousuu(0) Then TourakuFLG = True

        SaveSetting("PrireZa", "Senkyo", "PastScore", Total.ToString)

        ' HighScore only ever rises.
        If Total > HighScore Then HighScore = Total
        SaveSetting("PrireZa", "Senkyo", "HighScore", HighScore.ToString)

        frmBigMoji.Label1.Text = ""
        frmBigMoji.Top = Me.Top + (Me.Height / 3.5)
        frmBigMoji.Left = Me.Left
        ' ShowDialog blocks, so frmMain is updated only after frmBigMoji closes.
        frmBigMoji.ShowDialog()
        frmMain.boxSenkyoKatsudou.Text = "開票速報"
        frmMain.lblInfo.Text = buffer
        Me.Close()

End Sub
End Class
