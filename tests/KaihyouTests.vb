Public Class KaihyouTests

    ''' <summary>Sets who votes for the player in each district, then counts as the start does.</summary>
    Private Sub Count(ByVal Votes() As Integer, ByVal Sousuu() As Integer)
        Array.Clear(senkyo.Yukensya, 0, senkyo.Yukensya.Length)
        For d = 1 To 4
            For v = 1 To Votes(d)
                senkyo.Yukensya(d, v, 1) = 0.5
                senkyo.Yukensya(d, v, 4) = 0.5
            Next
            senkyo.Yukensya(d, 500, 1) = 0.9    ' supports the player, but won't vote
            senkyo.Yukensya(d, 499, 4) = 0.9    ' will vote, for the other candidate
        Next
        senkyo.TouhyouSousuu = Sousuu
        senkyo.YourSei = "山田"
        senkyo.YourMei = "太郎"
        Senkyo.My.Forms.frmBigMoji = Nothing     ' a new banner, as in a new game
        Senkyo.My.Forms.frmKaihyou.Show()
    End Sub

    <Fact>
    Sub Kaihyou_CountsEachDistrictAndAMajorityWins()
        Dim f = Senkyo.My.Forms.frmMain
        senkyo.HighScore = 10
        Count({0, 3, 0, 1, 0}, {6, 4, 0, 2, 0})

        Assert.Equal("開票速報", f.boxSenkyoKatsudou.Text)
        Assert.Equal("北地区得票数:" & vbCrLf & " 300票/400票" & vbCrLf &
                     "東地区得票数:" & vbCrLf & " 0票/0票" & vbCrLf &
                     "西地区得票数:" & vbCrLf & " 100票/200票" & vbCrLf &
                     "南地区得票数:" & vbCrLf & " 0票/0票" & vbCrLf & vbCrLf &
                     "全得票数:400票/600票" & vbCrLf & vbCrLf & "(開票率100%)", f.lblInfo.Text)
        Assert.True(senkyo.TourakuFLG)
        Assert.Equal("当選", Senkyo.My.Forms.frmBigMoji.Label1.Text)
        Assert.Equal("4", GetSetting("PrireZa", "Senkyo", "PastScore"))
        ' The best score stands unless beaten.
        Assert.Equal(10, senkyo.HighScore)
        Assert.Equal("10", GetSetting("PrireZa", "Senkyo", "HighScore"))
    End Sub

    <Fact>
    Sub Kaihyou_ATieLosesAndABeatenHighScoreIsReplaced()
        senkyo.HighScore = 1
        Count({0, 0, 2, 0, 0}, {4, 0, 4, 0, 0})

        Assert.False(senkyo.TourakuFLG)
        Assert.Equal("落選", Senkyo.My.Forms.frmBigMoji.Label1.Text)
        Assert.Equal(2, senkyo.HighScore)
        Assert.Equal("2", GetSetting("PrireZa", "Senkyo", "HighScore"))
    End Sub

End Class
