''' <summary>
''' Checks the day loop Ichinichi and the two ways of reaching voters, Enzetsu and SenkyoCar, on a
''' fixed set of voters in place of the random ones from YukensyaSet. The tick handler answers each
''' box that Kettei shows, choosing with the radio buttons that Erabi reads. Support is compared to
''' five decimal places because Yukensya holds Singles.
''' </summary>
Public Class SenkyosenTests

    ''' <summary>Voter v of every district: support 0.1, policy (v Mod 4) + 1, out at part (v Mod 3) + 1.</summary>
    Private Sub SetVoters()
        ' Worked through: voter 1 has policy 2 and is out at 昼, voter 2 has policy 3 at 夕, voter 3
        ' has policy 4 at 朝, and voter 5 has policy 2 at 夕.
        For d = 1 To 4
            For v = 1 To 500
                senkyo.Yukensya(d, v, 1) = 0.1
                senkyo.Yukensya(d, v, 2) = (v Mod 4) + 1
                senkyo.Yukensya(d, v, 3) = (v Mod 3) + 1
                senkyo.Yukensya(d, v, 4) = 1
            Next
        Next
    End Sub

    <Fact>
    Sub Ichinichi_RunsADayOnThePlayersChoices()
        Dim f = Senkyo.My.Forms.frmMain
        Dim Enabled As New List(Of Boolean)
        SetVoters()
        f.Show()
        ' 朝 街頭演説, 昼 選挙カー, 夕 街頭演説; 東地区 and 次世代育成、治安改善 each time.
        Play(Sub() senkyo.Ichinichi(1),
             Sub()
                 ' If YoteiKettei is still True, Kettei has not yet taken the last press.
                 If senkyo.YoteiKettei Then Return
                 If f.YoteiBox.Visible Then
                     Enabled.Add(f.Button1.Enabled)
                     f.boxYotei1.SelectedIndex = 0
                     Enabled.Add(f.Button1.Enabled)
                     f.boxYotei2.SelectedIndex = 1
                     Enabled.Add(f.Button1.Enabled)
                     f.boxYotei3.SelectedIndex = 0
                     Enabled.Add(f.Button1.Enabled)
                     f.Button1.PerformClick()
                 ElseIf f.TargetBox.Visible Then
                     ' RadioBasyo2 gives district 2, Basyo(2) = 東地区, and RadioSeisaku3 gives
                     ' policy 3.
                     f.RadioBasyo2.Checked = True
                     f.Button2.PerformClick()
                 ElseIf f.SeisakuBox.Visible Then
                     f.RadioSeisaku3.Checked = True
                     f.Button3.PerformClick()
                 End If
             End Sub)

        ' Button1 is enabled only once all three parts of the day have a choice.
        Assert.Equal({False, False, False, True}, Enabled)
        Assert.Equal("投票日まであと14日", f.lblCountDown.Text)
        Assert.Equal("01日目", f.lblTime.Text)
        Assert.Equal("1日目の予定", f.YoteiBox.Text)
        Assert.StartsWith("東地区で街頭演説", f.lblInfo.Text)
        ' Voter 2 gets 0.2 from the 夕 speech on its policy and 0.02 from the 昼 car; voter 3, with
        ' another policy, gets 0.05 from the 朝 speech.
        Assert.Equal(0.1 + 0.2 + 0.02, senkyo.Yukensya(2, 2, 1), 5)     ' 夕, that policy
        Assert.Equal(0.1 + 0.05 + 0.02, senkyo.Yukensya(2, 3, 1), 5)    ' 朝, another policy
        Assert.Equal(0.1 + 0.02, senkyo.Yukensya(2, 1, 1), 5)           ' 昼: the car only
        Assert.Equal(0.1, senkyo.Yukensya(1, 2, 1), 5)
    End Sub

    <Fact>
    Sub Enzetsu_RaisesThatDistrictAtThatPartOfTheDayAndThePolicyMost()
        SetVoters()
        senkyo.Yukensya(3, 2, 1) = 0.9

        ' 167 voters have v Mod 3 = 2, namely v = 2, 5, … 500, which is (500 − 2) / 3 + 1; voter 2
        ' would go from 0.9 to 1.1, and Shiji holds it at 1.
        Assert.Equal(167, senkyo.Enzetsu(3, 3, 3))
        Assert.Equal(1.0, senkyo.Yukensya(3, 2, 1), 5)      ' policy 3, 夕: +0.2, never above 1
        Assert.Equal(0.15, senkyo.Yukensya(3, 5, 1), 5)     ' policy 2, 夕: +0.05
        Assert.Equal(0.1, senkyo.Yukensya(3, 1, 1), 5)      ' out at 昼
        Assert.Equal(0.1, senkyo.Yukensya(2, 2, 1), 5)      ' another district
    End Sub

    <Fact>
    Sub SenkyoCar_RaisesEveryVoterOfThatDistrictALittle()
        SetVoters()
        senkyo.Yukensya(4, 7, 1) = 0.99

        ' SenkyoCar counts all 500 voters whatever their support, and 0.99 + 0.02 is held at 1.
        Assert.Equal(500, senkyo.SenkyoCar(4))
        Assert.Equal(0.12, senkyo.Yukensya(4, 1, 1), 5)
        Assert.Equal(0.12, senkyo.Yukensya(4, 500, 1), 5)
        Assert.Equal(1.0, senkyo.Yukensya(4, 7, 1), 5)
        Assert.Equal(0.1, senkyo.Yukensya(1, 1, 1), 5)
    End Sub

End Class
