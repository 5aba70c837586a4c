''' <summary>
''' Runs the prologue scenes of PrologueClass through Player.Play, whose timer stands in for the
''' player's clicks, and checks the lines, speakers and pictures that GamenSet puts on frmMain. Each
''' tick handler acts only while a scene is waiting, so each line is noted once. The skip test
''' checks the skip button against SkipOK, and the registration test fills in frmTodokedeYoushi
''' while Start2 waits on it.
''' </summary>
Public Class PrologueTests

    ''' <summary>Clicks through a scene and notes each line as role:serif, with its picture.</summary>
    Private Function Lines(ByVal Scene As Action, ByVal Pictures As List(Of Image)) As List(Of String)
        Dim f = Senkyo.My.Forms.frmMain
        Dim Seen As New List(Of String)
        f.Show()
        Play(Scene, Sub()
                        ' While NextScene is still True, GamenSet has not yet taken the last
                        ' click, so noting the line now would count it twice.
                        If senkyo.NextScene Then Return
                        Seen.Add(f.lblRole.Text & ":" & f.lblSerif.Text)
                        Pictures.Add(f.PictureBox1.Image)
                        Click(f.lblSerif)
                    End Sub)
        Return Seen
    End Function

    <Fact>
    Sub Start1_StepsOnClicksBesideTheLetter()
        Dim Pictures As New List(Of Image)
        senkyo.SkipOK = False
        Dim Seen = Lines(AddressOf New PrologueClass().Start1, Pictures)

        ' Start1 passes no role, so each line has an empty speaker, and the same Image object in
        ' every entry shows that the omitted pictures kept the first one.
        Assert.Equal(6, Seen.Count)
        Assert.StartsWith(":僕の元に一通の手紙が届いた", Seen(0))
        Assert.All(Seen, Sub(Line) Assert.StartsWith(":", Line))
        Assert.NotNull(Pictures(0))
        Assert.All(Pictures, Sub(Picture) Assert.Same(Pictures(0), Picture))
        Assert.False(Senkyo.My.Forms.frmMain.btnSkip.Visible)
    End Sub

    <Fact>
    Sub Start3_KeepsTheLastSpeakerAndPictureWhereNoneIsPassed()
        Dim Pictures As New List(Of Image)
        senkyo.SkipOK = False
        senkyo.YourMei = "太郎"
        Dim Seen = Lines(AddressOf New PrologueClass().Start3, Pictures)
        ' Timer1 is switched off so its ticks don't reach the tests that follow.
        Senkyo.My.Forms.frmMain.Timer1.Enabled = False

        Assert.Equal(22, Seen.Count)
        Assert.Equal(":…と、そのときだった。", Seen(2))
        ' YourMei, set above, appears in the line and as the speaker's role on the next one.
        Assert.Equal("菜海:太郎ちゃ～ん、いるか～い?", Seen(3))
        Assert.Equal("太郎:ナミ!?", Seen(4))
        Assert.StartsWith(":こいつは白井菜海。", Seen(5))
        Assert.StartsWith("菜海:選挙活動をする時間と場所によって", Seen(19))
        ' Same and NotSame compare Image objects, so the picture changes at entries 3 and 10, and
        ' the entries between keep it.
        Assert.Same(Pictures(0), Pictures(2))
        Assert.NotSame(Pictures(2), Pictures(3))
        Assert.Same(Pictures(3), Pictures(9))
        Assert.NotSame(Pictures(9), Pictures(10))
    End Sub

    <Fact>
    Sub SkipButton_RunsThroughTheSkippableLinesOnly()
        Dim f = Senkyo.My.Forms.frmMain
        Dim Shown As New List(Of Boolean)
        Dim Seen As New List(Of String)
        senkyo.SkipOK = True
        f.Show()
        Dim Prologue As New PrologueClass
        For Each Scene As Action In New Action() {AddressOf Prologue.Start1, AddressOf Prologue.Start3}
            Play(Scene, Sub()
                            If senkyo.NextScene Then Return
                            Seen.Add(f.lblSerif.Text)
                            Shown.Add(f.btnSkip.Visible)
                            If f.btnSkip.Visible Then f.btnSkip.PerformClick() Else Click(f.lblSerif)
                        End Sub)
        Next
        f.Timer1.Enabled = False

        ' Start1: one line, then skipped to its end. Start3: one line, then on to the schedule lines.
        Assert.Equal(8, Seen.Count)
        Assert.Equal({True, True, False, False, False, False, False, False}, Shown)
        Assert.StartsWith("よ～し、そうとなったら", Seen(2))
        ' Skipping must leave SerifThruMode off, or every later GamenSet would run on without
        ' waiting for a click.
        Assert.False(senkyo.SerifThruMode)
    End Sub

    <Fact>
    Sub Start2_RegistrationRefusesAnEmptyNameAndTakesARealOne()
        Dim f = Senkyo.My.Forms.frmMain
        Dim Seen As New List(Of String)
        f.Show()
        Play(AddressOf New PrologueClass().Start2,
             Sub()
                 Dim Youshi = Senkyo.My.Forms.frmTodokedeYoushi
                 If Not Youshi.Visible Then Return
                 ' The Boolean entries become the strings "True" and "False"; 0.5 is frmMain's
                 ' opacity while the form is open, and it is 1.0 again once the form closes.
                 Seen.Add(f.Opacity & " " & Youshi.btnTeisyutsu.Enabled)
                 Youshi.txtSei.Text = "山田"
                 Seen.Add(Youshi.btnTeisyutsu.Enabled)
                 Youshi.txtMei.Text = "花子"
                 Seen.Add(Youshi.btnTeisyutsu.Enabled)
                 Youshi.btnTeisyutsu.PerformClick()
             End Sub)

        Assert.Equal({"0.5 False", "False", "True"}, Seen)
        Assert.Equal("山田", senkyo.YourSei)
        Assert.Equal("花子", senkyo.YourMei)
        Assert.Equal(1.0, f.Opacity)
    End Sub

End Class
