''' <summary>
''' Plays the story's opening as three scene methods that send text lines to GamenSet, sometimes
''' with a speaker name and an image file as extra arguments. Start1 and Start3 show frmMain's skip
''' button only when SkipOK is True, then hide it and set SerifThruMode to False. Start2 calls
''' HalfOut, opens frmTodokedeYoushi as a modal dialog, then sets frmMain.Opacity to 1.
''' </summary>
Public Class PrologueClass

    Sub Start1()

        If (SkipOK = True) Then
            frmMain.btnSkip.Visible = True
        End If

        GamenSet("僕の元に一通の手紙が届いたのは、サラリーマン生活もそろそろマンネリ化してきたときだった。", "", "tegami.dat")
        GamenSet("差出人不明の手紙にはこう書いてあった。" & vbCrLf & _
                 "『このたび、貴君が住む大蒲田市で、市議会議員の補欠選挙が行われることになった。』")
        GamenSet("『現在、立候補者は1名しかいない。ついてはぜひ、貴君に対立候補として立候補していただきたいのだ。』")
        GamenSet("初めは何かのいたずらかと思ったが、同封されていた推薦書を見ると、自分の履歴が細かく書かれており、この差出人はどうやら僕の裁量を本格的に認めているらしいのだ。")
        GamenSet("僕の人生唯一の転機かもしれない。" & vbCrLf & "直感的にそう思った。")
        GamenSet("次の日僕は職場に退職願を出し、その足で市役所へ向かった。立候補届出用紙を受け取るためだ。")

        ' The button is hidden whatever SkipOK was, so the next scene shows it only if that scene
        ' turns it on again.
        frmMain.btnSkip.Visible = False

        SerifThruMode = False

    End Sub

    Sub Start2()

        HalfOut()

        frmTodokedeYoushi.ShowDialog()

        ' ShowDialog blocks until frmTodokedeYoushi closes, so full opacity comes back only after
        ' the dialog is dismissed.
        frmMain.Opacity = 1

    End Sub

    Sub Start3()

        If (SkipOK = True) Then
            frmMain.btnSkip.Visible = True
        End If

        GamenSet("僕は家の近くに、小さな事務所を構えた。", "", "jimusyo_outlook.dat")
        GamenSet("しかし…いったい、このあとどのように活動すればよいのだろう。" & vbCrLf & _
                 "立候補を済ませ、あとには引けない状態になった今、不安ばかりがつのっていく。")
        GamenSet("…と、そのときだった。")

        frmMain.Timer1.Enabled = True

        ' PlayLoopMidi is called without arguments, so the file name reaches it through MidiName,
        ' which must be set first.
        MidiName = "mugi.mid"

        PlayLoopMidi()

        GamenSet(YourMei & "ちゃ～ん、いるか～い?", "菜海", "nami_jimusyo_in.dat")
        GamenSet("ナミ!?", YourMei)
        GamenSet("こいつは白井菜海。" & vbCrLf & _
                 "大学の後輩で、僕が4年生の頃に、ちょっと付き合ってた、まぁ、言ってみれば「モトカノ」だ。", "")
        GamenSet("新聞見たよ～。" & YourMei & "ちゃん、立候補したんだね。", "菜海")
        GamenSet("あ…ああ、そうなんだ。なんというか、その、成り行きでね。", YourMei)
        GamenSet("で、秘書とか、選挙カーのウグイス嬢とか、手配できてるの?", "菜海")
        GamenSet("いや…まだ何にも…。まぁ、中に入れよ。", YourMei)
        GamenSet("やっぱりね。…ねぇ、私がやってあげようか!!", "菜海", "nami_jimusyo_tsukue.dat")
        GamenSet("な、なんだって!?" & vbCrLf & _
                 "たしかに菜海は政経学科卒業で、政治に詳しいだろうから、心強いと思うよ。" & vbCrLf & _
                 "だけど…君の事を雇えるような資金は…ないんだ。", YourMei)
        GamenSet("何言ってるのよ。お金なんて要らないわよ。私はただ…", "菜海")
        GamenSet("えっ?", YourMei)
        GamenSet("…なんでもない!! ねぇ、やってあげる、って言ってんだから、やらせてよ。いいでしょ?", "菜海")
        GamenSet("確かに…断る理由は無い。よし、ここは菜海を頼ってみるか。", "")

        ' Hiding the button here, partway through the scene, means the scheduling lines below are
        ' shown without it, whatever SkipOK is.
        frmMain.btnSkip.Visible = False

        SerifThruMode = False

        GamenSet("よ～し、そうとなったら早速、明日のスケジュールを決めちゃおう。", "菜海", "nami_yotei.dat")
        GamenSet("明日の予定??", YourMei)
        GamenSet("そう。行動できる場所と時間は限られてるんだから、一日を効率よく使うための予定を綿密に立てなきゃ。", "菜海")
        GamenSet("選挙活動をする時間と場所によって、有権者の訴求点も違うはずよ。" & vbCrLf & _
                 "たとえば、朝だったら駅に集まるサラリーマンに向けて減税を訴える、昼だったら住宅街で児童福祉を訴えるとかね。")
        GamenSet("なるほど…さすがに、それはよく考えなければいけないな。", YourMei)
        GamenSet("とりあえず、1日を3分割して決めようよ。朝と、昼過ぎと、夕方ね。", "菜海")

    End Sub

End Class
