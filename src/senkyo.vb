''' <summary>
''' The state that the forms share, and the start: the opening scenes, the 14-day campaign and
''' the vote count.
''' </summary>
Module senkyo

    Public NextScene As Boolean         ' セリフ欄のクリックで次へ
    Public YoteiKettei As Boolean       ' 決定ボタンが押された
    Public SerifThruMode As Boolean     ' スキップ中はセリフを待たない
    Public SkipOK As Boolean
    Public WhenClosingEnd As Boolean
    Public YourSei, YourMei As String
    Public HighScore As Integer
    Public TourakuFLG As Boolean
    Public Basyo() As String = {"", "北地区", "東地区", "西地区", "南地区"}
    Public TouhyouSousuu(4) As Integer
    ' 有権者(地区 1-4, 番号 1-500, 1:支持 2:関心のある政策 3:外出する時間帯 4:投票意欲)
    Public Yukensya(4, 500, 4) As Single

    Sub Main()
        HighScore = Val(GetSetting("PrireZa", "Senkyo", "HighScore", "0"))
        SkipOK = (GetSetting("PrireZa", "Senkyo", "PastScore") <> "")
        WhenClosingEnd = True
        YukensyaSet()

        frmMain.Show()
        Dim Prologue As New PrologueClass
        Prologue.Start1()
        Prologue.Start2()
        Prologue.Start3()

        Senkyosen()

        frmKaihyou.Show()
        Application.Run(frmMain)
    End Sub

    '=================================================
    ' ダイアログ

    ''' <summary>
    ''' Shows one line. A role or picture that is passed replaces the last one; an omitted one
    ''' keeps it. Waits for a click unless SerifThruMode is on.
    ''' </summary>
    Sub GamenSet(ByVal Serif As String, Optional ByVal Role As String = Nothing, Optional ByVal Picture As String = Nothing)
        frmMain.lblSerif.Text = Serif
        If Role IsNot Nothing Then frmMain.lblRole.Text = Role
        If Picture IsNot Nothing Then frmMain.PictureBox1.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "data", Picture))
        Do Until NextScene Or SerifThruMode
            Wait(10)
        Loop
        NextScene = False
    End Sub

    Sub HalfOut()
        frmMain.Opacity = 0.5
    End Sub

    Sub Wait(ByVal ms As Integer)
        Dim Tokei As Stopwatch = Stopwatch.StartNew()
        Do While Tokei.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    '=================================================
    ' 選挙活動

    Sub YukensyaSet()
        Dim d, v As Integer
        Randomize()
        For d = 1 To 4
            For v = 1 To 500
                Yukensya(d, v, 1) = Rnd() / 2               ' 新人なので支持は0.5未満
                Yukensya(d, v, 2) = Int(Rnd() * 4) + 1      ' RadioSeisaku1-4
                Yukensya(d, v, 3) = Int(Rnd() * 3) + 1      ' 1:朝 2:昼 3:夕
                Yukensya(d, v, 4) = Rnd()
            Next v
        Next d
    End Sub

    Sub Senkyosen()
        Dim Day, d, v As Integer
        frmMain.lblCountDown.Visible = True
        frmMain.lblTime.Visible = True
        For Day = 1 To 14
            Ichinichi(Day)
        Next Day

        TouhyouSousuu(0) = 0
        For d = 1 To 4
            TouhyouSousuu(d) = 0
            For v = 1 To 500
                If Yukensya(d, v, 4) >= 0.5 Then TouhyouSousuu(d) += 1
            Next v
            TouhyouSousuu(0) += TouhyouSousuu(d)
        Next d
    End Sub

    Sub Ichinichi(ByVal Day As Integer)
        Dim Jikan, Chiku, Seisaku, Ninzuu As Integer
        Dim Yotei() As ComboBox = {Nothing, frmMain.boxYotei1, frmMain.boxYotei2, frmMain.boxYotei3}
        Dim JikanMei() As String = {"", "朝", "昼", "夕"}

        frmMain.lblCountDown.Text = "投票日まであと" & (15 - Day) & "日"
        frmMain.lblTime.Text = Format(Day, "00") & "日目"
        frmMain.lblTime.ImageIndex = 3
        frmMain.YoteiBox.Text = Day & "日目の予定"
        For Jikan = 1 To 3
            Yotei(Jikan).SelectedIndex = -1
        Next Jikan
        Kettei(frmMain.YoteiBox)

        For Jikan = 1 To 3
            frmMain.lblTime.ImageIndex = Jikan - 1
            Kettei(frmMain.TargetBox)
            Chiku = Erabi(frmMain.TargetBox)
            If Yotei(Jikan).SelectedItem = "街頭演説" Then
                Kettei(frmMain.SeisakuBox)
                Seisaku = Erabi(frmMain.SeisakuBox)
                Ninzuu = Enzetsu(Chiku, Seisaku, Jikan)
                frmMain.lblInfo.Text = Basyo(Chiku) & "で街頭演説" & vbCrLf & "政策:" & frmMain.SeisakuBox.Controls("RadioSeisaku" & Seisaku).Text
            Else
                Ninzuu = SenkyoCar(Chiku)
                frmMain.lblInfo.Text = Basyo(Chiku) & "を選挙カーで回った"
            End If
            frmMain.lblInfo.Text &= vbCrLf & Ninzuu & "人の有権者に届いた"
            frmMain.boxSenkyoKatsudou.Text = Day & "日目 " & JikanMei(Jikan) & "の活動"
            frmMain.boxSenkyoKatsudou.Visible = True
        Next Jikan
    End Sub

    ''' <summary>Shows a box and waits until its 決定 button is pressed.</summary>
    Sub Kettei(ByVal Box As Control)
        Box.Visible = True
        Do Until YoteiKettei
            Wait(10)
        Loop
        YoteiKettei = False
        Box.Visible = False
    End Sub

    ''' <summary>The number of the checked radio button in a box (RadioBasyo1-4, RadioSeisaku1-4).</summary>
    Function Erabi(ByVal Box As Control) As Integer
        For Each Item As Control In Box.Controls
            If TypeOf Item Is RadioButton AndAlso CType(Item, RadioButton).Checked Then Return Val(Right(Item.Name, 1))
        Next
        Return 0
    End Function

    ''' <summary>
    ''' A speech reaches the voters of the district who are out at that part of the day: much for
    ''' those who care about the policy, a little for the others.
    ''' </summary>
    Function Enzetsu(ByVal Chiku As Integer, ByVal Seisaku As Integer, ByVal Jikan As Integer) As Integer
        Dim v, Ninzuu As Integer
        For v = 1 To 500
            If Yukensya(Chiku, v, 3) = Jikan Then
                Shiji(Chiku, v, If(Yukensya(Chiku, v, 2) = Seisaku, 0.2, 0.05))
                Ninzuu += 1
            End If
        Next v
        Return Ninzuu
    End Function

    ''' <summary>The campaign car reaches every voter of the district a little.</summary>
    Function SenkyoCar(ByVal Chiku As Integer) As Integer
        Dim v As Integer
        For v = 1 To 500
            Shiji(Chiku, v, 0.02)
        Next v
        Return 500
    End Function

    Sub Shiji(ByVal Chiku As Integer, ByVal v As Integer, ByVal Agari As Single)
        Yukensya(Chiku, v, 1) = Math.Min(1, Yukensya(Chiku, v, 1) + Agari)
    End Sub

End Module
