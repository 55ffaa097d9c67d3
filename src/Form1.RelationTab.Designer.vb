Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Combo30.Items.AddRange(New Object() {"000 阿會喃", "001 韋昭", "002 伊籍", "003 尹賞", "004 尹大目", "005 尹默", "006 于禁", "007 于詮", "008 衛瓘", "009 袁遺", "010 袁胤", "011 閻宇", "012 袁渙", "013 袁熙", "014 閻行", "015 閻柔", "016 袁術", "017 袁尚", "018 袁紹", "019 閻象", "020 袁譚", "021 閻圃", "022 袁燿", "023 王威", "024 王異", "025 王允", "026 王基", "027 王頎", "028 王匡", "029 王業", "030 王經", "031 王伉", "032 王渾", "033 王粲", "034 王修", "035 王戎", "036 王肅", "037 王濬", "038 王祥", "039 區星", "040 王雙", "041 王忠", "042 王昶", "043 王韜", "044 王惇", "045 王平", "046 王甫", "047 王門", "048 王淩", "049 王累", "050 王朗", "051 溫恢", "052 何晏", "053 蒯越", "054 蒯良", "055 賈華", "056 華覈", "057 賈逵", "058 何儀", "059 華歆", "060 賈詡", "061 郭奕", "062 郭援", "063 郭嘉", "064 鄂煥", "065 郭汜", "066 樂就", "067 霍峻", "068 郝昭", "069 樂進", "070 樂綝", "071 郭圖", "072 郭馬", "073 郝萌", "074 郭攸之", "075 霍弋", "076 郭淮", "077 夏侯威", "078 夏侯淵", "079 夏侯恩", "080 夏侯和", "081 夏侯惠", "082 夏侯玄", "083 夏侯尚", "084 夏侯德", "085 夏侯惇", "086 夏侯霸", "087 夏侯楙", "088 夏侯令女", "089 賈充", "090 何植", "091 何進", "092 賀齊", "093 賈範", "094 花鬘", "095 華雄", "096 關彝", "097 韓胤", "098 關羽", "099 桓階", "100 管亥", "101 毌丘儉", "102 毌丘秀", "103 毌丘甸", "104 韓莒子", "105 韓玄", "106 韓浩", "107 關興", "108 關索", "109 韓遂", "110 韓嵩", "111 關靖", "112 韓暹", "113 闞澤", "114 韓忠", "115 關統", "116 韓當", "117 韓德", "118 甘寧", "119 桓範", "120 韓馥", "121 關平", "122 簡雍", "123 顏良", "124 魏延", "125 麴義", "126 戲志才", "127 魏續", "128 魏邈", "129 魏諷", "130 魏攸", "131 牛金", "132 丘建", "133 牛輔", "134 丘本", "135 季雍", "136 姜維", "137 鞏志", "138 橋蕤", "139 龔都", "140 橋瑁", "141 許儀", "142 許貢", "143 許靖", "144 許褚", "145 許攸", "146 紀靈", "147 金禕", "148 金環三結", "149 金旋", "150 虞汜", "151 虞翻", "152 邢道榮", "153 郤正", "154 嚴顏", "155 牽弘", "156 嚴綱", "157 嚴畯", "158 牽招", "159 嚴政", "160 嚴白虎", "161 嚴輿", "162 吳懿", "163 黃蓋", "164 高幹", "165 黃月英", "166 黃權", "167 黃皓", "168 高柔", "169 高順", "170 高翔", "171 高昇", "172 黃崇", "173 侯成", "174 侯選", "175 黃祖", "176 公孫越", "177 公孫淵", "178 公孫恭", "179 公孫康", "180 公孫瓚", "181 公孫續", "182 公孫度", "183 公孫範", "184 孔伷", "185 黃忠", "186 高定", "187 高堂隆", "188 高沛", "189 皇甫嵩", "190 孔融", "191 高覽", "192 伍延", "193 吳巨", "194 國淵", "195 吳景", "196 吾彥", "197 吳綱", "198 吳國太", "199 胡濟", "200 吾粲", "201 胡質", "202 吳質", "203 胡車兒", "204 胡遵", "205 胡軫", "206 顧譚", "207 兀突骨", "208 胡班", "209 吳班", "210 胡奮", "211 顧雍", "212 吳蘭", "213 胡烈", "214 崔琰", "215 蔡琰", "216 蔡和", "217 蔡氏", "218 蔡中", "219 蔡瑁", "220 崔林", "221 左奕", "222 笮融", "223 施朔", "224 師纂", "225 司馬懿", "226 司馬炎", "227 司馬師", "228 司馬昭", "229 司馬伷", "230 司馬孚", "231 司馬望", "232 司馬攸", "233 司馬朗", "234 謝旌", "235 車冑", "236 沙摩柯", "237 朱異", "238 周昕", "239 周昂", "240 周旨", "241 周倉", "242 周泰", "243 州泰", "244 周魴", "245 周瑜", "246 朱桓", "247 朱據", "248 祝融", "249 朱儁", "250 朱然", "251 朱治", "252 朱褒", "253 朱靈", "254 荀彧", "255 淳于瓊", "256 荀顗", "257 荀勗", "258 荀諶", "259 荀攸", "260 焦彝", "261 鍾毓", "262 蔣琬", "263 鍾會", "264 蔣幹", "265 蔣義渠", "266 小喬", "267 蔣欽", "268 蔣濟", "269 譙周", "270 蔣舒", "271 焦觸", "272 向寵", "273 邵悌", "274 蔣班", "275 蔣斌", "276 鍾繇", "277 鍾離牧", "278 向朗", "279 徐榮", "280 諸葛恪", "281 諸葛喬", "282 諸葛瑾", "283 諸葛均", "284 諸葛緒", "285 諸葛尚", "286 諸葛靚", "287 諸葛瞻", "288 諸葛誕", "289 諸葛亮", "290 徐晃", "291 徐氏", "292 徐質", "293 徐庶", "294 徐盛", "295 徐邈", "296 沈瑩", "297 申儀", "298 辛憲英", "299 岑昏", "300 甄氏", "301 辛敞", "302 申耽", "303 審配", "304 辛毘", "305 辛評", "306 秦宓", "307 秦朗", "308 眭元進", "309 眭固", "310 鄒氏", "311 鄒靖", "312 鄒丹", "313 成宜", "314 成公英", "315 盛曼", "316 石苞", "317 薛瑩", "318 薛珝", "319 薛綜", "320 全禕", "321 全懌", "322 全紀", "323 單經", "324 全尚", "325 全琮", "326 全端", "327 曹宇", "328 曹叡", "329 曹奐", "330 曹羲", "331 曹休", "332 曹訓", "333 宋憲", "334 宋謙", "335 曹昂", "336 曹洪", "337 曹純", "338 曹彰", "339 曹植", "340 曹真", "341 曹仁", "342 曹性", "343 曹操", "344 曹爽", "345 曹沖", "346 臧霸", "347 曹丕", "348 曹豹", "349 曹芳", "350 曹髦", "351 曹熊", "352 沮鵠", "353 沮授", "354 蘇飛", "355 祖茂", "356 蘇由", "357 孫異", "358 孫和", "359 孫桓", "360 孫觀", "361 孫冀", "362 孫休", "363 孫匡", "364 孫歆", "365 孫堅", "366 孫乾", "367 孫權", "368 孫皓", "369 孫皎", "370 孫策", "371 孫氏", "372 孫秀", "373 孫峻", "374 孫韶", "375 孫尚香", "376 孫震", "377 孫靜", "378 孫仲", "379 孫綝", "380 孫登", "381 孫瑜", "382 孫翊", "383 孫亮", "384 孫禮", "385 孫朗", "386 孫魯班", "387 大喬", "388 太史享", "389 太史慈", "390 帶來洞主", "391 戴陵", "392 朵思大王", "393 譚雄", "394 張允", "395 趙雲", "396 張衛", "397 張英", "398 張燕", "399 張橫", "400 張溫", "401 張華", "402 張闓", "403 張角", "404 張既", "405 張休", "406 張球", "407 張嶷", "408 張勳", "409 張虎", "410 張紘", "411 張郃", "412 趙廣", "413 趙弘", "414 張濟", "415 張繡", "416 張緝", "417 張遵", "418 張春華", "419 張昭", "420 張松", "421 張紹", "422 張承", "423 張任", "424 貂蟬", "425 張悌", "426 趙統", "427 張特", "428 張南", "429 張南", "430 張邈", "431 趙範", "432 張飛", "433 張布", "434 張苞", "435 張寶", "436 張曼成", "437 張楊", "438 張翼", "439 張遼", "440 張梁", "441 趙累", "442 張魯", "443 陳橫", "444 陳應", "445 陳紀", "446 陳宮", "447 陳矯", "448 陳群", "449 陳珪", "450 陳騫", "451 陳壽", "452 陳式", "453 陳震", "454 陳泰", "455 陳登", "456 陳到", "457 陳表", "458 陳武", "459 陳蘭", "460 陳琳", "461 程昱", "462 程遠志", "463 丁儀", "464 程銀", "465 丁原", "466 程普", "467 程武", "468 程秉", "469 丁奉", "470 丁封", "471 典韋", "472 田楷", "473 田續", "474 田疇", "475 田豐", "476 典滿", "477 田予", "478 滕胤", "479 董允", "480 董和", "481 鄧艾", "482 黨均", "483 董厥", "484 陶謙", "485 鄧賢", "486 鄧芝", "487 唐咨", "488 董襲", "489 滕脩", "490 陶濬", "491 董承", "492 董昭", "493 董卓", "494 鄧忠", "495 董朝", "496 董荼那", "497 唐彬", "498 董旻", "499 鄧茂", "500 杜畿", "501 杜預", "502 甯隨", "503 裴元紹", "504 裴秀", "505 馬雲騄", "506 馬玩", "507 馬休", "508 馬鈞", "509 波才", "510 馬遵", "511 馬謖", "512 馬岱", "513 馬忠", "514 馬忠", "515 馬超", "516 馬鐵", "517 馬騰", "518 馬邈", "519 馬良", "520 萬彧", "521 樊建", "522 樊氏", "523 潘濬", "524 潘璋", "525 樊稠", "526 樊能", "527 潘鳳", "528 費禕", "529 卑衍", "530 費詩", "531 糜氏", "532 糜竺", "533 糜芳", "534 費耀", "535 武安國", "536 馮習", "537 傅嘏", "538 傅士仁", "539 傅僉", "540 傅巽", "541 傅彤", "542 文鴦", "543 文欽", "544 文虎", "545 文醜", "546 文聘", "547 卞喜", "548 卞氏", "549 方悅", "550 龐會", "551 忙牙長", "552 逢紀", "553 龐羲", "554 鮑三娘", "555 鮑信", "556 法正", "557 龐統", "558 龐德", "559 鮑隆", "560 步協", "561 穆順", "562 濮陽興", "563 木鹿大王", "564 步騭", "565 步闡", "566 滿寵", "567 毛玠", "568 孟獲", "569 孟宗", "570 孟達", "571 孟優", "572 俞涉", "573 楊懷", "574 雍闓", "575 楊儀", "576 楊欣", "577 羊祜", "578 楊弘", "579 楊昂", "580 楊濟", "581 楊醜", "582 楊修", "583 楊秋", "584 楊松", "585 楊任", "586 楊祚", "587 楊肇", "588 楊柏", "589 楊阜", "590 楊奉", "591 楊鋒", "592 雷銅", "593 雷薄", "594 駱統", "595 羅憲", "596 李異", "597 李恢", "598 李傕", "599 陸凱", "600 陸抗", "601 陸績", "602 陸遜", "603 李嚴", "604 李儒", "605 李肅", "606 李勝", "607 李堪", "608 李通", "609 李典", "610 李孚", "611 李豐", "612 李豐", "613 李豐", "614 劉焉", "615 劉和", "616 劉璝", "617 劉琦", "618 劉虞", "619 劉勳", "620 劉賢", "621 留贊", "622 劉氏", "623 劉循", "624 劉璋", "625 劉劭", "626 劉丞", "627 劉諶", "628 劉璿", "629 劉禪", "630 劉琮", "631 劉岱", "632 劉度", "633 劉巴", "634 劉磐", "635 劉備", "636 劉表", "637 劉馥", "638 留平", "639 劉辟", "640 劉封", "641 劉曄", "642 劉繇", "643 留略", "644 呂威璜", "645 廖化", "646 梁興", "647 梁綱", "648 梁習", "649 梁緒", "650 凌操", "651 凌統", "652 廖立", "653 呂凱", "654 呂據", "655 呂虔", "656 呂曠", "657 呂翔", "658 呂岱", "659 呂範", "660 呂布", "661 呂蒙", "662 呂玲綺", "663 倫直", "664 冷苞", "665 婁圭", "666 樓玄", "667 魯肅", "668 魯淑", "669 盧植", "670 史實０１", "671 史實０２", "672 史實０３", "673 史實０４", "674 史實０５", "675 史實０６", "676 史實０７", "677 史實０８", "678 史實０９", "679 史實１０", "680 史實１１", "681 史實１２", "682 史實１３", "683 史實１４", "684 史實１５", "685 史實１６", "686 史實１７", "687 史實１８", "688 史實１９", "689 史實２０", "690 史實２１", "691 史實２２", "692 史實２３", "693 史實２４", "694 史實２５", "695 史實２６", "696 史實２７", "697 史實２８", "698 史實２９", "699 史實３０", "700 靈帝", "701 少帝", "702 獻帝", "703 于吉", "704 華佗", "705 管輅", "706 許劭", "707 左慈", "708 司馬徽", "709 禰衡", "710 黃承彥", "711 橋玄", "712 北斗", "713 南斗", "714 盜賊", "715 文官", "716 士兵", "717 男", "718 女", "719 老人", "720 小孩", "721 烏丸頭目", "722 烏丸武將", "723 羌族頭目", "724 羌族武將", "725 山越頭目", "726 山越武將", "727 南蠻頭目", "728 南蠻武將", "729 張讓", "730 蹇碩", "731 嬰兒", "732 傳令", "733 權勢者", "734 醫生", "735 天文官", "736 皇后", "737 老翁", "738 老婆婆", "739 仙人", "740 惡臣", "741 宦官", "742 使者", "743 武將", "744 衛兵", "745 賊將", "746 黃巾黨", "747 武藝者", "748 農民", "749 商人", "750 勞動者", "751 年輕人", "752 平民姑娘", "753 童男", "754 童女", "755 金翁", "756 職人", "757 小偷", "758 旅人", "759 酒家姑娘", "760 客棧姑娘", "761 漁師", "762 學者", "763 事６４", "764 事６５", "765 事６６", "766 事６７", "767 事６８", "768 事６９", "769 事７０", "770 事７１", "771 事７２", "772 事７３", "773 事７４", "774 事７５", "775 事７６", "776 事７７", "777 事７８", "778 事７９", "779 事８０", "780 事８１", "781 事８２", "782 事８３", "783 事８４", "784 事８５", "785 事８６", "786 事８７", "787 事８８", "788 事８９", "789 事９０", "790 事９１", "791 事９２", "792 事９３", "793 事９４", "794 事９５", "795 事９６", "796 事９７", "797 事９８", "798 事９９", "799 事Ａ０", "800 孔丘", "801 孫臏", "802 張儀", "803 樂毅", "804 藺相如", "805 白起", "806 贏政", "807 李斯", "808 王翦", "809 蒙恬", "810 項籍", "811 范增", "812 英布", "813 劉邦", "814 張良", "815 韓信", "816 彭越", "817 霍去病", "818 楊大眼", "819 陳慶之", "820 高長恭", "821 李勣", "822 秦瓊", "823 尉遲恭", "824 岳飛", "825 秦良玉", "826 鄭成功", "827 管夷吾", "828 鮑叔牙", "829 呂尚", "830 吳起", "831 蕭何", "832 古代３３", "833 古代３４", "834 古代３５", "835 古代３６", "836 古代３７", "837 古代３８", "838 古代３９", "839 古代４０", "840 古代４１", "841 古代４２", "842 古代４３", "843 古代４４", "844 古代４５", "845 古代４６", "846 古代４７", "847 古代４８", "848 古代４９", "849 古代５０", "850", "851", "852", "853", "854", "855", "856", "857", "858", "859", "860", "861", "862", "863", "864", "865", "866", "867", "868", "869", "870", "871", "872", "873", "874", "875", "876", "877", "878", "879", "880", "881", "882", "883", "884", "885", "886", "887", "888", "889", "890", "891", "892", "893", "894", "895", "896", "897", "898", "899", "900", "901", "902", "903", "904", "905", "906", "907", "908", "909", "910", "911", "912", "913", "914", "915", "916", "917", "918", "919", "920", "921", "922", "923", "924", "925", "926", "927", "928", "929", "930", "931", "932", "933", "934", "935", "936", "937", "938", "939", "940", "941", "942", "943", "944", "945", "946", "947", "948", "949", "950", "951", "952", "953", "954", "955", "956", "957", "958", "959", "960", "961", "962", "963", "964", "965", "966", "967", "968", "969", "970", "971", "972", "973", "974", "975", "976", "977", "978", "979", "980", "981", "982", "983", "984", "985", "986", "987", "988", "989", "990", "991", "992", "993", "994", "995", "996", "997", "998", "999", "無"})
        '
        'Combo30
        '
        Me.Combo30.Location = New System.Drawing.Point(12, 360)
        Me.Combo30.Name = "Combo30"
        Me.Combo30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo30.Size = New System.Drawing.Size(112, 23)
        Me.Combo30.TabIndex = 166
        Me.Combo30.Visible = False
        '
        'RB7
        '
        Me.RB7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB7.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB7.Location = New System.Drawing.Point(22, 208)
        Me.RB7.Name = "RB7"
        Me.RB7.Size = New System.Drawing.Size(63, 23)
        Me.RB7.TabIndex = 206
        Me.RB7.TabStop = True
        Me.RB7.Text = "登場君主"
        Me.RB7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB7.UseVisualStyleBackColor = True
        '
        'LabelG
        '
        Me.LabelG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelG.Location = New System.Drawing.Point(92, 208)
        Me.LabelG.Name = "LabelG"
        Me.LabelG.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelG.Size = New System.Drawing.Size(112, 23)
        Me.LabelG.TabIndex = 205
        Me.LabelG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBH5
        '
        Me.RBH5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBH5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBH5.Location = New System.Drawing.Point(237, 324)
        Me.RBH5.Name = "RBH5"
        Me.RBH5.Size = New System.Drawing.Size(39, 23)
        Me.RBH5.TabIndex = 204
        Me.RBH5.TabStop = True
        Me.RBH5.Text = "編輯"
        Me.RBH5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBH5.UseVisualStyleBackColor = True
        '
        'RBH4
        '
        Me.RBH4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBH4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBH4.Location = New System.Drawing.Point(237, 296)
        Me.RBH4.Name = "RBH4"
        Me.RBH4.Size = New System.Drawing.Size(39, 23)
        Me.RBH4.TabIndex = 203
        Me.RBH4.TabStop = True
        Me.RBH4.Text = "編輯"
        Me.RBH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBH4.UseVisualStyleBackColor = True
        '
        'RBH3
        '
        Me.RBH3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBH3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBH3.Location = New System.Drawing.Point(237, 268)
        Me.RBH3.Name = "RBH3"
        Me.RBH3.Size = New System.Drawing.Size(39, 23)
        Me.RBH3.TabIndex = 202
        Me.RBH3.TabStop = True
        Me.RBH3.Text = "編輯"
        Me.RBH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBH3.UseVisualStyleBackColor = True
        '
        'RBH2
        '
        Me.RBH2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBH2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBH2.Location = New System.Drawing.Point(237, 240)
        Me.RBH2.Name = "RBH2"
        Me.RBH2.Size = New System.Drawing.Size(39, 23)
        Me.RBH2.TabIndex = 201
        Me.RBH2.TabStop = True
        Me.RBH2.Text = "編輯"
        Me.RBH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBH2.UseVisualStyleBackColor = True
        '
        'RBH1
        '
        Me.RBH1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBH1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBH1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBH1.Location = New System.Drawing.Point(237, 212)
        Me.RBH1.Name = "RBH1"
        Me.RBH1.Size = New System.Drawing.Size(39, 23)
        Me.RBH1.TabIndex = 200
        Me.RBH1.TabStop = True
        Me.RBH1.Text = "編輯"
        Me.RBH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBH1.UseVisualStyleBackColor = True
        '
        'RBL5
        '
        Me.RBL5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBL5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBL5.Location = New System.Drawing.Point(237, 147)
        Me.RBL5.Name = "RBL5"
        Me.RBL5.Size = New System.Drawing.Size(39, 23)
        Me.RBL5.TabIndex = 199
        Me.RBL5.TabStop = True
        Me.RBL5.Text = "編輯"
        Me.RBL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBL5.UseVisualStyleBackColor = True
        '
        'RBL4
        '
        Me.RBL4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBL4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBL4.Location = New System.Drawing.Point(237, 119)
        Me.RBL4.Name = "RBL4"
        Me.RBL4.Size = New System.Drawing.Size(39, 23)
        Me.RBL4.TabIndex = 198
        Me.RBL4.TabStop = True
        Me.RBL4.Text = "編輯"
        Me.RBL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBL4.UseVisualStyleBackColor = True
        '
        'RBL3
        '
        Me.RBL3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBL3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBL3.Location = New System.Drawing.Point(237, 91)
        Me.RBL3.Name = "RBL3"
        Me.RBL3.Size = New System.Drawing.Size(39, 23)
        Me.RBL3.TabIndex = 197
        Me.RBL3.TabStop = True
        Me.RBL3.Text = "編輯"
        Me.RBL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBL3.UseVisualStyleBackColor = True
        '
        'RBL2
        '
        Me.RBL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBL2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBL2.Location = New System.Drawing.Point(237, 63)
        Me.RBL2.Name = "RBL2"
        Me.RBL2.Size = New System.Drawing.Size(39, 23)
        Me.RBL2.TabIndex = 196
        Me.RBL2.TabStop = True
        Me.RBL2.Text = "編輯"
        Me.RBL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBL2.UseVisualStyleBackColor = True
        '
        'RBL1
        '
        Me.RBL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBL1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBL1.Location = New System.Drawing.Point(237, 35)
        Me.RBL1.Name = "RBL1"
        Me.RBL1.Size = New System.Drawing.Size(39, 23)
        Me.RBL1.TabIndex = 195
        Me.RBL1.TabStop = True
        Me.RBL1.Text = "編輯"
        Me.RBL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBL1.UseVisualStyleBackColor = True
        '
        'RB6
        '
        Me.RB6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB6.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB6.Location = New System.Drawing.Point(22, 180)
        Me.RB6.Name = "RB6"
        Me.RB6.Size = New System.Drawing.Size(63, 23)
        Me.RB6.TabIndex = 194
        Me.RB6.TabStop = True
        Me.RB6.Text = "契合武將"
        Me.RB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB6.UseVisualStyleBackColor = True
        '
        'RB5
        '
        Me.RB5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB5.Location = New System.Drawing.Point(22, 152)
        Me.RB5.Name = "RB5"
        Me.RB5.Size = New System.Drawing.Size(63, 23)
        Me.RB5.TabIndex = 193
        Me.RB5.TabStop = True
        Me.RB5.Text = "義兄弟"
        Me.RB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB5.UseVisualStyleBackColor = True
        '
        'RB4
        '
        Me.RB4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB4.Location = New System.Drawing.Point(22, 124)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(63, 23)
        Me.RB4.TabIndex = 192
        Me.RB4.TabStop = True
        Me.RB4.Text = "義兄弟"
        Me.RB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB4.UseVisualStyleBackColor = True
        '
        'RB3
        '
        Me.RB3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB3.Location = New System.Drawing.Point(22, 96)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(63, 23)
        Me.RB3.TabIndex = 191
        Me.RB3.TabStop = True
        Me.RB3.Text = "配偶"
        Me.RB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB3.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB2.Location = New System.Drawing.Point(22, 68)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(63, 23)
        Me.RB2.TabIndex = 190
        Me.RB2.TabStop = True
        Me.RB2.Text = "母"
        Me.RB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB1.Location = New System.Drawing.Point(22, 40)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(63, 23)
        Me.RB1.TabIndex = 189
        Me.RB1.TabStop = True
        Me.RB1.Text = "父"
        Me.RB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB1.UseVisualStyleBackColor = True
        '
        'LabelRH5
        '
        Me.LabelRH5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRH5.Location = New System.Drawing.Point(282, 324)
        Me.LabelRH5.Name = "LabelRH5"
        Me.LabelRH5.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRH5.Size = New System.Drawing.Size(112, 23)
        Me.LabelRH5.TabIndex = 188
        Me.LabelRH5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRH4
        '
        Me.LabelRH4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRH4.Location = New System.Drawing.Point(282, 296)
        Me.LabelRH4.Name = "LabelRH4"
        Me.LabelRH4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRH4.Size = New System.Drawing.Size(112, 23)
        Me.LabelRH4.TabIndex = 187
        Me.LabelRH4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRH3
        '
        Me.LabelRH3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRH3.Location = New System.Drawing.Point(282, 268)
        Me.LabelRH3.Name = "LabelRH3"
        Me.LabelRH3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRH3.Size = New System.Drawing.Size(112, 23)
        Me.LabelRH3.TabIndex = 186
        Me.LabelRH3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRH2
        '
        Me.LabelRH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRH2.Location = New System.Drawing.Point(282, 240)
        Me.LabelRH2.Name = "LabelRH2"
        Me.LabelRH2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRH2.Size = New System.Drawing.Size(112, 23)
        Me.LabelRH2.TabIndex = 185
        Me.LabelRH2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRH1
        '
        Me.LabelRH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRH1.Location = New System.Drawing.Point(282, 212)
        Me.LabelRH1.Name = "LabelRH1"
        Me.LabelRH1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRH1.Size = New System.Drawing.Size(112, 23)
        Me.LabelRH1.TabIndex = 184
        Me.LabelRH1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRB5
        '
        Me.LabelRB5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB5.Location = New System.Drawing.Point(282, 147)
        Me.LabelRB5.Name = "LabelRB5"
        Me.LabelRB5.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRB5.Size = New System.Drawing.Size(112, 23)
        Me.LabelRB5.TabIndex = 183
        Me.LabelRB5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRB4
        '
        Me.LabelRB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB4.Location = New System.Drawing.Point(282, 119)
        Me.LabelRB4.Name = "LabelRB4"
        Me.LabelRB4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRB4.Size = New System.Drawing.Size(112, 23)
        Me.LabelRB4.TabIndex = 182
        Me.LabelRB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRB3
        '
        Me.LabelRB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB3.Location = New System.Drawing.Point(282, 91)
        Me.LabelRB3.Name = "LabelRB3"
        Me.LabelRB3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRB3.Size = New System.Drawing.Size(112, 23)
        Me.LabelRB3.TabIndex = 181
        Me.LabelRB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRB2
        '
        Me.LabelRB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB2.Location = New System.Drawing.Point(282, 63)
        Me.LabelRB2.Name = "LabelRB2"
        Me.LabelRB2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRB2.Size = New System.Drawing.Size(112, 23)
        Me.LabelRB2.TabIndex = 180
        Me.LabelRB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRB1
        '
        Me.LabelRB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRB1.Location = New System.Drawing.Point(282, 35)
        Me.LabelRB1.Name = "LabelRB1"
        Me.LabelRB1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelRB1.Size = New System.Drawing.Size(112, 23)
        Me.LabelRB1.TabIndex = 179
        Me.LabelRB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelF
        '
        Me.LabelF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF.Location = New System.Drawing.Point(92, 180)
        Me.LabelF.Name = "LabelF"
        Me.LabelF.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelF.Size = New System.Drawing.Size(112, 23)
        Me.LabelF.TabIndex = 178
        Me.LabelF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelE
        '
        Me.LabelE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelE.Location = New System.Drawing.Point(92, 152)
        Me.LabelE.Name = "LabelE"
        Me.LabelE.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelE.Size = New System.Drawing.Size(112, 23)
        Me.LabelE.TabIndex = 177
        Me.LabelE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelD
        '
        Me.LabelD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelD.Location = New System.Drawing.Point(92, 124)
        Me.LabelD.Name = "LabelD"
        Me.LabelD.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelD.Size = New System.Drawing.Size(112, 23)
        Me.LabelD.TabIndex = 176
        Me.LabelD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelC
        '
        Me.LabelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelC.Location = New System.Drawing.Point(92, 96)
        Me.LabelC.Name = "LabelC"
        Me.LabelC.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelC.Size = New System.Drawing.Size(112, 23)
        Me.LabelC.TabIndex = 175
        Me.LabelC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelB
        '
        Me.LabelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelB.Location = New System.Drawing.Point(92, 68)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelB.Size = New System.Drawing.Size(112, 23)
        Me.LabelB.TabIndex = 174
        Me.LabelB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA
        '
        Me.LabelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA.Location = New System.Drawing.Point(92, 40)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LabelA.Size = New System.Drawing.Size(112, 23)
        Me.LabelA.TabIndex = 173
        Me.LabelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.Text15)
        Me.Frame8.Controls.Add(Me.Text17)
        Me.Frame8.Controls.Add(Me.Text16)
        Me.Frame8.Controls.Add(Me.Label49)
        Me.Frame8.Controls.Add(Me.Label50)
        Me.Frame8.Controls.Add(Me.Label51)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(10, 16)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(208, 342)
        Me.Frame8.TabIndex = 100
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "人物關係設定"
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(40, 242)
        Me.Text15.MaxLength = 4
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(48, 22)
        Me.Text15.TabIndex = 57
        Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(40, 274)
        Me.Text17.MaxLength = 1
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(48, 22)
        Me.Text17.TabIndex = 58
        Me.Text17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.Location = New System.Drawing.Point(40, 306)
        Me.Text16.MaxLength = 3
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(48, 22)
        Me.Text16.TabIndex = 59
        Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(8, 248)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(36, 13)
        Me.Label49.TabIndex = 107
        Me.Label49.Text = "血緣"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
End Class
