''' <summary>
''' Runs a zodiac form with two independent parts: a matching game and a name lookup. In the game,
''' each of twelve combo boxes has one fixed answer string, and its change handler shows the paired
''' t control on a match and the paired x control otherwise; Button13 then clears every box and
''' hides all twenty-four markers. In the lookup, search_Click compares TextBox1's text with fifteen
''' sign-name strings, shows one of twelve i controls and puts that sign's story into Label1, or
''' shows an error text with every i control hidden. The only shared state is the Visible flag of
''' these controls and the text of Label1. Form1_Load starts looping background audio when the form
''' opens.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Runs on every selection change, including the clears done by Button13. Text is compared
    ''' exactly against one answer, so once this handler has run, exactly one of t1 and x1 is
    ''' visible. Picking the answer shows t1; any other entry, or the empty Text left by a clear,
    ''' shows x1. The answer here is the same string that search_Click stores in Ram, not the one it
    ''' stores in Aries, so Text holding the Aries string would count as wrong.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.Text = "白羊座" Then
            t1.Visible = True
            x1.Visible = False
        Else
            t1.Visible = False
            x1.Visible = True
        End If
       
    End Sub

    ''' <summary>
    ''' Same pattern with the t2/x2 pair. For example, picking the string that search_Click stores
    ''' in Pisces leaves t2 visible and x2 hidden. Picking any other entry flips both controls.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "雙魚座" Then
            t2.Visible = True
            x2.Visible = False
        Else
            t2.Visible = False
            x2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The answer is the string search_Click stores in Archer. Text holding its other name for the
    ''' same sign, the Sagittarius string, does not match here and would show x3.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "射手座" Then
            t3.Visible = True
            x3.Visible = False
        Else
            t3.Visible = False
            x3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ComboBox4 through ComboBox12 repeat the same two-branch test, each with its own t/x pair.
    ''' Only the answer string differs from one handler to the next.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.Text = "巨蟹座" Then
            t4.Visible = True
            x4.Visible = False
        Else
            t4.Visible = False
            x4.Visible = True
        End If
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.Text = "天秤座" Then
            t5.Visible = True
            x5.Visible = False
        Else
            t5.Visible = False
            x5.Visible = True
        End If
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.Text = "水瓶座" Then
            t6.Visible = True
            x6.Visible = False
        Else
            t6.Visible = False
            x6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The answer is the string search_Click stores in Capricorn. Text holding the Capricornus
    ''' spelling would not match and would show x7.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.Text = "摩羯座" Then
            t7.Visible = True
            x7.Visible = False
        Else
            t7.Visible = False
            x7.Visible = True
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        If ComboBox8.Text = "處女座" Then
            t8.Visible = True
            x8.Visible = False
        Else
            t8.Visible = False
            x8.Visible = True
        End If
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        If ComboBox9.Text = "金牛座" Then
            t9.Visible = True
            x9.Visible = False
        Else
            t9.Visible = False
            x9.Visible = True
        End If
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        If ComboBox10.Text = "獅子座" Then
            t10.Visible = True
            x10.Visible = False
        Else
            t10.Visible = False
            x10.Visible = True
        End If
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        If ComboBox11.Text = "雙子座" Then
            t11.Visible = True
            x11.Visible = False
        Else
            t11.Visible = False
            x11.Visible = True
        End If
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        If ComboBox12.Text = "天蠍座" Then
            t12.Visible = True
            x12.Visible = False
        Else
            t12.Visible = False
            x12.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the game tab. It clears each box's choice, so that picking the same name again is
    ''' a change, hides all 24 markers, then puts the placeholder back in each box.
    ''' The placeholder is in no Items list and is no row's answer.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Clearing a box that had a choice raises its SelectedIndexChanged. The handler then sees
        ' a Text that matches no answer and shows that box's x control.
        ComboBox1.SelectedIndex = -1
        ComboBox2.SelectedIndex = -1
        ComboBox3.SelectedIndex = -1
        ComboBox4.SelectedIndex = -1
        ComboBox5.SelectedIndex = -1
        ComboBox6.SelectedIndex = -1
        ComboBox7.SelectedIndex = -1
        ComboBox8.SelectedIndex = -1
        ComboBox9.SelectedIndex = -1
        ComboBox10.SelectedIndex = -1
        ComboBox11.SelectedIndex = -1
        ComboBox12.SelectedIndex = -1
        ' The hiding has to run after all twelve clears for that reason. If it ran first, the x
        ' controls just shown by the handlers would stay visible after the reset.
        t1.Visible = False
        t2.Visible = False
        t3.Visible = False
        t4.Visible = False
        t5.Visible = False
        t6.Visible = False
        t7.Visible = False
        t8.Visible = False
        t9.Visible = False
        t10.Visible = False
        t11.Visible = False
        t12.Visible = False
        x1.Visible = False
        x2.Visible = False
        x3.Visible = False
        x4.Visible = False
        x5.Visible = False
        x6.Visible = False
        x7.Visible = False
        x8.Visible = False
        x9.Visible = False
        x10.Visible = False
        x11.Visible = False
        x12.Visible = False

        ' Text is written only after the index is already -1. That way the placeholder is what
        ' each box displays once the reset ends.
        ComboBox1.Text = "選擇"
        ComboBox2.Text = "選擇"
        ComboBox3.Text = "選擇"
        ComboBox4.Text = "選擇"
        ComboBox5.Text = "選擇"
        ComboBox6.Text = "選擇"
        ComboBox7.Text = "選擇"
        ComboBox8.Text = "選擇"
        ComboBox9.Text = "選擇"
        ComboBox10.Text = "選擇"
        ComboBox11.Text = "選擇"
        ComboBox12.Text = "選擇"
    End Sub

    ''' <summary>
    ''' TextBox1.Text is compared exactly, with no trimming. Extra spaces or a line break typed into
    ''' the multiline box therefore fall through to the error branch.
    ''' </summary>
    Private Sub search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search.Click
        ' These fifteen strings cover twelve signs. Aries and Ram, Sagittarius and Archer, and
        ' Capricornus and Capricorn are pairs of alternate names. Each pair leads to the same i
        ' control and the same Label1 text, so either spelling finds the entry.
        Dim Aries As String = "牡羊座"
        Dim Taurus As String = "金牛座"
        Dim Gemini As String = "雙子座"
        Dim Cancer As String = "巨蟹座"
        Dim Leo As String = "獅子座"
        Dim Virgo As String = "處女座"
        Dim Libra As String = "天秤座"
        Dim Scorpio As String = "天蠍座"
        Dim Sagittarius As String = "人馬座"
        Dim Archer As String = "射手座"
        Dim Capricornus As String = "山羊座"
        Dim Capricorn As String = "摩羯座"
        Dim Aquarius As String = "水瓶座"
        Dim Pisces As String = "雙魚座"
        Dim Ram As String = "白羊座"

        ' Every matching branch assigns all twelve i controls, one True and the other eleven
        ' False, so the control from the previous lookup never stays visible. The order of the
        ' assignments differs between branches, but the end state is the same. For example, typing
        ' the Leo string leaves i5 shown and i1–i4 and i6–i12 hidden. The first branch whose
        ' string equals the text wins, and no two of the fifteen strings are equal, so the order
        ' of the tests never changes which branch runs.
        If TextBox1.Text = Aries Then
            i1.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "特寒里亞國王阿塔瑪斯和王妃涅佩拉結婚，兩人生了一對雙胞胎，但國王卻和特貝的公主伊諾娃有段婚外情，將涅佩拉王妃趕出宮，而迎立諾娃為新妃。當伊諾娃王妃有了自己的孩子後，乃決定要殺死前涅佩拉王妃所留下的唯一雙胞胎，（哥哥是普里克思，妹妹是赫雷）。她收買占卜師向國王告狀：若不將前王妃所生的孩子送給宙斯當祭品，眾神將大怒，則今年將鬧飢荒。涅佩拉知道後就向宙斯求救，於是宙斯就派天上的黃金牡羊去載這兩兄妹至天空彼方。因速度太快，妹妹跌落大海，牡羊就一邊回頭看妹妹，一邊守護著哥哥，而形成現今的牡羊座"

        ElseIf TextBox1.Text = Taurus Then
            ' The Taurus string selects i2. This is the same string that ComboBox9 uses as its
            ' answer in the game.
            i2.Visible = True
            i1.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "經希臘哈莫尼亞地方的貝納斯河，國王貝納斯有位美麗的公主赫洛蓓。有一天，公主和侍女們到野外摘花，玩耍，突然出現一隻如雪花般潔白的牛，以極溫柔的眼光望著赫洛蓓，其實這隻牛是仰慕公主美色的宙斯變的。一開始公主的確大吃一驚，但仍走向溫馴的牛隻身旁，輕輕撫摸牠。由於公牛顯得非常乖巧而溫馴，於是公主就放心的爬到牛背上試騎，忽然間牛奔跑了起來，最後跳進愛琴海。公主緊抱著牛，海裡生物皆出來向宙斯行禮，公主終於知道牛是宙斯的化身，到了克里特島後，就和宙斯舉行婚禮，化身為牛的宙斯和赫洛蓓公主過著幸福的日子"

        ElseIf TextBox1.Text = Gemini Then
            ' Here the eleven other controls are hidden before i3 is shown. The end state is the
            ' same as in branches that show their control first.
            i2.Visible = False
            i1.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            i3.Visible = True
            Label1.Text = "迷戀斯巴達王妃勒達美色的宙斯，為接近她而化身為天鵝，兩人生了一對雙胞胎－波拉克斯神子和人之子卡斯托。兩人皆是驍勇冒險的武士，經常聯手立下大功勳。他們二人也有一對雙胞胎堂弟－伊達斯和林克斯。一天四人準備去抓牛，他們抓了很多牛，並準備平分時，貪心的伊達斯和林克斯趁波拉克斯，卡斯托兄弟不備時，將牛全部帶回去。被激怒的兩對雙胞胎大起爭執，結果伊達斯用箭將卡斯托刺死。波拉克斯傷心得要隨卡斯托赴天國，但卻因為擁有永遠的生命而不能如願。他的悲痛感動了宙斯，乃為他們二人設立星座，分別住在天國和死亡之國"

        ElseIf TextBox1.Text = Cancer Then
            i4.Visible = True
            i2.Visible = False
            i3.Visible = False
            i1.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "宙斯和人間女孩阿克梅妮生了兒子海格拉斯，海格拉斯後來和德貝的公主結婚，生了小孩過著美滿的生活。由於宙斯正后赫拉的咒語，海格拉斯竟親手刃妻，自己也正欲自殺，宙斯為了讓他贖罪，乃任命為耶里斯特斯王，他必需經歷十二大冒險行動，其中第二項是制服住在沼澤中的怪物西多拉。西多拉是隻有九個頭的巨蛇，躲在沼澤附近的洞窟內，海格拉斯對其投火炬，激怒的西多拉乃吐毒氣攻擊，同住在沼澤裡的大巨蟹眼見西多拉苦戰，乃跳出咬海格拉斯的腳，結果巨蟹被踩碎，西多拉也被制服。赫拉因感傷牠的逝世，而在天上設立巨蟹座"

        ElseIf TextBox1.Text = Leo Then
            i5.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i1.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "宙斯和阿克梅妮所生之子海格拉斯，被任命為耶里斯特斯王，要去執行十二項困難的任務，第一個任務是制服在涅梅谷的不死食人獅，這隻獅子專吃家畜和村人，人人畏懼，以前曾有人來制服，但未見生還者。來到涅梅谷的海格拉斯也是迷了路好多天，才發現獅子的蹤跡。 海格拉斯欲射箭攻擊，但因獅皮太硬而無效。用劍砍劍也彎掉了，於是用橄欖樹製成粗棍，用力往獅頭打去，此時不怕弓劍的獅子也畏懼發怒的海格拉斯，被海格拉斯綁住脖子，終於被他擊退。女神赫拉為了感念這隻獅子，乃在天上設立了獅子星座"

        ElseIf TextBox1.Text = Virgo Then
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i1.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            i6.Visible = True
            Label1.Text = "農業女神得墨特爾和宙斯大帝育有一女普西芬妮，有一天普西芬妮在野地摘花時，有朵從為見過的美麗花朵正盛開著，正當她伸手要摘時，地面突然裂成好幾塊，就掉下去了。母親得墨特爾誓死也要找回失蹤的女兒而四處尋訪。看到所有事情經過的太陽神赫利俄斯乃告訴得墨特爾，因冥王海德斯欲娶普西芬妮為妻，而將她帶回地下，得墨特爾因為悲傷過度而使植物枯萎，大地一毛不生。宙斯看事態嚴重，乃向海德斯說情，可是海德斯在普西芬妮要走時，拿了冥界石榴給她吃，普西芬妮因為可以離開，高興吃了四個，結果被迫一年有四個月要留在冥界，這四個月就變得今日萬物不宜耕種的冬天，普西芬妮一回到人間就是春天，得墨特爾就是處女座的化身"

        ElseIf TextBox1.Text = Libra Then
            i7.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i1.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "此乃正義女神亞斯托雷斯在為人類做善惡裁判時所用的天秤，亞斯托雷亞一隻手持秤，一隻手握斬除邪惡的劍。為求公正，所以眼睛皆矇著。從前的眾神和人類是和平共處於大地上，神雖擁有永遠的生命，但人類壽命有限。因此寂寞的神只有不斷創造人類，然而那時的人號好爭鬥，惡業橫行，眾神在對人類失望之餘回到天上。只有亞斯托雷斯女神捨不得回去而留在世界上，教人為善。儘管如此，人類仍繼續墮落，於是戰爭掀起，開始了打打殺殺。最後連亞斯托雷斯也放棄人類而回到天上。而天空就高掛著鍾愛正義和平公正的天秤座 "

        ElseIf TextBox1.Text = Scorpio Then
            i8.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i1.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "在古希臘時代，海神波塞頓的兒子奧立安是位有名的鬥士，不僅是美少年，又是有強健體魄的男子，所以相當有女人緣。他本身也相當自豪，還曾大言不慚的公告天下：世界上沒有比我更棒的人！赫拉女神聽到後相當不悅，乃派出一隻猛毒的天蠍去抓奧立安，並放逐到原來的地方。天蠍悄巧溜到毫不知情的奧立安身邊，以其毒針向其後腳跟刺去，奧立安根本來不及有所反應，就已氣絕身亡。因為有此功勳，所以天上就有天蠍座。 即使現在，只要天蠍座從東方升起，奧立安座(獵戶座)就敢緊向西方地平線隱藏沉沒"

        ElseIf TextBox1.Text = Sagittarius Then
            ' The Sagittarius and Archer strings both land on i9 with identical text. Only the
            ' Archer string is also a game answer, through ComboBox3.
            i9.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i1.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "從前有個半人半馬族，乃是上半身為人，下半身為馬的野蠻種族。然而在一群殘暴的族人當中，只有收穫之神克羅那斯的兒子肯農為賢明的半人半馬，不僅懂得音樂，占卜，還是海格拉斯的老師。有一天海格拉斯和族人起衝突，被追殺的他就逃入肯農家中，憤怒的海格拉斯就瞄準半馬半人族頻頻放箭，卻不知老師肯農也混在其中，而射到他的腳。因箭端沾了不死之身，所以無法從痛苦中解放。巨人神普羅米修斯乃廢了其不死之身，讓他安詳而死，而成為天上的人馬座"

        ElseIf TextBox1.Text = Archer Then
            i9.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i1.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "從前有個半人半馬族，乃是上半身為人，下半身為馬的野蠻種族。然而在一群殘暴的族人當中，只有收穫之神克羅那斯的兒子肯農為賢明的半人半馬，不僅懂得音樂，占卜，還是海格拉斯的老師。有一天海格拉斯和族人起衝突，被追殺的他就逃入肯農家中，憤怒的海格拉斯就瞄準半馬半人族頻頻放箭，卻不知老師肯農也混在其中，而射到他的腳。因箭端沾了不死之身，所以無法從痛苦中解放。巨人神普羅米修斯乃廢了其不死之身，讓他安詳而死，而成為天上的人馬座"


        ElseIf TextBox1.Text = Capricornus Then
            ' The Capricornus and Capricorn strings share i10 and identical text. Typing either
            ' spelling gives the same result.
            i10.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i1.Visible = False
            i11.Visible = False
            i12.Visible = False

            Label1.Text = "野山之神潘恩以牧神身份成為牧羊人的守護神，其外表是上半身為人，下半身為山羊，因此不是很出色。但卻是充滿朝氣活力，最愛唱歌和跳舞。有一天他在河畔巧遇仙子裘林克絲，一見鍾情下欲跟蹤時，裘林克絲乃驚慌而逃。潘恩窮追不捨，被追的裘林克絲乃向神禱告，突然消失蹤影，只見一隻蘆葦在風中搖曳。失望的潘恩就摘下蘆葦製成笛子，吹奏思念之歌。有天在河邊設宴的眾神正聆聽潘嗯吹奏時，突然怪物傑凡出現，眾神馬上化身為各種動物逃王。慌忙的潘恩也化成魚跳至水中，但只有下半身是魚形，又是奇怪的模樣"

        ElseIf TextBox1.Text = Capricorn Then
            i10.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i1.Visible = False
            i11.Visible = False
            i12.Visible = False

            Label1.Text = "野山之神潘恩以牧神身份成為牧羊人的守護神，其外表是上半身為人，下半身為山羊，因此不是很出色。但卻是充滿朝氣活力，最愛唱歌和跳舞。有一天他在河畔巧遇仙子裘林克絲，一見鍾情下欲跟蹤時，裘林克絲乃驚慌而逃。潘恩窮追不捨，被追的裘林克絲乃向神禱告，突然消失蹤影，只見一隻蘆葦在風中搖曳。失望的潘恩就摘下蘆葦製成笛子，吹奏思念之歌。有天在河邊設宴的眾神正聆聽潘嗯吹奏時，突然怪物傑凡出現，眾神馬上化身為各種動物逃王。慌忙的潘恩也化成魚跳至水中，但只有下半身是魚形，又是奇怪的模樣"

        ElseIf TextBox1.Text = Aquarius Then
            ' The Aquarius string selects i11. The same string is ComboBox6's answer in the game.
            i11.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i1.Visible = False
            i12.Visible = False
            Label1.Text = "眾神在所住的奧林匹斯神殿社酒宴，暢飲涅塔爾神酒。此時負責斟酒的是宙斯和赫拉王妃的女兒赫貝。赫貝之美遠近馳名，但到了適婚年齡，就因和宙斯之子格拉斯結婚之故，不能再擔任斟酒職務。宙斯乃尋找接班人，有一天宙斯下凡時，發現一名追羊的美少年，乃化身為鷺將他抓住，少年就更名為卡尼梅德斯，成為御用牧羊人。宙斯賜他永保年輕，可是卻必須要終身擔任斟酒職務。卡尼梅德斯覺得相當光榮，總是勤奮的工作。深受感動的宙斯"

        ElseIf TextBox1.Text = Pisces Then
            i12.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i1.Visible = False
            Label1.Text = "有一天眾神因為天氣佳之故，乃在河畔設宴。愛好音樂的眾神們快樂的唱歌和彈奏樂器，氣氛相當熱絡。突然傳來悽厲的叫聲，這就是肩膀下長出一百尾蛇，擁有大羽翼怪物的傑凡。眾神一看不妙，乃四處逃走，宙斯化為鳥，阿波羅化為烏鴉，赫拉化為牡牛，裘林梭斯化為山羊，眾神皆以動物之姿逃離。愛和美之女神阿弗羅裘特與其子戀愛之神耶羅斯乃化身為魚，遁入尤法拉特斯河中。那時彼此決定用緞帶將兩人尾巴綁在一起，永不分開，就這樣順利從怪物手中逃脫。母子倆就這樣以尾巴相連，永不分離的姿勢升天，這就是雙魚座的由來"

        ElseIf TextBox1.Text = Ram Then
            ' Ram is a second route to i1 and the same text as the Aries branch. It is tested
            ' last, but because its string differs from Aries, either one reaches this result.
            i1.Visible = True
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
            Label1.Text = "特寒里亞國王阿塔瑪斯和王妃涅佩拉結婚，兩人生了一對雙胞胎，但國王卻和特貝的公主伊諾娃有段婚外情，將涅佩拉王妃趕出宮，而迎立諾娃為新妃。當伊諾娃王妃有了自己的孩子後，乃決定要殺死前涅佩拉王妃所留下的唯一雙胞胎，（哥哥是普里克思，妹妹是赫雷）。她收買占卜師向國王告狀：若不將前王妃所生的孩子送給宙斯當祭品，眾神將大怒，則今年將鬧飢荒。涅佩拉知道後就向宙斯求救，於是宙斯就派天上的黃金牡羊去載這兩兄妹至天空彼方。因速度太快，妹妹跌落大海，牡羊就一邊回頭看妹妹，一邊守護著哥哥，而形成現今的牡羊座"
        Else
            ' Reached for any text that matches none of the fifteen strings exactly, including an
            ' empty box, an added space or a trailing line break. Label1 gets the error text and
            ' all twelve i controls are hidden, so nothing from an earlier successful lookup stays
            ' on screen.
            Label1.Text = "輸入錯誤"
            i1.Visible = False
            i2.Visible = False
            i3.Visible = False
            i4.Visible = False
            i5.Visible = False
            i6.Visible = False
            i7.Visible = False
            i8.Visible = False
            i9.Visible = False
            i10.Visible = False
            i11.Visible = False
            i12.Visible = False
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Plays the embedded allhappy sound in BackgroundLoop mode. The call returns at once, so
        ' loading finishes and the form responds while the sound keeps repeating.
        My.Computer.Audio.Play(My.Resources.Resources.allhappy, AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Pressing a key while the search button has focus runs no code here. A lookup happens only
    ''' through search_Click.
    ''' </summary>
    Private Sub search_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles search.KeyDown

    End Sub
End Class
