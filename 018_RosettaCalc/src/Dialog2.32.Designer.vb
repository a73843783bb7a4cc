Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.CBk05.TabIndex = 56
        Me.CBk05.Text = "漢字文化圏・５"
        Me.CBk05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBk05, "Sinosphere-5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ( CJKV Ideographic numerations o" & _
                "r Sūzhōu mǎ )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Japanese (modern, trad" & _
                ".)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Chinese (Traditional, Simplif" & _
                "ied)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Korean (Hangul Syllables)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Vietnamese (Chữ Hán, Chữ" & _
                " Nôm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sūzhōu mǎ")
        Me.CBk05.UseVisualStyleBackColor = False
        '
        'LBk05
        '
        Me.LBk05.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBk05, 3)
        Me.LBk05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk05.Location = New System.Drawing.Point(189, 190)
        Me.LBk05.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk05.Name = "LBk05"
        Me.LBk05.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBk05.Size = New System.Drawing.Size(285, 20)
        Me.LBk05.TabIndex = 57
        Me.LBk05.Text = "壱億弐千参百四拾五万六千七百八拾九・零壱弐"
        Me.LBk05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBx01
        '
        Me.RBx01.AutoSize = True
        Me.RBx01.BackColor = System.Drawing.Color.GreenYellow
        Me.RBx01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBx01.Checked = True
        Me.RBx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx01.Location = New System.Drawing.Point(1, 1)
        Me.RBx01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx01.Name = "RBx01"
        Me.RBx01.Size = New System.Drawing.Size(50, 20)
        Me.RBx01.TabIndex = 1
        Me.RBx01.TabStop = True
        Me.RBx01.UseVisualStyleBackColor = False
        '
        'BTNx01
        '
        Me.BTNx01.BackColor = System.Drawing.Color.YellowGreen
        Me.BTNx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNx01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNx01.Location = New System.Drawing.Point(523, 1)
        Me.BTNx01.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNx01.Name = "BTNx01"
        Me.BTNx01.Size = New System.Drawing.Size(50, 20)
        Me.BTNx01.TabIndex = 167
        Me.BTNx01.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNx01, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNx01.UseVisualStyleBackColor = False
        '
        'CBXmk1
        '
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBXmk1, 2)
        Me.CBXmk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXmk1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXmk1.DropDownWidth = 750
        Me.CBXmk1.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXmk1.FormattingEnabled = True
        Me.CBXmk1.IntegralHeight = False
        Me.CBXmk1.Items.AddRange(New Object() {"⓪①②③④⑤⑥⑦⑧⑨⑩⑪⑫⑬⑭⑮⑯⑰⑱⑲⑳㉑㉒㉓㉔㉕㉖㉗㉘㉙㉚㉛㉜㉝㉞㉟㊱㊲㊳㊴㊵㊶㊷㊸㊹㊺㊻㊼㊽㊾㊿", _
            "⓿❶❷❸❹❺❻❼❽❾❿⓫⓬⓭⓮⓯⓰⓱⓲⓳⓴", "🄀⒈⒉⒊⒋⒌⒍⒎⒏⒐⒑⒒⒓⒔⒕⒖⒗⒘⒙⒚⒛", "㍘㍙㍚㍛㍜㍝㍞㍟㍠㍡㍢㍣㍤㍥㍦㍧㍨㍩㍪㍫㍬㍭㍮㍯㍰", "⁰¹²³⁴⁵⁶⁷⁸⁹", _
            "₀₁₂₃₄₅₆₇₈₉", "０１２３４５６７８９", "𝟎𝟏𝟐𝟑𝟒𝟓𝟔𝟕𝟖𝟗", "𝟘𝟙𝟚𝟛𝟜𝟝𝟞𝟟𝟠𝟡", "𝟢𝟣𝟤𝟥𝟦𝟧𝟨𝟩" & _
            "𝟪𝟫", "𝟬𝟭𝟮𝟯𝟰𝟱𝟲𝟳𝟴𝟵", "𝟶𝟷𝟸𝟹𝟺𝟻𝟼𝟽𝟾𝟿", "〇一二三四五六七八九十", "🄁🄂🄃🄄🄅🄆🄇🄈🄉🄊", "⠚⠁⠃⠉⠙⠑⠋⠛⠓⠊", "　⑴⑵⑶⑷⑸⑹⑺⑻⑼⑽⑾⑿⒀⒁⒂⒃⒄⒅⒆⒇", _
            "　➀➁➂➃➄➅➆➇➈➉", "　➊➋➌➍➎➏➐➑➒➓", "　⓵⓶⓷⓸⓹⓺⓻⓼⓽⓾", "　㋀㋁㋂㋃㋄㋅㋆㋇㋈㋉㋊㋋", "　㏠㏡㏢㏣㏤㏥㏦㏧㏨㏩㏪㏫㏬㏭㏮㏯㏰㏱㏲㏳㏴㏵㏶㏷㏸㏹㏺㏻㏼㏽㏾", "　" & _
            "ⅠⅡⅢⅣⅤⅥⅦⅧⅨⅩⅪⅫ", "　ⅰⅱⅲⅳⅴⅵⅶⅷⅸⅹⅺⅻ", "　㊀㊁㊂㊃㊄㊅㊆㊇㊈㊉", "　㈠㈡㈢㈣㈤㈥㈦㈧㈨㈩", "　㆒㆓㆔㆕", "　♈♉♊♋♌♍♎♏♐♑♒♓", "日月火水木金土", "㈰㈪㈫㈬㈭㈮㈯", "㊐㊊㊋㊌㊍㊎㊏", "　月火水木金土日", _
            "　㈪㈫㈬㈭㈮㈯㈰", "　㊊㊋㊌㊍㊎㊏㊐", "　子丑寅卯辰巳午未申酉戌亥", "　甲乙丙丁戊己庚辛壬癸", "　乾兌離震巽坎艮坤", "　☰☱☲☳☴☵☶☷", "♺♳♴♵♶♷♸♹♲♻♼♽♾", "　🂡🂢🂣🂤🂥🂦🂧🂨🂩🂪🂫🂬🂭🂮", "　🂱🂲🂳🂴🂵🂶🂷🂸🂹🂺🂻🂼🂽🂾", "　🃁🃂🃃🃄🃅🃆🃇🃈🃉🃊🃋🃌🃍🃎", "　" & _
            "🃑🃒🃓🃔🃕🃖🃗🃘🃙🃚🃛🃜🃝🃞", "　㉈㉉㉊㉋㉌㉍㉎㉏", "　⚀⚁⚂⚃⚄⚅", "　ABCDEFGHIJKLMNOPQRSTUVWXYZ,.-", "　abcdefghijklmnopqrstuvwxyz,.-", "　ＡＢＣＤＥＦＧＨＩＪＫＬＭＮＯＰＱＲＳＴＵＶＷＸＹＺ，．－", _
            "　ａｂｃｄｅｆｇｈｉｊｋｌｍｎｏｐｑｒｓｔｕｖｗｘｙｚ，．－", "　🅐🅑🅒🅓🅔🅕🅖🅗🅘🅙🅚🅛🅜🅝🅞🅟🅠🅡🅢🅣🅤🅥🅦🅧🅨🅩", "　ⒶⒷⒸⒹⒺⒻⒼⒽⒾⒿⓀⓁⓂⓃⓄⓅⓆⓇⓈⓉⓊⓋⓌⓍⓎⓏ", "　ⓐⓑⓒⓓⓔⓕⓖⓗⓘⓙⓚⓛⓜⓝ" & _
            "ⓞⓟⓠⓡⓢⓣⓤⓥⓦⓧⓨⓩ", "　🄐🄑🄒🄓🄔🄕🄖🄗🄘🄙🄚🄛🄜🄝🄞🄟🄠🄡🄢🄣🄤🄥🄦🄧🄨🄩", "　⒜⒝⒞⒟⒠⒡⒢⒣⒤⒥⒦⒧⒨⒩⒪⒫⒬⒭⒮⒯⒰⒱⒲⒳⒴⒵", "　🅰🅱🅲🅳🅴🅵🅶🅷🅸🅹🅺🅻🅼🅽🅾🅿🆀🆁🆂🆃🆄🆅🆆🆇🆈🆉", "　🄰🄱🄲🄳🄴🄵🄶🄷🄸🄹🄺🄻🄼🄽🄾🄿🅀🅁🅂🅃🅄🅅🅆🅇🅈🅉", "　🇦🇧🇨🇩🇪🇫🇬🇭🇮🇯🇰🇱🇲🇳🇴🇵" & _
            "🇶🇷🇸🇹🇺🇻🇼🇽🇾🇿", "　𝐀𝐁𝐂𝐃𝐄𝐅𝐆𝐇𝐈𝐉𝐊𝐋𝐌𝐍𝐎𝐏𝐐𝐑𝐒𝐓𝐔𝐕𝐖𝐗𝐘𝐙", "　𝐚𝐛𝐜𝐝𝐞𝐟𝐠𝐡𝐢𝐣𝐤𝐥𝐦𝐧𝐨𝐩𝐪𝐫𝐬𝐭𝐮𝐯𝐰𝐱𝐲𝐳", "　𝐴𝐵𝐶𝐷𝐸𝐹𝐺𝐻𝐼𝐽𝐾𝐿𝑀𝑁𝑂𝑃𝑄𝑅𝑆𝑇𝑈𝑉𝑊𝑋𝑌𝑍", "　𝑎𝑏𝑐𝑑𝑒𝑓𝑔ℎ𝑖𝑗𝑘𝑙𝑚𝑛𝑜𝑝𝑞𝑟𝑠𝑡𝑢𝑣𝑤𝑥" & _
            "𝑦𝑧", "　𝑨𝑩𝑪𝑫𝑬𝑭𝑮𝑯𝑰𝑱𝑲𝑳𝑴𝑵𝑶𝑷𝑸𝑹𝑺𝑻𝑼𝑽𝑾𝑿𝒀𝒁", "　𝒂𝒃𝒄𝒅𝒆𝒇𝒈𝒉𝒊𝒋𝒌𝒍𝒎𝒏𝒐𝒑𝒒𝒓𝒔𝒕𝒖𝒗𝒘𝒙𝒚𝒛", "　𝒜ℬ𝒞𝒟ℰℱ𝒢ℋℐ𝒥𝒦ℒℳ𝒩𝒪𝒫𝒬ℛ𝒮𝒯𝒰𝒱𝒲𝒳𝒴𝒵", "　𝒶𝒷𝒸𝒹ℯ𝒻ℊ𝒽𝒾𝒿𝓀𝓁𝓂𝓃ℴ𝓅𝓆𝓇𝓈𝓉𝓊𝓋𝓌𝓍𝓎𝓏", "　𝓐𝓑𝓒𝓓𝓔𝓕" & _
            "𝓖𝓗𝓘𝓙𝓚𝓛𝓜𝓝𝓞𝓟𝓠𝓡𝓢𝓣𝓤𝓥𝓦𝓧𝓨𝓩", "　𝓪𝓫𝓬𝓭𝓮𝓯𝓰𝓱𝓲𝓳𝓴𝓵𝓶𝓷𝓸𝓹𝓺𝓻𝓼𝓽𝓾𝓿𝔀𝔁𝔂𝔃", "　𝔄𝔅ℭ𝔇𝔈𝔉𝔊ℌℑ𝔍𝔎𝔏𝔐𝔑𝔒𝔓𝔔ℜ𝔖𝔗𝔘𝔙𝔚𝔛𝔜ℨ", "　𝔞𝔟𝔠𝔡𝔢𝔣𝔤𝔥𝔦𝔧𝔨𝔩𝔪𝔫𝔬𝔭𝔮𝔯𝔰𝔱𝔲𝔳𝔴𝔵𝔶𝔷", "　𝔸𝔹ℂ𝔻𝔼𝔽𝔾ℍ𝕀𝕁𝕂𝕃𝕄ℕ𝕆ℙℚℝ𝕊𝕋𝕌𝕍𝕎𝕏𝕐ℤ", "　𝕒𝕓𝕔" & _
            "𝕕𝕖𝕗𝕘𝕙𝕚𝕛𝕜𝕝𝕞𝕟𝕠𝕡𝕢𝕣𝕤𝕥𝕦𝕧𝕨𝕩𝕪𝕫", "　𝕬𝕭𝕮𝕯𝕰𝕱𝕲𝕳𝕴𝕵𝕶𝕷𝕸𝕹𝕺𝕻𝕼𝕽𝕾𝕿𝖀𝖁𝖂𝖃𝖄𝖅", "　𝖆𝖇𝖈𝖉𝖊𝖋𝖌𝖍𝖎𝖏𝖐𝖑𝖒𝖓𝖔𝖕𝖖𝖗𝖘𝖙𝖚𝖛𝖜𝖝𝖞𝖟", "　𝖠𝖡𝖢𝖣𝖤𝖥𝖦𝖧𝖨𝖩𝖪𝖫𝖬𝖭𝖮𝖯𝖰𝖱𝖲𝖳𝖴𝖵𝖶𝖷𝖸𝖹", "　𝖺𝖻𝖼𝖽𝖾𝖿𝗀𝗁𝗂𝗃𝗄𝗅𝗆𝗇𝗈𝗉𝗊𝗋𝗌𝗍𝗎𝗏𝗐𝗑𝗒𝗓", "　𝗔" & _
            "𝗕𝗖𝗗𝗘𝗙𝗚𝗛𝗜𝗝𝗞𝗟𝗠𝗡𝗢𝗣𝗤𝗥𝗦𝗧𝗨𝗩𝗪𝗫𝗬𝗭", "　𝗮𝗯𝗰𝗱𝗲𝗳𝗴𝗵𝗶𝗷𝗸𝗹𝗺𝗻𝗼𝗽𝗾𝗿𝘀𝘁𝘂𝘃𝘄𝘅𝘆𝘇", "　𝘈𝘉𝘊𝘋𝘌𝘍𝘎𝘏𝘐𝘑𝘒𝘓𝘔𝘕𝘖𝘗𝘘𝘙𝘚𝘛𝘜𝘝𝘞𝘟𝘠𝘡", "　𝘢𝘣𝘤𝘥𝘦𝘧𝘨𝘩𝘪𝘫𝘬𝘭𝘮𝘯𝘰𝘱𝘲𝘳𝘴𝘵𝘶𝘷𝘸𝘹𝘺𝘻", "　𝘼𝘽𝘾𝘿𝙀𝙁𝙂𝙃𝙄𝙅𝙆𝙇𝙈𝙉𝙊𝙋𝙌𝙍𝙎𝙏𝙐𝙑𝙒𝙓𝙔𝙕", "　𝙖𝙗𝙘𝙙𝙚𝙛𝙜𝙝𝙞𝙟𝙠𝙡𝙢" & _
            "𝙣𝙤𝙥𝙦𝙧𝙨𝙩𝙪𝙫𝙬𝙭𝙮𝙯", "　𝙰𝙱𝙲𝙳𝙴𝙵𝙶𝙷𝙸𝙹𝙺𝙻𝙼𝙽𝙾𝙿𝚀𝚁𝚂𝚃𝚄𝚅𝚆𝚇𝚈𝚉", "　𝚊𝚋𝚌𝚍𝚎𝚏𝚐𝚑𝚒𝚓𝚔𝚕𝚖𝚗𝚘𝚙𝚚𝚛𝚜𝚝𝚞𝚟𝚠𝚡𝚢𝚣", "⠀⠁⠃⠉⠙⠑⠋⠛⠓⠊⠚⠅⠇⠍⠝⠕⠏" & _
            "⠟⠗⠎⠞⠥⠧⠺⠭⠽⠵", "　あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやいゆえよらりるれろわゐうゑをんゃゅょっー、。゙゚ぁぃぅぇぉがぎぐげござじずぜぞだぢづでどばびぶべぼぱぴぷぺぽ　　ゔ　　ゕゖ" & _
            "ゝゞ", "　アイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤイユエヨラリルレロワヰウヱヲンャュョッー、。゙゚ァィゥェォガギグゲゴザジズゼゾダヂヅデドバビブベボパピプペポヷヸヴヹヺヵヶヽ" & _
            "ヾ", "　㋐㋑㋒㋓㋔㋕㋖㋗㋘㋙㋚㋛㋜㋝㋞㋟㋠㋡㋢㋣㋤㋥㋦㋧㋨㋩㋪㋫㋬㋭㋮㋯㋰㋱㋲㋳㋑㋴㋓㋵㋶㋷㋸㋹㋺㋻㋼㋒㋽㋾", "　ｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄﾅﾆﾇﾈﾉﾊﾋﾌﾍﾎﾏﾐ" & _
            "ﾑﾒﾓﾔｲﾕｴﾖﾗﾘﾙﾚﾛﾜｲｳｴｦﾝｬｭｮｯｰ､｡ﾞﾟｧｨｩｪｫｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞﾀﾞﾁﾞﾂﾞﾃﾞﾄﾞﾊﾞﾋﾞﾌﾞﾍﾞﾎﾞﾊﾟﾋﾟﾌﾟﾍﾟﾎﾟ", "⠀⠁⠃⠉⠋⠊⠡⠣⠩⠫⠪⠱⠳⠹⠻⠺⠕⠗⠝⠟⠞⠅⠇⠍⠏⠎⠥⠧⠭⠯⠮⠵⠷⠽⠿⠾⠌⠃⠬⠋⠜⠑⠓⠙⠛⠚⠄⠆⠉⠖⠔⠴　　　⠂⠒⠰⠀⠲⠀⠀" & _
            "　　　　　　　⠐⠡⠐⠣⠐⠩⠐⠫⠐⠪⠐⠱⠐⠳⠐⠹⠐⠻⠐⠺⠐⠕⠐⠗⠐⠝⠐⠟⠐⠞⠐⠥⠐⠧⠐⠭⠐⠯⠐⠮⠠⠥⠠⠧⠠⠭⠠⠯⠠⠮　　⠐⠉", "　ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΤΥΦΧΨΩ", _
            "　αβγδεζηθικλμνξοπρστυφχψω", "　𝚨𝚩𝚪𝚫𝚬𝚭𝚮𝚯𝚰𝚱𝚲𝚳𝚴𝚵𝚶𝚷𝚸𝚹𝚺𝚻𝚼𝚽𝚾𝚿𝛀𝛁", "　𝛂𝛃𝛄𝛅𝛆𝛇𝛈𝛉𝛊𝛋𝛌𝛍𝛎𝛏𝛐𝛑𝛒𝛓𝛔𝛕𝛖𝛗" & _
            "𝛘𝛙𝛚𝛛𝛜𝛝𝛞𝛟𝛠𝛡", "　𝛢𝛣𝛤𝛥𝛦𝛧𝛨𝛩𝛪𝛫𝛬𝛭𝛮𝛯𝛰𝛱𝛲𝛳𝛴𝛵𝛶𝛷𝛸𝛹𝛺𝛻", "　𝛼𝛽𝛾𝛿𝜀𝜁𝜂𝜃𝜄𝜅𝜆𝜇𝜈𝜉𝜊𝜋𝜌𝜍𝜎𝜏𝜐𝜑𝜒𝜓𝜔𝜕𝜖𝜗𝜘𝜙𝜚𝜛", "　𝜜𝜝𝜞𝜟𝜠𝜡𝜢𝜣𝜤𝜥𝜦𝜧𝜨𝜩𝜪𝜫𝜬𝜭𝜮𝜯𝜰𝜱𝜲𝜳𝜴𝜵", _
            "　𝜶𝜷𝜸𝜹𝜺𝜻𝜼𝜽𝜾𝜿𝝀𝝁𝝂𝝃𝝄𝝅𝝆𝝇𝝈𝝉𝝊𝝋𝝌𝝍𝝎𝝏𝝐𝝑𝝒𝝓𝝔𝝕", "　𝝖𝝗𝝘𝝙𝝚𝝛𝝜𝝝𝝞𝝟𝝠𝝡𝝢𝝣𝝤𝝥𝝦𝝧𝝨𝝩𝝪𝝫𝝬𝝭𝝮𝝯", "　𝝰𝝱" & _
            "𝝲𝝳𝝴𝝵𝝶𝝷𝝸𝝹𝝺𝝻𝝼𝝽𝝾𝝿𝞀𝞁𝞂𝞃𝞄𝞅𝞆𝞇𝞈𝞉𝞊𝞋𝞌𝞍𝞎𝞏", "　𝞐𝞑𝞒𝞓𝞔𝞕𝞖𝞗𝞘𝞙𝞚𝞛𝞜𝞝𝞞𝞟𝞠𝞡𝞢𝞣𝞤𝞥𝞦𝞧𝞨𝞩", "　𝞪𝞫𝞬𝞭𝞮𝞯𝞰𝞱𝞲𝞳𝞴𝞵𝞶𝞷𝞸𝞹𝞺𝞻𝞼𝞽𝞾𝞿𝟀𝟁𝟂𝟃𝟄𝟅𝟆𝟇𝟈𝟉"})
        Me.CBXmk1.Location = New System.Drawing.Point(225, 946)
        Me.CBXmk1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXmk1.MaxDropDownItems = 10
        Me.CBXmk1.Name = "CBXmk1"
        Me.CBXmk1.Size = New System.Drawing.Size(249, 22)
        Me.CBXmk1.TabIndex = 419
        '
        'BFx01
        '
        Me.BFx01.BackColor = System.Drawing.Color.GreenYellow
        Me.BFx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFx01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFx01.Location = New System.Drawing.Point(475, 1)
        Me.BFx01.Margin = New System.Windows.Forms.Padding(0)
        Me.BFx01.Name = "BFx01"
        Me.BFx01.Size = New System.Drawing.Size(47, 20)
        Me.BFx01.TabIndex = 450
        Me.BFx01.Tag = ""
        Me.BFx01.Text = "フォント"
        Me.BFx01.UseVisualStyleBackColor = False
        '
        'CBXmk0
        '
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBXmk0, 2)
        Me.CBXmk0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXmk0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXmk0.DropDownWidth = 450
        Me.CBXmk0.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXmk0.FormattingEnabled = True
        Me.CBXmk0.IntegralHeight = False
        Me.CBXmk0.Items.AddRange(New Object() {"⓪①②③④⑤⑥⑦⑧⑨", "⓿❶❷❸❹❺❻❼❽❾", "🄀⒈⒉⒊⒋⒌⒍⒎⒏⒐", "㍘㍙㍚㍛㍜㍝㍞㍟㍠㍡", "⁰¹²³⁴⁵⁶⁷⁸⁹", _
            "₀₁₂₃₄₅₆₇₈₉", "０１２３４５６７８９", "𝟎𝟏𝟐𝟑𝟒𝟓𝟔𝟕𝟖𝟗", "𝟘𝟙𝟚𝟛𝟜𝟝𝟞𝟟𝟠𝟡", "𝟢𝟣𝟤𝟥𝟦𝟧𝟨𝟩𝟪𝟫", "𝟬𝟭𝟮𝟯𝟰𝟱𝟲𝟳𝟴𝟵", "𝟶𝟷𝟸𝟹𝟺𝟻𝟼𝟽𝟾𝟿", "〇一二三四五六七八九", "🄁🄂🄃🄄🄅🄆🄇🄈🄉🄊", "⠚⠁⠃⠉⠙⠑⠋⠛⠓⠊", "　⑴⑵⑶⑷⑸⑹⑺⑻⑼", _
            "　➀➁➂➃➄➅➆➇➈", "　➊➋➌➍➎➏➐➑➒", "　⓵⓶⓷⓸⓹⓺⓻⓼⓽", "　ⅠⅡⅢⅣⅤⅥⅦⅧⅨ", "　ⅰⅱⅲⅳⅴⅵⅶⅷⅸ", "　㊀㊁㊂㊃㊄㊅㊆㊇㊈", "　㈠㈡㈢㈣㈤㈥㈦㈧㈨", "　㆒㆓㆔㆕", "　ひふみよいむなやこ", "　ひぃふぅみぃよぉいつむぅななやぁここ", "　ひいふうみいよういつむうななやあここの", _
            "　ひとつふたつみっつよっついつつむっつななつやっつここのつ", "れいいちにさんよんごろくななはちきゅう", "れいいちにさんしごろくしちはちく", "ゼロイチニサンヨンゴロクナナハチキュウ", "ゼロイチニサンシゴロクシチハチク", "ゼロワンツースリーフォーファイブシックスセブンエイトナイン", "ZeroOneTwoThreeFourFiveSixSevenEightNine", "ZEROONETWOTHREEFOURFIVESIXSEVENEIGHTNINE", "zeroonetwothreefourfivesixseveneightnine", "　FirstSecondT" & _
            "hirdFourthFifthSixthSeventhEighthNineth", "　FIRSTSECONDTHIRDFOURTHFIFTHSIXTHSEVENTHEIGHTHNINETH", "　firstsecondthirdfourthfifthsixthseventheighthnineth", "　1st2nd3rd4th5th6th7th8th9th", "日月火水木金土", "㈰㈪㈫㈬㈭㈮㈯", "㊐㊊㊋㊌㊍㊎㊏", "　月火水木金土日", "　㈪㈫㈬㈭㈮㈯㈰", "　㊊㊋㊌㊍㊎㊏㊐", "　乾兌離震巽坎艮坤", "　☰☱☲☳☴☵☶☷", "♺♳♴♵♶♷♸♹♲", _
            "　㉈㉉㉊㉋㉌㉍㉎㉏", "　⚀⚁⚂⚃⚄⚅", ""})
        Me.CBXmk0.Location = New System.Drawing.Point(225, 925)
        Me.CBXmk0.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXmk0.MaxDropDownItems = 10
        Me.CBXmk0.Name = "CBXmk0"
        Me.CBXmk0.Size = New System.Drawing.Size(249, 22)
        Me.CBXmk0.TabIndex = 502
        '
        'CBegy
        '
        Me.CBegy.AutoSize = True
        Me.CBegy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.CBegy.Checked = True
        Me.CBegy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBegy, 3)
        Me.CBegy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBegy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBegy.Location = New System.Drawing.Point(52, 526)
        Me.CBegy.Margin = New System.Windows.Forms.Padding(0)
        Me.CBegy.Name = "CBegy"
        Me.CBegy.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBegy.Size = New System.Drawing.Size(172, 20)
        Me.CBegy.TabIndex = 538
        Me.CBegy.Text = "エジプト系数字"
        Me.ToolTip2.SetToolTip(Me.CBegy, "Egyptians : numerals of Egyptian styles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Hieratic (x2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Demotic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Meroitic (x2)")
        Me.CBegy.UseVisualStyleBackColor = False
        '
        'CBrum
        '
        Me.CBrum.AutoSize = True
        Me.CBrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.CBrum.Checked = True
        Me.CBrum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBrum, 3)
        Me.CBrum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBrum.Location = New System.Drawing.Point(52, 568)
        Me.CBrum.Margin = New System.Windows.Forms.Padding(0)
        Me.CBrum.Name = "CBrum"
        Me.CBrum.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBrum.Size = New System.Drawing.Size(172, 20)
        Me.CBrum.TabIndex = 526
        Me.CBrum.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.CBrum, "Rumi Numeral Symbols" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Fasi, Fez)")
        Me.CBrum.UseVisualStyleBackColor = False
        '
        'LBegy
        '
        Me.LBegy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBegy, 2)
        Me.LBegy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBegy.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBegy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBegy.Location = New System.Drawing.Point(225, 526)
        Me.LBegy.Margin = New System.Windows.Forms.Padding(0)
        Me.LBegy.Name = "LBegy"
        Me.LBegy.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBegy.Size = New System.Drawing.Size(249, 20)
        Me.LBegy.TabIndex = 539
        Me.LBegy.Tag = "Egyptian"
        Me.LBegy.Text = "[1,987]→" & Global.Microsoft.VisualBasic.ChrW(57606) & Global.Microsoft.VisualBasic.ChrW(57623) & Global.Microsoft.VisualBasic.ChrW(57640) & Global.Microsoft.VisualBasic.ChrW(57648)
        Me.LBegy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBrum
        '
        Me.LBrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBrum, 2)
        Me.LBrum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBrum.Font = New System.Drawing.Font("花園明朝A", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBrum.Location = New System.Drawing.Point(225, 568)
        Me.LBrum.Margin = New System.Windows.Forms.Padding(0)
        Me.LBrum.Name = "LBrum"
        Me.LBrum.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBrum.Size = New System.Drawing.Size(249, 20)
        Me.LBrum.TabIndex = 529
        Me.LBrum.Tag = "Rumi"
        Me.LBrum.Text = "[1,987]→𐹦𐹰𐹺𐹠"
        Me.LBrum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTNegy
        '
        Me.BTNegy.BackColor = System.Drawing.Color.Orange
        Me.BTNegy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNegy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNegy.Location = New System.Drawing.Point(523, 526)
        Me.BTNegy.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNegy.Name = "BTNegy"
        Me.BTNegy.Size = New System.Drawing.Size(50, 20)
        Me.BTNegy.TabIndex = 540
        Me.BTNegy.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNegy, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNegy.UseVisualStyleBackColor = False
        '
        'BTNrum
        '
        Me.BTNrum.BackColor = System.Drawing.Color.Sienna
        Me.BTNrum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNrum.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNrum.Location = New System.Drawing.Point(523, 568)
        Me.BTNrum.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNrum.Name = "BTNrum"
        Me.BTNrum.Size = New System.Drawing.Size(50, 20)
        Me.BTNrum.TabIndex = 527
        Me.BTNrum.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNrum, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNrum.UseVisualStyleBackColor = False
        '
        'CheckBoxAllCHANGE
        '
        Me.CheckBoxAllCHANGE.AutoSize = True
        Me.CheckBoxAllCHANGE.BackColor = System.Drawing.Color.LightGray
        Me.CheckBoxAllCHANGE.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel21.SetColumnSpan(Me.CheckBoxAllCHANGE, 2)
        Me.CheckBoxAllCHANGE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxAllCHANGE.Location = New System.Drawing.Point(1, 1)
        Me.CheckBoxAllCHANGE.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxAllCHANGE.Name = "CheckBoxAllCHANGE"
        Me.CheckBoxAllCHANGE.Padding = New System.Windows.Forms.Padding(0, 0, 37, 0)
        Me.CheckBoxAllCHANGE.Size = New System.Drawing.Size(118, 20)
        Me.CheckBoxAllCHANGE.TabIndex = 49
        Me.CheckBoxAllCHANGE.Text = "すべて"
        Me.CheckBoxAllCHANGE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxAllCHANGE.UseVisualStyleBackColor = False
        '
        'Label807
        '
        Me.Label807.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label807.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label807.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label807.Location = New System.Drawing.Point(1, 22)
        Me.Label807.Margin = New System.Windows.Forms.Padding(0)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(51, 20)
        Me.Label807.TabIndex = 141
        Me.Label807.Text = "入力用"
        Me.Label807.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTagFontIndex
        '
        Me.LabelTagFontIndex.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel21.SetColumnSpan(Me.LabelTagFontIndex, 2)
        Me.LabelTagFontIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTagFontIndex.Location = New System.Drawing.Point(53, 22)
        Me.LabelTagFontIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTagFontIndex.Name = "LabelTagFontIndex"
        Me.LabelTagFontIndex.Size = New System.Drawing.Size(171, 20)
        Me.LabelTagFontIndex.TabIndex = 44
        Me.LabelTagFontIndex.Text = "表示切替用　（順次切替）"
        Me.LabelTagFontIndex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTagFontName
        '
        Me.LabelTagFontName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTagFontName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTagFontName.Location = New System.Drawing.Point(225, 22)
        Me.LabelTagFontName.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTagFontName.Name = "LabelTagFontName"
        Me.LabelTagFontName.Size = New System.Drawing.Size(250, 20)
        Me.LabelTagFontName.TabIndex = 248
        Me.LabelTagFontName.Text = "変換例　（例示をダブルクリックすると説明）"
        Me.LabelTagFontName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelTagFontName, "数値の例示は現在の設定状況に応じた表現で表示されています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例示" & _
                "をダブルクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しな" & _
                "がらダブルクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(575, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 20)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "追加"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel26.ColumnCount = 6
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.5!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.5!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.5!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel67, 4, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel146, 3, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel189, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.ButtonKihonSettei, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel31, 2, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel135, 1, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel32, 5, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel46, 5, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel143, 1, 2)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel26.Margin = New System.Windows.Forms.Padding(10, 10, 10, 1)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 5
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(691, 165)
        Me.TableLayoutPanel26.TabIndex = 44
        '
        'TableLayoutPanel67
        '
        Me.TableLayoutPanel67.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel67.ColumnCount = 1
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.Controls.Add(Me.Label41, 0, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.TableLayoutPanel_UDtax, 0, 1)
        Me.TableLayoutPanel67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel67.Location = New System.Drawing.Point(404, 103)
        Me.TableLayoutPanel67.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        Me.TableLayoutPanel67.RowCount = 2
        Me.TableLayoutPanel26.SetRowSpan(Me.TableLayoutPanel67, 3)
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel67.Size = New System.Drawing.Size(123, 61)
        Me.TableLayoutPanel67.TabIndex = 94
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(1, 1)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(121, 20)
        Me.Label41.TabIndex = 102
        Me.Label41.Text = "税計算"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label41, "電卓の「税抜」「税別」ボタンの税計算で使う税率です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上の項目タイトルをクリッ" & _
                "クすると説明が表示されます。")
        '
        'TableLayoutPanel_UDtax
        '
        Me.TableLayoutPanel_UDtax.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_UDtax.ColumnCount = 3
        Me.TableLayoutPanel_UDtax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel_UDtax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel_UDtax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel_UDtax.Controls.Add(Me.LblUDtax2, 2, 0)
        Me.TableLayoutPanel_UDtax.Controls.Add(Me.LblUDtax, 0, 0)
        Me.TableLayoutPanel_UDtax.Controls.Add(Me.NumUDtax, 1, 0)
        Me.TableLayoutPanel_UDtax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_UDtax.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanel_UDtax.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_UDtax.Name = "TableLayoutPanel_UDtax"
        Me.TableLayoutPanel_UDtax.RowCount = 1
        Me.TableLayoutPanel_UDtax.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_UDtax.Size = New System.Drawing.Size(121, 38)
        Me.TableLayoutPanel_UDtax.TabIndex = 100
        '
        'LblUDtax2
        '
        Me.LblUDtax2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.LblUDtax2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUDtax2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LblUDtax2.Location = New System.Drawing.Point(104, 0)
        Me.LblUDtax2.Margin = New System.Windows.Forms.Padding(0)
        Me.LblUDtax2.Name = "LblUDtax2"
        Me.LblUDtax2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LblUDtax2.Size = New System.Drawing.Size(17, 38)
        Me.LblUDtax2.TabIndex = 94
        Me.LblUDtax2.Text = "％"
        Me.LblUDtax2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblUDtax
        '
        Me.LblUDtax.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.LblUDtax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUDtax.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LblUDtax.Location = New System.Drawing.Point(0, 0)
        Me.LblUDtax.Margin = New System.Windows.Forms.Padding(0)
        Me.LblUDtax.Name = "LblUDtax"
        Me.LblUDtax.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LblUDtax.Size = New System.Drawing.Size(29, 38)
        Me.LblUDtax.TabIndex = 95
        Me.LblUDtax.Text = "税率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LblUDtax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LblUDtax, "電卓の「税抜」「税別」ボタンの税計算で使う税率です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上の項目タイトルをクリッ" & _
                "クすると説明が表示されます。")
        '
        'NumUDtax
        '
        Me.NumUDtax.DecimalPlaces = 2
        Me.NumUDtax.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NumUDtax.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUDtax.Increment = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.NumUDtax.Location = New System.Drawing.Point(29, 8)
        Me.NumUDtax.Margin = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.NumUDtax.Name = "NumUDtax"
        Me.NumUDtax.Size = New System.Drawing.Size(75, 26)
        Me.NumUDtax.TabIndex = 93
        Me.NumUDtax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.NumUDtax, "電卓の「税抜」「税別」ボタンの税計算で使う税率です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上の項目タイトルをクリッ" & _
                "クすると説明が表示されます。")
        Me.NumUDtax.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TableLayoutPanel146
        '
        Me.TableLayoutPanel146.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel146.ColumnCount = 3
        Me.TableLayoutPanel26.SetColumnSpan(Me.TableLayoutPanel146, 2)
        Me.TableLayoutPanel146.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel146.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel146.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel146.Controls.Add(Me.RBdc3, 2, 2)
        Me.TableLayoutPanel146.Controls.Add(Me.RBdc2, 1, 2)
        Me.TableLayoutPanel146.Controls.Add(Me.RBdc1, 1, 1)
        Me.TableLayoutPanel146.Controls.Add(Me.RBdcX, 0, 2)
        Me.TableLayoutPanel146.Controls.Add(Me.Label34, 0, 0)
        Me.TableLayoutPanel146.Controls.Add(Me.TableLayoutPanel179, 0, 1)
        Me.TableLayoutPanel146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel146.Location = New System.Drawing.Point(359, 22)
        Me.TableLayoutPanel146.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel146.Name = "TableLayoutPanel146"
        Me.TableLayoutPanel146.RowCount = 3
        Me.TableLayoutPanel146.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel146.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel146.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel146.Size = New System.Drawing.Size(168, 80)
        Me.TableLayoutPanel146.TabIndex = 477
        '
        'RBdc3
        '
        Me.RBdc3.AutoSize = True
        Me.RBdc3.BackColor = System.Drawing.Color.Black
        Me.RBdc3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBdc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdc3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBdc3.ForeColor = System.Drawing.Color.White
        Me.RBdc3.Location = New System.Drawing.Point(116, 51)
        Me.RBdc3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdc3.Name = "RBdc3"
        Me.RBdc3.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBdc3.Size = New System.Drawing.Size(51, 28)
        Me.RBdc3.TabIndex = 113
        Me.RBdc3.Text = "黒白"
        Me.RBdc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBdc3, "黒白")
        Me.RBdc3.UseVisualStyleBackColor = False
        '
        'RBdc2
        '
        Me.RBdc2.AutoSize = True
        Me.RBdc2.BackColor = System.Drawing.Color.White
        Me.RBdc2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBdc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdc2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBdc2.ForeColor = System.Drawing.Color.Black
        Me.RBdc2.Location = New System.Drawing.Point(65, 51)
        Me.RBdc2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdc2.Name = "RBdc2"
        Me.RBdc2.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBdc2.Size = New System.Drawing.Size(50, 28)
        Me.RBdc2.TabIndex = 112
        Me.RBdc2.Text = "白黒"
        Me.RBdc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBdc2, "白黒")
        Me.RBdc2.UseVisualStyleBackColor = False
        '
        'RBdc1
        '
        Me.RBdc1.AutoSize = True
        Me.RBdc1.BackColor = System.Drawing.Color.LightGray
        Me.RBdc1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBdc1.Checked = True
        Me.TableLayoutPanel146.SetColumnSpan(Me.RBdc1, 2)
        Me.RBdc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdc1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBdc1.Location = New System.Drawing.Point(65, 22)
        Me.RBdc1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdc1.Name = "RBdc1"
        Me.RBdc1.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBdc1.Size = New System.Drawing.Size(102, 28)
        Me.RBdc1.TabIndex = 93
        Me.RBdc1.TabStop = True
        Me.RBdc1.Text = "基本色  "
        Me.RBdc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBdc1, "基本色")
        Me.RBdc1.UseVisualStyleBackColor = False
        '
        'RBdcX
        '
        Me.RBdcX.AutoSize = True
        Me.RBdcX.BackColor = System.Drawing.Color.OliveDrab
        Me.RBdcX.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBdcX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdcX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBdcX.ForeColor = System.Drawing.Color.LightCyan
        Me.RBdcX.Location = New System.Drawing.Point(1, 51)
        Me.RBdcX.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdcX.Name = "RBdcX"
        Me.RBdcX.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBdcX.Size = New System.Drawing.Size(63, 28)
        Me.RBdcX.TabIndex = 94
        Me.RBdcX.Text = "[変更]"
        Me.RBdcX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBdcX, "ここにチェックが入ると、電卓の表示画面にこの色が反映されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この色を変えるには、上に示した2色の" & _
                "部分をクリックしてください。")
        Me.RBdcX.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel146.SetColumnSpan(Me.Label34, 3)
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(1, 1)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(166, 20)
        Me.Label34.TabIndex = 92
        Me.Label34.Text = "表示域"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label34, "電卓の表示域の色には、数字の文字色と、画面の下地色とがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本色では、グレーの下地に黒の文字となり" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下側の［変更］では、自由な配色に変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右側部分で好みの色を指定します。")
        '
        'TableLayoutPanel179
        '
        Me.TableLayoutPanel179.ColumnCount = 1
        Me.TableLayoutPanel179.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel179.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel179.Controls.Add(Me.LabelDispColor, 0, 1)
        Me.TableLayoutPanel179.Controls.Add(Me.LabelTextColor, 0, 0)
        Me.TableLayoutPanel179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel179.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanel179.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel179.Name = "TableLayoutPanel179"
        Me.TableLayoutPanel179.RowCount = 2
        Me.TableLayoutPanel179.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel179.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel179.Size = New System.Drawing.Size(63, 28)
        Me.TableLayoutPanel179.TabIndex = 111
        '
        'LabelDispColor
        '
        Me.LabelDispColor.AutoSize = True
        Me.LabelDispColor.BackColor = System.Drawing.Color.OliveDrab
        Me.LabelDispColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelDispColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDispColor.Location = New System.Drawing.Point(0, 14)
        Me.LabelDispColor.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDispColor.Name = "LabelDispColor"
        Me.LabelDispColor.Size = New System.Drawing.Size(63, 14)
        Me.LabelDispColor.TabIndex = 114
        Me.ToolTip2.SetToolTip(Me.LabelDispColor, "ここをクリックすると、変更可能な４箇所の色の設定画面が開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓の表示画面の【下地色】から設定します。" & _
                "")
        '
        'LabelTextColor
        '
        Me.LabelTextColor.AutoSize = True
        Me.LabelTextColor.BackColor = System.Drawing.Color.LightCyan
        Me.LabelTextColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTextColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelTextColor.Location = New System.Drawing.Point(0, 0)
        Me.LabelTextColor.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTextColor.Name = "LabelTextColor"
        Me.LabelTextColor.Size = New System.Drawing.Size(63, 14)
        Me.LabelTextColor.TabIndex = 113
        Me.ToolTip2.SetToolTip(Me.LabelTextColor, "ここをクリックすると、変更可能な４箇所の色の設定画面が開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓の表示画面の【文字色】から設定します。")
        '
        'TableLayoutPanel189
        '
        Me.TableLayoutPanel189.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel189.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel189.ColumnCount = 1
        Me.TableLayoutPanel189.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel189.Controls.Add(Me.CheckBoxAddThruInn, 0, 4)
        Me.TableLayoutPanel189.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel189.Controls.Add(Me.CheckBoxBOH1, 0, 3)
        Me.TableLayoutPanel189.Controls.Add(Me.CheckBoxCopySafe, 0, 2)
        Me.TableLayoutPanel189.Controls.Add(Me.CheckBoxHyoujiButton, 0, 1)
        Me.TableLayoutPanel189.Controls.Add(Me.TableLayoutPanel43, 0, 5)
        Me.TableLayoutPanel189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel189.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanel189.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel189.Name = "TableLayoutPanel189"
        Me.TableLayoutPanel189.RowCount = 6
        Me.TableLayoutPanel26.SetRowSpan(Me.TableLayoutPanel189, 4)
        Me.TableLayoutPanel189.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel189.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel189.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel189.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel189.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel189.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel189.Size = New System.Drawing.Size(123, 142)
        Me.TableLayoutPanel189.TabIndex = 478
        '
        'CheckBoxAddThruInn
        '
        Me.CheckBoxAddThruInn.AutoSize = True
        Me.CheckBoxAddThruInn.BackColor = System.Drawing.Color.LightGray
        Me.CheckBoxAddThruInn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxAddThruInn.Location = New System.Drawing.Point(1, 82)
        Me.CheckBoxAddThruInn.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxAddThruInn.Name = "CheckBoxAddThruInn"
        Me.CheckBoxAddThruInn.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxAddThruInn.Size = New System.Drawing.Size(121, 19)
        Me.CheckBoxAddThruInn.TabIndex = 482
        Me.CheckBoxAddThruInn.Text = "入力時も追加表示"
        Me.CheckBoxAddThruInn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxAddThruInn, resources.GetString("CheckBoxAddThruInn.ToolTip"))
        Me.CheckBoxAddThruInn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 20)
        Me.Label2.TabIndex = 483
        Me.Label2.Text = "各種機能"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxBOH1
        '
        Me.CheckBoxBOH1.AutoSize = True
        Me.CheckBoxBOH1.BackColor = System.Drawing.Color.LightGray
        Me.CheckBoxBOH1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxBOH1.Location = New System.Drawing.Point(1, 62)
        Me.CheckBoxBOH1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxBOH1.Name = "CheckBoxBOH1"
        Me.CheckBoxBOH1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxBOH1.Size = New System.Drawing.Size(121, 19)
        Me.CheckBoxBOH1.TabIndex = 480
        Me.CheckBoxBOH1.Text = "進法入力"
        Me.CheckBoxBOH1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxBOH1, "進法入力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　一般的な１０進数とは異なる ２・８・１６進数による入力方法への切替と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　デモンストレーションに便利な数値の増減ボタンを備えた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「進法入力」のボタンセットを利用するかど" & _
                "うかを指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（電卓画面左上の「§」で切り替える部分が１セット増えて使えるよ" & _
                "うになります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（このチェックボックスは「進法」" & _
                "ページの指定と連動しています。）" & "")
        Me.CheckBoxBOH1.UseVisualStyleBackColor = False
        '
        'CheckBoxCopySafe
        '
        Me.CheckBoxCopySafe.AutoSize = True
        Me.CheckBoxCopySafe.BackColor = System.Drawing.Color.LightGray
        Me.CheckBoxCopySafe.Checked = True
        Me.CheckBoxCopySafe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCopySafe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCopySafe.Location = New System.Drawing.Point(1, 42)
        Me.CheckBoxCopySafe.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxCopySafe.Name = "CheckBoxCopySafe"
        Me.CheckBoxCopySafe.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxCopySafe.Size = New System.Drawing.Size(121, 19)
        Me.CheckBoxCopySafe.TabIndex = 478
        Me.CheckBoxCopySafe.Text = "安全なコピー"
        Me.CheckBoxCopySafe.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxCopySafe, "安全なコピー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　コピー機能の利用時に" & _
                "、対象の文字が複雑な構成になっている場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（一部の記数法で発生する" & _
                "サロゲート文字とダイアクリティカルマークの併用の検出時）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　コピー機能を制限して" & _
                "、他アプリ等に貼り付ける際の、安全性を向上させます。")
        Me.CheckBoxCopySafe.UseVisualStyleBackColor = False
        '
        'CheckBoxHyoujiButton
        '
        Me.CheckBoxHyoujiButton.AutoSize = True
        Me.CheckBoxHyoujiButton.BackColor = System.Drawing.Color.LightGray
        Me.CheckBoxHyoujiButton.Checked = True
        Me.CheckBoxHyoujiButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHyoujiButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxHyoujiButton.Location = New System.Drawing.Point(1, 22)
        Me.CheckBoxHyoujiButton.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxHyoujiButton.Name = "CheckBoxHyoujiButton"
        Me.CheckBoxHyoujiButton.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxHyoujiButton.Size = New System.Drawing.Size(121, 19)
        Me.CheckBoxHyoujiButton.TabIndex = 479
        Me.CheckBoxHyoujiButton.Text = "切替 [ボタン]"
        Me.CheckBoxHyoujiButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxHyoujiButton, resources.GetString("CheckBoxHyoujiButton.ToolTip"))
        Me.CheckBoxHyoujiButton.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.ColumnCount = 3
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.ButtonGaijiLink, 2, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CheckBoxGaiji, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.ButtonGaijiFont, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label55, 0, 1)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(1, 102)
        Me.TableLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 2
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    End Sub

End Class
