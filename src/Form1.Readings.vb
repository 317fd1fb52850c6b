' Shows a fixed reading text for whichever card picture the user clicks, with a two-stage flow.
' First the user picks a topic with RadioButton1 or RadioButton2, and Button1 refuses to move on
' until one is checked, then hides GroupBox1 and shows GroupBox2. Each card handler reads
' RadioButton1.Checked at that moment and writes one of two hard-coded strings into Label1, so the
' radio buttons and Label1 are the only state the handlers share. A few picture boxes jump to
' fixed positions when clicked instead of showing text, and Button2 closes the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class attach to these controls. The two
    ''' group boxes are the two stages of the form, and Label1 is the one output area that every
    ''' card handler overwrites.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only RadioButton1.Checked decides which text a card shows. RadioButton2 is read only by the
    ''' gate in Button1_Click_1, where it counts as a valid choice.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These three boxes are never read for a reading; their handlers at the end of the class only
    ''' set a fixed Location.
    ''' </summary>
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click

    End Sub

    ''' <summary>
    ''' Every card handler follows one pattern: card name, orientation in parentheses (正位 or 逆位),
    ''' then "::", then the reading. PictureBox17 holds the 正位 text of 倒吊者 and PictureBox18 holds
    ''' its 逆位 text, so a change to one card's wording usually means editing both handlers.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click

        ' Checked is read fresh on each click, so switching the topic after the cards appear
        ' changes the next reading. The Else branch runs whenever RadioButton1 is unchecked,
        ' including when neither button is checked, so the study text is the fallback.
        If RadioButton1.Checked = True Then
            ' Assigning Text replaces the previous reading outright, so Label1 only ever shows the
            ' most recently clicked card.
            Label1.Text = "倒吊者(正位)::感情上需要反省的時間，你對愛情的犧牲對會給對方很大的觸動，也會成為你們關係發展的催化劑。"
        Else
            Label1.Text = "倒吊者(正位)::你的學業會有短暫的停頓，但你很清楚其中的原因，再次確認自己的目標，做好出發的準備。"
        End If

    End Sub

    ''' <summary>
    ''' Gate between the two stages. The handler stores nothing about the choice; the card handlers
    ''' read the radio buttons again later.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' VB's And evaluates both sides, which is harmless here because both are plain property
        ' reads. Example: with nothing checked, True And True is True, so only the prompt appears
        ' and both group boxes keep their visibility.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            MsgBox("請先選擇!", , "提示")
        ElseIf RadioButton1.Checked = True Or RadioButton2.Checked = True Then
            ' Both flags are set together. Setting only one would leave both groups visible, or
            ' neither.
            GroupBox1.Visible = False
            GroupBox2.Visible = True
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox1.Visible = False
        GroupBox2.Visible = True
    End Sub

    ''' <summary>
    ''' 惡魔 pair: PictureBox19 holds the 正位 text and PictureBox20 the 逆位 text.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "惡魔(正位)::感情上你們開始被彼此束縛，卻不希望改善這種關係，情願忍受彼此的牽連和不滿。 "
        Else
            Label1.Text = "惡魔(正位)::頹廢的生活令你在學習方面失去動力,開始不願意為自己的行為負責。"

        End If

    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        If RadioButton1.Checked = True Then
            Label1.Text = "倒吊者(逆位)::感情上你沒有了為對方付出的念頭，而對方對你的態度依舊，這使你更想逃避。 你已经忽略了内心深处正确的判断力，这让你开始遇到很多失败。 "
        Else
            Label1.Text = "倒吊者(逆位)::你已经忽略了内心深处正确的判断力，这让你开始遇到很多失败。你已經忽略了內心深處正確的判斷力，這讓你開始遇到很多失敗。"
        End If

    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "惡魔(逆位)::感情上開始嘗試與對方進行溝通，這讓你倆的感情更加牢固。  "
        Else
            Label1.Text = "惡魔(逆位)::理性開始支配慾望，找到真正值得努力的目標。"

        End If

    End Sub

    ''' <summary>
    ''' For 高塔 the order flips: PictureBox23 holds 逆位 and PictureBox24 holds 正位. 皇帝 follows the same
    ''' order, with 25 for 逆位 and 26 for 正位, so a box number does not tell you the orientation.
    ''' </summary>
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "高塔(逆位)::在感情上雙方的情緒終於平靜下來，雖然溝通上還有些困難，但不會有太大的變化了，也許你做些讓步，會讓你們的感情更融洽。  "
        Else
            Label1.Text = "高塔(逆位)::學業上開始有穩定的跡象，你不要盲目抵抗挑戰的發生，終究會遇到。"

        End If

    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "高塔(正位)::在感情方面，突然的改變讓你陷入深深的痛苦中，接受改變可以讓你或你們雙方在未來的人生旅途中走得更好。"
        Else
            Label1.Text = "高塔(正位)::困難顯而易見，迴避不是辦法，要勇於挑戰，儘管它貌似強大。"

        End If

    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "皇帝(逆位)::強迫的戀情、不可靠的對象、沒有辦法告白心事、華而不實的戀情、痛苦的結局。"
        Else
            Label1.Text = "皇帝(逆位)::不適合久坐工作、缺乏幹勁兒、缺乏領導能力、因過於自信而敗北、需要從根本檢討以求反敗為勝、從頭再來。"

        End If

    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "皇帝(正位)::因鍥而不捨的精神獲得青睞、值得信賴的年長對象、值得依靠的、心系戀人、好惡分明的交往、主動追求愛情、有主動交往的傾向。"
        Else
            Label1.Text = "皇帝(正位)::鍥而不捨的鑽研學業、保持優良的水準、目標過高、信念堅定、理性的、考試順利、善於治理、樂於助人。"

        End If

    End Sub

    ''' <summary>
    ''' 教皇 pair: 27 is 正位 and 28 is 逆位.
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "教皇(正位)::愛情上屈從於他人的壓力，只會按照對方的要求來盲目改變自己，自以為這是必要的付出，其實不過是被迫的選擇。 "
        Else
            Label1.Text = "教皇(正位)::學習上外來壓力過多，使你有被束縛的感覺。 尋找新的學習方法，尽管会面对很大的阻力，但结果会证明這样做是值得的。"

        End If

    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "教皇(逆位)::感情上開始正視自己對感情的真實感受與做法，儘管依舊會聽取對方的意見，但以不會全盤接受。 当你感到无法接受对方的意见时，会及时与其沟通，找出改善关系的做法。當你感到無法接受對方的意見時，會及時與其溝通，找出改善關係的做法。  "
        Else
            Label1.Text = "教皇(逆位)::學業上多了些靈活的態度，不再刻板遵循舊有的方式，勇於創新形成自己獨特的理念~"

        End If

    End Sub

    ''' <summary>
    ''' 節制 pair: 29 is 正位 and 30 is 逆位.
    ''' </summary>
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "節制(正位)::目前你們的感情簡簡單單，一切都是這麼的單純、平靜，正是因為彼此的溝通才讓這段感情之路如此通暢。 "
        Else
            Label1.Text = "節制(正位)::你在學業上小心翼翼，因為處事理智讓你的同學感到十分放心。"

        End If

    End Sub

    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "節制(逆位)::感情上彼此雖然還在不斷嘗試著溝通，但每次之後總是感覺沒有收穫，正因為如此你們之間的距離才會越拉越大。  "
        Else
            Label1.Text = "節制(逆位)::你陷入了朝令夕改的怪圈，不妨效仿一下愚人勇往直前，或許能夠取得更大的成功。"

        End If

    End Sub

    ''' <summary>
    ''' 力量 uses 32 and 33, while 戀人 uses 31 and 34, so these two cards' boxes interleave rather than
    ''' sitting in adjacent pairs.
    ''' </summary>
    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "力量(正位)::在愛情上，你將發展一段真正親密的感情，你們全心投入，相互傾訴，絲毫沒有距離感。  "
        Else
            Label1.Text = "力量(正位)::在學業上你不斷突破自我，老師和同學都對你有充分的信心，成就接踵而來。"

        End If

    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "力量(逆位)::在愛情上患得患失，失去清醒的判斷。 "
        Else
            Label1.Text = "力量(逆位)::內心的恐懼使你畏首畏尾，進而遭遇學習的瓶頸，感到失去了自信。"

        End If

    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "戀人(正位)::感情和肉體對愛的渴望，它暗示戀情將向彼此關係更親密的方向發展。  "
        Else
            Label1.Text = "戀人(正位)::學業上將面臨重大的抉擇，它將關係到你的未來前途。 "

        End If

    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 戀人(逆位)::感情上表現幼稚，對成長雖有期待與希望，卻希望永遠躲避危險，逃避責任。 "
        Else
            Label1.Text = "戀人(逆位)::學業上總保持著很高的戒心，讓人感到很不舒服，不願同你合作。  "

        End If

    End Sub

    ''' <summary>
    ''' From PictureBox35 through PictureBox62, each consecutive pair is one card: the lower number
    ''' is 正位 and the higher is 逆位.
    ''' </summary>
    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 命運之輪(正位)::感情方面所受到的挫折近乎讓你崩潰，然而你還在不斷努力。 雖然現在你面前是無數的荊棘，但堅持過去將是平坦的大道。 "
        Else
            Label1.Text = "命運之輪(正位)::你會發現以前所付出的無謂努力，現在反而成了你前進的動力，先前的付出終於有了回報。   "

        End If

    End Sub

    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 命運之輪(逆位)::缺乏要領的交往方式、不穩定的戀情、親事告吹、短暫的戀情、激情冷卻、失戀、錯失良機。 "
        Else
            Label1.Text = "命運之輪(逆位)::竭盡全力卻無功而返、效率低下、被同事或領導誤解、希望落空、成績低落。  "

        End If

    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 魔術師(正位)::心有靈犀一點通、新戀情的展開、備受異性歡迎、彼此的性格結得以發揮、彼此配合默契、品嚐愛情的喜悅、輕率的交往、變更約會地點和方式可以令彼此保持新鮮感。 "
        Else
            Label1.Text = "魔術師(正位)::以新的方式讀書獲得好的成績、事務處理得當、高效計劃、注重細節、能夠充分發揮自己所學。"

        End If

    End Sub

    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click

        If RadioButton1.Checked = True Then
            ' ChrW(&H200B) is the Unicode zero-width space. The two calls join two invisible
            ' characters into the middle of the sentence with &, so the label shows no gap, but
            ' Label1.Text still contains them if it is searched or compared.
            Label1.Text = " 魔術師(逆位)::不善於向" & ChrW(&H200B) & ChrW(&H200B) & "對方表白、缺乏愛情技巧、易受甜言蜜語者矇騙、對愛情沒有辦法專精、心情過於浮躁、冷酷無情、沒有辦法向對方表達心意。 "
        Else
            Label1.Text = "魔術師(逆位)::預期的成績沒有起色、努力不足、謊言被揭穿、需要改變學習方法、考試失誤、成績退步.."

        End If

    End Sub

    ''' <summary>
    ''' 女皇 pair, 39 for 正位 and 40 for 逆位. Like the others, the leading space inside the quotes
    ''' becomes part of the label text.
    ''' </summary>
    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 女皇(正位)::有收穫的戀情、談婚論嫁、成為異性矚目的焦點、輕鬆的交往、令男性欽佩的鐵娘子、富有母性的光輝。 "
        Else
            Label1.Text = "女皇(正位)::成績進步、考試成績優秀、在藝術領域頗有收穫、適合服裝衣飾相關行業、體面的工作、鐵娘子。"

        End If

    End Sub

    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 女皇(逆位)::優柔寡斷、沒有結果的戀情、因率性妄為令人厭惡、妒火中燒、沉迷戀情沒有辦法自拔、缺乏女人味、婚期遙不可及、沉溺在肉慾之中、意外懷孕。 "
        Else
            Label1.Text = "女皇(逆位)::弄丟他人筆記、浪費時間、懶惰、對學科過於好惡分明、成績低落、注意力沒有辦法集中。"

        End If

    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 女祭司(正位)::理智的感情生活、柏拉圖式的戀情、精神方面的結合、能夠消除煩惱的對象、深藏內心的愛意、介於友人與戀人之間的關係、以詩篇或文章來表達愛意。 "
        Else
            Label1.Text = "女祭司(正位)::負有責任感、目標明確、苦心鑽研、擁有展現自身潛力的機會、求知欲旺盛、考運佳~"

        End If

    End Sub

    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 女祭司(逆位)::戀情以單相思告終、面對心儀的對象裹足不前、因潔癖錯過愛情、憧憬單身生活、因冷漠而產生誤會、率性妄為、晚婚、無趣的女性。 "
        Else
            Label1.Text = "女祭司(逆位)::固執、不能集中全力、認知膚淺、不喜用功、沒有辦法學以致用、因狀態低落感到焦慮、考試失利"

        End If

    End Sub

    ''' <summary>
    ''' 審判 pair, 43 for 正位 and 44 for 逆位.
    ''' </summary>
    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 審判(正位)::感情上雙方都在認真學習和成長，雖然表面上的變化並不大，但內在的改變已經很大了。  "
        Else
            Label1.Text = "審判(正位)::學習上你超越了自我，在過去努力的基礎上取得了成功。"

        End If

    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 審判(逆位)::在感情上，不斷地回憶著過去的美好時光，不願意去正視目前的問題，你們的關係已經是貌合神離了。   "
        Else
            Label1.Text = "審判(逆位)::在學業上缺乏清晰的判斷，試圖用物質填充精神的空虛。(!?)"

        End If

    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 世界(正位)::得到祝福的婚姻、最佳伴侶、婚姻美滿、永恆的愛戀。 "
        Else
            Label1.Text = "世界(正位)::學業有成、成績優異、目標達成、考試順利。"

        End If

    End Sub

    Private Sub PictureBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 世界(逆位)::戀情遠景不明朗、彼此難以結合、感情輕易破裂、彼此關係曖昧不清、以往的熱情逐漸冷卻、對伴侶失去新鮮感。 "
        Else
            Label1.Text = "世界(逆位)::成績低落、處於學業低潮期、課業中途而廢、面對學科精神懈怠、因備考不足致使考試失利。"

        End If

    End Sub

    ''' <summary>
    ''' 死神 pair, 47 for 正位 and 48 for 逆位. Here the upright text is the negative reading and the
    ''' reversed text the hopeful one.
    ''' </summary>
    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 死神(正位)::彼此隔閡加深、分手、失戀、分居、離異、對戀人失去感覺。 "
        Else
            Label1.Text = "死神(正位)::成績跌入低谷、考試不順利、學業停滯不前、對學業不抱希望。"

        End If

    End Sub

    Private Sub PictureBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox48.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 死神(逆位)::博得芳心、感情好轉、破鏡重圓、萌發新的愛情。 "
        Else
            Label1.Text = "死神(逆位)::成績有所提升、考試運轉好、開始新的學習計劃。"

        End If

    End Sub

    ''' <summary>
    ''' 太陽 pair, 49 for 正位 and 50 for 逆位.
    ''' </summary>
    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 太陽(正位)::彼此恩愛有加、得到親朋的祝福、步入婚禮殿堂、夢中情人出現、戀情公然、彼此感情日漸親密。"
        Else
            Label1.Text = "太陽(正位)::面對課業積極上進、成績快速進步、考試順利。"

        End If

    End Sub

    Private Sub PictureBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox50.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 太陽(逆位)::因衝動致使感情破裂、遲遲不能步入婚禮殿堂、有分手的危險、沒有辦法破鏡重圓、不被祝福的戀情、婚約取消。"
        Else
            Label1.Text = "太陽(逆位)::厭學、聽不進他人勸誡、缺乏耐心、成績低落。"

        End If

    End Sub

    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 星星(正位)::碰到理想的戀人、從友人轉為戀人、迸發愛的火花。"
        Else
            Label1.Text = " 星星(正位)::學業遠景樂觀、對課業佈滿好奇心、因獨特的讀書方式受益。"

        End If

    End Sub

    Private Sub PictureBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox52.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 星星(逆位)::與對方沒有辦法心靈相通、面對戀情期望過高、雖有進展卻由於身心疲憊終決放棄、沒有辦法對對方產生愛意、期望落空、以貌取人、兩人出現難以解決的隔閡。"
        Else
            Label1.Text = " 星星(逆位)::考試受挫、期望過高、理想不切現實、需要改進學習方法。"

        End If

    End Sub

    ''' <summary>
    ''' 隱士 pair, 53 for 正位 and 54 for 逆位.
    ''' </summary>
    Private Sub PictureBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 隱士(正位)::暗戀、追求精神層次的結合、永久的戀情、值得信賴的對象、理性的愛戀。"
        Else
            Label1.Text = " 隱士(正位)::努力奮鬥必將成功、擬訂長期計劃、注重細節、傑出的分析能力"

        End If

    End Sub

    Private Sub PictureBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox54.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 隱士(逆位)::守舊、多疑、自閉、孤寂、輕浮的戀情、對愛侶過於刻薄、缺乏告白的勇氣.."
        Else
            Label1.Text = " 隱士(逆位)::多疑焦慮、因留意力不夠集中而錯誤百出、實力沒有辦法發揮、自卑、考試不順利、因嫉妒肆意貶低他人。"

        End If

    End Sub

    Private Sub PictureBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 愚人(正位)::自由戀愛、不顧及他人看法、以獨特的方式獲得成功、輕易墜入愛河、浪漫多彩的愛情、獨特的戀人、等待交往機會。"
        Else
            Label1.Text = " 愚人(正位)::熱衷於學業、以獨特的方式取自得外的收穫、由於好奇心對當前的學業產生濃厚的愛好、把握重點~"

        End If

    End Sub

    Private Sub PictureBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox56.Click

        If RadioButton1.Checked = True Then
            Label1.Text = " 愚人(逆位)::心情空虛、輕率的戀情、沒有辦法長久持續的融洽感、不安的愛情的旅程、對婚姻感到束縛、彼此乍寒乍熱、不顧眾人反對墜入愛河、為戀人的負心所傷、感情不專一。"
        Else
            Label1.Text = " 愚人(逆位)::成績一落千丈、沒有耐心、行事缺乏計劃、頻繁遲到、猜題錯誤導致考試失利、考前突擊沒有辦法為你帶來太大的效果。"

        End If

    End Sub

    ''' <summary>
    ''' 月亮 pair, 57 for 正位 and 58 for 逆位. As with 死神, the upright text carries the bleak reading.
    ''' </summary>
    Private Sub PictureBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox57.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "月亮(正位)::曖昧不清的戀情、虛偽的戀情、孽緣、三角戀、遭遇背叛、為流言所困。"
        Else
            Label1.Text = " 月亮(正位)::成績低迷、考試時心神不寧致使失敗。"

        End If

    End Sub

    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "月亮(逆位)::時間將使二人的感情越發親密、婚期在即、冰釋前嫌、被動等待愛情。"
        Else
            Label1.Text = " 月亮(逆位)::境遇逐漸好轉、檢討以往的過失、遭遇瓶頸苦研良策、默默付出終將獲得收益。"

        End If

    End Sub

    Private Sub PictureBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox59.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "戰車(正位)::情場自得、戀情進展迅速、積極交往、大膽勇敢勇敢追求。"
        Else
            Label1.Text = "戰車(正位)::成績進步、考試及格過關。獨立作業、自信、迅速調整情緒以進步效率~"

        End If

    End Sub

    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "戰車(逆位)::過於魯莽、被拋棄、話不投契、因懦弱致使戀情沒有辦法進展、因話語直白傷人、遭遇強勁情敵。"
        Else
            Label1.Text = "戰車(逆位)::對課業不感愛好、成績不佳、學習效率低下。"

        End If

    End Sub

    ''' <summary>
    ''' 正義 pair, 61 for 正位 and 62 for 逆位. This is the last card pair in the class.
    ''' </summary>
    Private Sub PictureBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "正義(正位)::理性交往、好性情、喝溫文有力的對象交往、戀愛雙方彼此平衡、輕松的交往、老實的戀情、真心的交往、學業與戀情兼顧。"
        Else
            Label1.Text = "正義(正位)::各科成績出眾,個人學業與社團活動兼顧."

        End If

    End Sub

    Private Sub PictureBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox62.Click

        If RadioButton1.Checked = True Then
            Label1.Text = "正義(逆位)::不夠主動、彼此個性不合、不顧后果的交往、腳踏兩支船、單相思、第三者插足、對待戀情不夠老實、與異性交往曖昧不清。"
        Else
            Label1.Text = "正義(逆位)::偏科現象嚴重、墨守成規以致失敗、缺乏能力或自信、行為不檢點、考試失誤。"

        End If

    End Sub

    ''' <summary>
    ''' Location is in pixels relative to the container's client area. Each click sets the same
    ''' point, so only the first click visibly moves the box. PictureBox2 goes to x 73 and
    ''' PictureBox7 to x 209 on the same y of 320, so their left edges end up 136 pixels apart (209
    ''' - 73).
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox2.Location = New System.Drawing.Point(73, 320)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        PictureBox7.Location = New System.Drawing.Point(209, 320)
    End Sub

    ''' <summary>
    ''' PictureBox21 shares x 209 with PictureBox7 but sits at y 124, which puts its top edge 196
    ''' pixels above PictureBox7's (320 - 124).
    ''' </summary>
    Private Sub PictureBox21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        PictureBox21.Location = New System.Drawing.Point(209, 124)
    End Sub

    ''' <summary>
    ''' Me.Close raises the form's closing events and, if none cancels, closes the window. The radio
    ''' choice and the current reading are not saved anywhere first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
