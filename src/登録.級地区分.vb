' Derives a grade text (1級地 to 7級地, or その他) from the address typed into txt所在地 and writes it to
' txt級地区分 on the 登録 form. One TextChanged handler does all the work: it clears the grade, then
' tests the address with VB Like patterns against hard-coded lists of municipality names, one list
' per grade. The lists for 1級地 to 3級地 run unconditionally in that order, so a later match
' overwrites an earlier one. The lists for 4級地 to 7級地 run only while the grade is still empty, so
' the first of them to match wins. If nothing matched, a final negated copy of all the patterns
' sets その他; the grade field is the only state the steps share, and each run starts over from a
' cleared field.
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to txt所在地.Text, whether typed or assigned in code, so while an address
    ''' is being typed the grade is recomputed for each partial text. Nothing is returned; the
    ''' result exists only as txt級地区分.Text when the handler finishes. Trace for "大阪府東大阪市": tier 1
    ''' fails because the text does not start with 東京都, tier 2's 大阪市 test is vetoed by its 東大阪市
    ''' exclusion, and tiers 3 and 4 find no name. Tier 5 then matches *東大阪市* and sets 5級地, and
    ''' tiers 6 and 7 and the その他 fallback are skipped because the field is no longer empty.
    ''' </summary>
    Private Sub txt所在地_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt所在地.TextChanged
        ' Clearing first is what makes the later emptiness guards work: tiers 4 to 7 and the その他
        ' fallback run only when this field is "", so without the reset the grade left by the
        ' previous keystroke would block them and stay on screen. Example: "東京都港" yields その他
        ' because no 区 has been typed yet; the next keystroke gives "東京都港区", the field is reset,
        ' and tier 1 sets 1級地. When txt所在地 is emptied, every positive pattern fails on "" and
        ' every negated one succeeds, so an empty address shows その他 rather than a blank field.
        Me.txt級地区分.Text = ""
        ' Inside this block every .Text means txt所在地.Text, read from the control again for each
        ' test; the value is never copied into a local. The tests use the raw text as entered,
        ' with no trimming or normalisation, so anything in front of an anchored pattern changes
        ' the result. " 東京都港区" with a leading space fails the tier 1 pattern, which needs 東京都 as
        ' the very first characters, and because 港区 is in no list it falls through to その他. In
        ' these patterns * matches any run of characters, including none, and a bracket such as
        ' [道府県郡] matches exactly one of the characters listed.
        With Me.txt所在地
            ' Tier 1 is the only test anchored at the start that also needs a later character: the
            ' text must begin with 東京都 and contain 区 somewhere after it, not necessarily right
            ' after. "東京都新宿区" matches, while "東京都調布市" has no 区 and is graded by tier 3 instead.
            ' The prefix also keeps wards in other prefectures out: "神奈川県横浜市中区" fails here and
            ' gets 2級地 from tier 2. Because tiers 2 and 3 run afterwards without a guard, a text
            ' that passes here but also contains a tier 2 or tier 3 name, such as 東京都府中市 followed
            ' by a part containing 区, ends up with that later grade.
            If .Text Like "東京都*区*" Then Me.txt級地区分.Text = "1級地"
            ' Or evaluates every operand, so all patterns in a list are tested on each keystroke,
            ' even after one has matched. Because the matching is by substring, a longer name
            ' containing a listed name would also match here, so such a name is excluded where it
            ' belongs to a later tier: 東大阪市 contains 大阪市 but gets its 5級地. A town whose name is
            ' also a district name elsewhere (栄町, 森町, 岬町, 坂町, 朝日町) matches only at the start
            ' of the text or right after a prefecture or 郡, so 青森市栄町 is not taken for 印旛郡栄町.
            If .Text Like "*狛江市*" Or
               .Text Like "*多摩市*" Or
               .Text Like "*横浜市*" Or
               .Text Like "*川崎市*" Or
               (.Text Like "*大阪市*" And Not .Text Like "*東大阪市*") Then Me.txt級地区分.Text = "2級地"
            ' This is the last unguarded tier, so a match here overrides a grade set by tier 1 or
            ' tier 2. 北名古屋市 contains 名古屋市, so it is excluded here and gets its 6級地.
            If .Text Like "*千葉市*" Or
               .Text Like "*八王子市*" Or
               .Text Like "*武蔵野市*" Or
               .Text Like "*府中市*" Or
               .Text Like "*調布市*" Or
               .Text Like "*町田市*" Or
               .Text Like "*小金井市*" Or
               .Text Like "*小平市*" Or
               .Text Like "*日野市*" Or
               .Text Like "*国分寺市*" Or
               .Text Like "*稲城市*" Or
               .Text Like "*西東京市*" Or
               .Text Like "*鎌倉市*" Or
               (.Text Like "*名古屋市*" And Not .Text Like "*北名古屋市*") Or
               .Text Like "*守口市*" Or
               .Text Like "*大東市*" Or
               .Text Like "*門真市*" Or
               .Text Like "*四条畷市*" Or
               .Text Like "*西宮市*" Or
               .Text Like "*芦屋市*" Or
               .Text Like "*宝塚市*" Then Me.txt級地区分.Text = "3級地"
            ' From here on each tier is guarded by this emptiness test, so among tiers 4 to 7 the
            ' lowest-numbered match wins and the later lists are not evaluated at all. That
            ' ordering settles substring overlaps without explicit exclusions: "東京都東大和市" matches
            ' *東大和市* here and gets 4級地, and the tier 5 pattern *大和市*, which would also match it,
            ' is never tested. A grade already set by tiers 1 to 3 skips all of this as well, so
            ' "神奈川県横浜市" keeps the 2級地 it got from tier 2 and is never checked against any later
            ' list.
            If Me.txt級地区分.Text = "" Then
                ' A hit anywhere in this list ends the search, because it leaves the field
                ' non-empty for every guard that follows. When an address names several
                ' municipalities, the one from the lowest guarded tier decides: a text containing
                ' both さいたま市 from this list and つくば市 from tier 5 gets 4級地, since the tier 5 list
                ' is skipped. The patterns in this list carry no exclusions and no anchoring, so
                ' any text that contains one of these names as a substring is graded 4級地, wherever
                ' in the text the name appears and whatever surrounds it.
                If .Text Like "*さいたま市*" Or
               .Text Like "*船橋市*" Or
               .Text Like "*浦安市*" Or
               .Text Like "*立川市*" Or
               .Text Like "*昭島市*" Or
               .Text Like "*東村山市*" Or
               .Text Like "*国立市*" Or
               .Text Like "*東大和市*" Or
               .Text Like "*相模原市*" Or
               .Text Like "*藤沢市*" Or
               .Text Like "*厚木市*" Or
               .Text Like "*豊中市*" Or
               .Text Like "*池田市*" Or
               .Text Like "*吹田市*" Or
               .Text Like "*高槻市*" Or
               .Text Like "*寝屋川市*" Or
               .Text Like "*箕面市*" Or
               .Text Like "*神戸市*" Then Me.txt級地区分.Text = "4級地"
            End If
            ' The longer names excluded by earlier tiers are graded here or later. 東大阪市, vetoed in
            ' tier 2, matches *東大阪市* in this list. For the exclusions in this list: "滋賀県大津市"
            ' matches the 大津市 test and gets 5級地, while "大阪府泉大津市" contains 大津市 but is vetoed,
            ' matches no other name here, and reaches tier 6, where *泉大津市* gives 6級地. Likewise
            ' "広島県東広島市" is vetoed here and only matches *東広島市* in tier 7. Both tiers 2 and 5 test
            ' 大阪市-related names, but no text can get both grades, since tier 5 runs only when tier
            ' 2 set nothing.
            If Me.txt級地区分.Text = "" Then
                ' 泉大津市 from the 6級地 list contains 大津市, so it is excluded here; 東広島市 from the
                ' 7級地 list contains 広島市 and is excluded in the same way.
                If .Text Like "*龍ヶ崎市*" Or
               .Text Like "*取手市*" Or
               .Text Like "*牛久市*" Or
               .Text Like "*つくば市*" Or
               .Text Like "*守谷市*" Or
               .Text Like "*朝霞市*" Or
               .Text Like "*志木市*" Or
               .Text Like "*和光市*" Or
               .Text Like "*新座市*" Or
               .Text Like "*成田市*" Or
               .Text Like "*佐倉市*" Or
               .Text Like "*習志野市*" Or
               .Text Like "*市原市*" Or
               .Text Like "*四街道市*" Or
               .Text Like "*三鷹市*" Or
               .Text Like "*青梅市*" Or
               .Text Like "*清瀬市*" Or
               .Text Like "*東久留米市*" Or
               .Text Like "*あきる野市*" Or
               .Text Like "*日の出町*" Or
               .Text Like "*横須賀市*" Or
               .Text Like "*平塚市*" Or
               .Text Like "*小田原市*" Or
               .Text Like "*茅ヶ崎市*" Or
               .Text Like "*逗子市*" Or
               .Text Like "*大和市*" Or
               .Text Like "*伊勢原市*" Or
               .Text Like "*座間市*" Or
               .Text Like "*寒川町*" Or
               (.Text Like "*大津市*" And Not .Text Like "*泉大津市*") Or
               .Text Like "*草津市*" Or
               .Text Like "*京都市*" Or
               .Text Like "*堺市*" Or
               .Text Like "*枚方市*" Or
               .Text Like "*茨木市*" Or
               .Text Like "*八尾市*" Or
               .Text Like "*松原市*" Or
               .Text Like "*摂津市*" Or
               .Text Like "*高石市*" Or
               .Text Like "*東大阪市*" Or
               .Text Like "*交野市*" Or
               .Text Like "*尼崎市*" Or
               .Text Like "*伊丹市*" Or
               .Text Like "*川西市*" Or
               .Text Like "*三田市*" Or
               (.Text Like "*広島市*" And Not .Text Like "*東広島市*") Or
               .Text Like "*福岡市*" Then Me.txt級地区分.Text = "5級地"
            End If
            ' The names excluded by tiers 3 and 5 land here: "愛知県北名古屋市" fails tier 3 through the
            ' 北名古屋市 veto and matches *北名古屋市* in this list, giving 6級地, and 泉大津市 arrives the same
            ' way from tier 5. The 栄町 pair needs the bracketed character immediately before 栄町, so
            ' "千葉県印旛郡栄町" matches through 郡. Similar names in different tiers differ in their last
            ' character and never match each other: 府中町 here and 府中市 in tier 3, 三郷市 here and 三郷町
            ' in tier 7, 八千代市 here and 八千代町 in tier 7.
            If Me.txt級地区分.Text = "" Then
                ' 津市 matches only at the start of the text or after a prefecture (三重県津市), so
                ' 木更津市, 焼津市 and the other names ending in 津市 are not taken for it.
                If .Text Like "*仙台市*" Or
               .Text Like "*水戸市*" Or
               .Text Like "*日立市*" Or
               .Text Like "*土浦市*" Or
               .Text Like "*古河市*" Or
               .Text Like "*利根町*" Or
               .Text Like "*宇都宮市*" Or
               .Text Like "*下野市*" Or
               .Text Like "*野木町*" Or
               .Text Like "*高崎市*" Or
               .Text Like "*川越市*" Or
               .Text Like "*川口市*" Or
               .Text Like "*行田市*" Or
               .Text Like "*所沢市*" Or
               .Text Like "*加須市*" Or
               .Text Like "*東松山市*" Or
               .Text Like "*春日部市*" Or
               .Text Like "*狭山市*" Or
               .Text Like "*羽生市*" Or
               .Text Like "*鴻巣市*" Or
               .Text Like "*上尾市*" Or
               .Text Like "*草加市*" Or
               .Text Like "*越谷市*" Or
               .Text Like "*蕨市*" Or
               .Text Like "*戸田市*" Or
               .Text Like "*入間市*" Or
               .Text Like "*桶川市*" Or
               .Text Like "*久喜市*" Or
               .Text Like "*北本市*" Or
               .Text Like "*八潮市*" Or
               .Text Like "*富士見市*" Or
               .Text Like "*三郷市*" Or
               .Text Like "*蓮田市*" Or
               .Text Like "*坂戸市*" Or
               .Text Like "*幸手市*" Or
               .Text Like "*鶴ヶ島市*" Or
               .Text Like "*吉川市*" Or
               .Text Like "*ふじみ野市*" Or
               .Text Like "*白岡市*" Or
               .Text Like "*伊奈町*" Or
               .Text Like "*三芳町*" Or
               .Text Like "*宮代町*" Or
               .Text Like "*杉戸町*" Or
               .Text Like "*松伏町*" Or
               .Text Like "*市川市*" Or
               .Text Like "*松戸市*" Or
               .Text Like "*柏市*" Or
               .Text Like "*八千代市*" Or
               .Text Like "*袖ヶ浦市*" Or
               .Text Like "*酒々井町*" Or
               .Text Like "栄町*" Or .Text Like "*[道府県郡]栄町*" Or
               .Text Like "*福生市*" Or
               .Text Like "*武蔵村山市*" Or
               .Text Like "*羽村市*" Or
               .Text Like "*奥多摩町*" Or
               .Text Like "*三浦市*" Or
               .Text Like "*秦野市*" Or
               .Text Like "*海老名市*" Or
               .Text Like "*綾瀬市*" Or
               .Text Like "*葉山町*" Or
               .Text Like "*大磯町*" Or
               .Text Like "*二宮町*" Or
               .Text Like "*愛川町*" Or
               .Text Like "*清川村*" Or
               .Text Like "*岐阜市*" Or
               .Text Like "*静岡市*" Or
               .Text Like "*岡崎市*" Or
               .Text Like "*春日井市*" Or
               .Text Like "*津島市*" Or
               .Text Like "*碧南市*" Or
               .Text Like "*刈谷市*" Or
               .Text Like "*豊田市*" Or
               .Text Like "*安城市*" Or
               .Text Like "*西尾市*" Or
               .Text Like "*稲沢市*" Or
               .Text Like "*知立市*" Or
               .Text Like "*愛西市*" Or
               .Text Like "*北名古屋市*" Or
               .Text Like "*弥富市*" Or
               .Text Like "*みよし市*" Or
               .Text Like "*あま市*" Or
               .Text Like "*大治町*" Or
               .Text Like "*蟹江町*" Or
               .Text Like "津市*" Or .Text Like "*県津市*" Or
               .Text Like "*四日市市*" Or
               .Text Like "*桑名市*" Or
               .Text Like "*鈴鹿市*" Or
               .Text Like "*亀山市*" Or
               .Text Like "*彦根市*" Or
               .Text Like "*守山市*" Or
               .Text Like "*栗東市*" Or
               .Text Like "*甲賀市*" Or
               .Text Like "*宇治市*" Or
               .Text Like "*亀岡市*" Or
               .Text Like "*向日市*" Or
               .Text Like "*長岡京市*" Or
               .Text Like "*八幡市*" Or
               .Text Like "*京田辺市*" Or
               .Text Like "*木津川市*" Or
               .Text Like "*精華町*" Or
               .Text Like "*岸和田市*" Or
               .Text Like "*泉大津市*" Or
               .Text Like "*貝塚市*" Or
               .Text Like "*泉佐野市*" Or
               .Text Like "*富田林市*" Or
               .Text Like "*河内長野市*" Or
               .Text Like "*和泉市*" Or
               .Text Like "*柏原市*" Or
               .Text Like "*羽曳野市*" Or
               .Text Like "*藤井寺市*" Or
               .Text Like "*泉南市*" Or
               .Text Like "*大阪狭山市*" Or
               .Text Like "*阪南市*" Or
               .Text Like "*島本町*" Or
               .Text Like "*豊能町*" Or
               .Text Like "*能勢町*" Or
               .Text Like "*忠岡町*" Or
               .Text Like "*熊取町*" Or
               .Text Like "*田尻町*" Or
               .Text Like "*明石市*" Or
               .Text Like "*猪名川町*" Or
               .Text Like "*奈良市*" Or
               .Text Like "*大和高田市*" Or
               .Text Like "*大和郡山市*" Or
               .Text Like "*生駒市*" Or
               .Text Like "*和歌山市*" Or
               .Text Like "*橋本市*" Or
               .Text Like "*府中町*" Or
               .Text Like "*春日市*" Or
               .Text Like "*大野城市*" Or
               .Text Like "*太宰府市*" Or
               .Text Like "*福津市*" Or
               .Text Like "*糸島市*" Or
               .Text Like "*那珂川町*" Or
               .Text Like "*粕屋町*" Then Me.txt級地区分.Text = "6級地"
            End If
            ' The last positive list; a match sets 7級地 and makes the fallback guard fail.
            ' "広島県東広島市" reaches this point because tier 5 vetoed its 広島市 match, and *東広島市* here
            ' gives 7級地. The four anchored pairs in this list (森町, 朝日町, 岬町, 坂町) work like 栄町 in
            ' tier 6: "大阪府泉南郡岬町" matches through 郡, and a text starting with 岬町 matches the first
            ' pattern of the pair. 川西町 here and 川西市 in tier 5, or 川越町 here and 川越市 in tier 6,
            ' differ in their last character and never match each other's patterns. 小山市 and 小山町
            ' both appear here and both give 7級地.
            If Me.txt級地区分.Text = "" Then
                ' 幸田町 is listed twice; the second entry changes nothing.
                If .Text Like "*札幌市*" Or
               .Text Like "*結城市*" Or
               .Text Like "*下妻市*" Or
               .Text Like "*常総市*" Or
               .Text Like "*笠間市*" Or
               .Text Like "*ひたちなか市*" Or
               .Text Like "*那珂市*" Or
               .Text Like "*筑西市*" Or
               .Text Like "*坂東市*" Or
               .Text Like "*稲敷市*" Or
               .Text Like "*つくばみらい市*" Or
               .Text Like "*大洗町*" Or
               .Text Like "*阿見町*" Or
               .Text Like "*河内町*" Or
               .Text Like "*八千代町*" Or
               .Text Like "*五霞町*" Or
               .Text Like "*境町*" Or
               .Text Like "*栃木市*" Or
               .Text Like "*鹿沼市*" Or
               .Text Like "*日光市*" Or
               .Text Like "*小山市*" Or
               .Text Like "*真岡市*" Or
               .Text Like "*大田原市*" Or
               .Text Like "*さくら市*" Or
               .Text Like "*壬生町*" Or
               .Text Like "*前橋市*" Or
               .Text Like "*伊勢崎市*" Or
               .Text Like "*太田市*" Or
               .Text Like "*渋川市*" Or
               .Text Like "*玉村町*" Or
               .Text Like "*熊谷市*" Or
               .Text Like "*飯能市*" Or
               .Text Like "*深谷市*" Or
               .Text Like "*日高市*" Or
               .Text Like "*毛呂山町*" Or
               .Text Like "*越生町*" Or
               .Text Like "*滑川町*" Or
               .Text Like "*川島町*" Or
               .Text Like "*吉見町*" Or
               .Text Like "*鳩山町*" Or
               .Text Like "*寄居町*" Or
               .Text Like "*木更津市*" Or
               .Text Like "*野田市*" Or
               .Text Like "*茂原市*" Or
               .Text Like "*東金市*" Or
               .Text Like "*流山市*" Or
               .Text Like "*我孫子市*" Or
               .Text Like "*鎌ヶ谷市*" Or
               .Text Like "*君津市*" Or
               .Text Like "*八街市*" Or
               .Text Like "*印西市*" Or
               .Text Like "*白井市*" Or
               .Text Like "*山武市*" Or
               .Text Like "*大網白里市*" Or
               .Text Like "*長柄町*" Or
               .Text Like "*長南町*" Or
               .Text Like "*瑞穂町*" Or
               .Text Like "*檜原村*" Or
               .Text Like "*箱根町*" Or
               .Text Like "*新潟市*" Or
               .Text Like "*富山市*" Or
               .Text Like "*金沢市*" Or
               .Text Like "*福井市*" Or
               .Text Like "*甲府市*" Or
               .Text Like "*長野市*" Or
               .Text Like "*松本市*" Or
               .Text Like "*塩尻市*" Or
               .Text Like "*大垣市*" Or
               .Text Like "*浜松市*" Or
               .Text Like "*沼津市*" Or
               .Text Like "*三島市*" Or
               .Text Like "*富士宮市*" Or
               .Text Like "*島田市*" Or
               .Text Like "*富士市*" Or
               .Text Like "*磐田市*" Or
               .Text Like "*焼津市*" Or
               .Text Like "*掛川市*" Or
               .Text Like "*藤枝市*" Or
               .Text Like "*御殿場市*" Or
               .Text Like "*袋井市*" Or
               .Text Like "*裾野市*" Or
               .Text Like "*函南町*" Or
               .Text Like "*清水町*" Or
               .Text Like "*長泉町*" Or
               .Text Like "*小山町*" Or
               .Text Like "*川根本町*" Or
               .Text Like "森町*" Or .Text Like "*[道府県郡]森町*" Or
               .Text Like "*豊橋市*" Or
               .Text Like "*一宮市*" Or
               .Text Like "*瀬戸市*" Or
               .Text Like "*半田市*" Or
               .Text Like "*豊川市*" Or
               .Text Like "*蒲郡市*" Or
               .Text Like "*犬山市*" Or
               .Text Like "*常滑市*" Or
               .Text Like "*江南市*" Or
               .Text Like "*小牧市*" Or
               .Text Like "*新城市*" Or
               .Text Like "*東海市*" Or
               .Text Like "*大府市*" Or
               .Text Like "*知多市*" Or
               .Text Like "*尾張旭市*" Or
               .Text Like "*高浜市*" Or
               .Text Like "*岩倉市*" Or
               .Text Like "*豊明市*" Or
               .Text Like "*日進市*" Or
               .Text Like "*清須市*" Or
               .Text Like "*長久手市*" Or
               .Text Like "*東郷町*" Or
               .Text Like "*幸田町*" Or
               .Text Like "*豊山町*" Or
               .Text Like "*大口町*" Or
               .Text Like "*扶桑町*" Or
               .Text Like "*飛島村*" Or
               .Text Like "*阿久比町*" Or
               .Text Like "*東浦町*" Or
               .Text Like "*幸田町*" Or
               .Text Like "*名張市*" Or
               .Text Like "*いなべ市*" Or
               .Text Like "*伊賀市*" Or
               .Text Like "*木曽岬町*" Or
               .Text Like "*東員町*" Or
               .Text Like "朝日町*" Or .Text Like "*[道府県郡]朝日町*" Or
               .Text Like "*川越町*" Or
               .Text Like "*長浜市*" Or
               .Text Like "*野洲市*" Or
               .Text Like "*湖南市*" Or
               .Text Like "*東近江市*" Or
               .Text Like "*城陽市*" Or
               .Text Like "*大山崎町*" Or
               .Text Like "*久御山町*" Or
               .Text Like "岬町*" Or .Text Like "*[道府県郡]岬町*" Or
               .Text Like "*太子町*" Or
               .Text Like "*河南町*" Or
               .Text Like "*千早赤阪村*" Or
               .Text Like "*姫路市*" Or
               .Text Like "*加古川市*" Or
               .Text Like "*三木市*" Or
               .Text Like "*高砂市*" Or
               .Text Like "*稲美町*" Or
               .Text Like "*播磨町*" Or
               .Text Like "*天理市*" Or
               .Text Like "*橿原市*" Or
               .Text Like "*桜井市*" Or
               .Text Like "*御所市*" Or
               .Text Like "*香芝市*" Or
               .Text Like "*葛城市*" Or
               .Text Like "*宇陀市*" Or
               .Text Like "*山添村*" Or
               .Text Like "*平群町*" Or
               .Text Like "*三郷町*" Or
               .Text Like "*斑鳩町*" Or
               .Text Like "*安堵町*" Or
               .Text Like "*川西町*" Or
               .Text Like "*三宅町*" Or
               .Text Like "*田原本町*" Or
               .Text Like "*曽爾村*" Or
               .Text Like "*明日香村*" Or
               .Text Like "*上牧町*" Or
               .Text Like "*王寺町*" Or
               .Text Like "*広陵町*" Or
               .Text Like "*河合町*" Or
               .Text Like "*岡山市*" Or
               .Text Like "*東広島市*" Or
               .Text Like "*廿日市市*" Or
               .Text Like "*海田町*" Or
               .Text Like "坂町*" Or .Text Like "*[道府県郡]坂町*" Or
               .Text Like "*周南市*" Or
               .Text Like "*高松市*" Or
               .Text Like "*北九州市*" Or
               .Text Like "*飯塚市*" Or
               .Text Like "*筑紫野市*" Or
               .Text Like "*古賀市*" Or
               .Text Like "*長崎市*" Then Me.txt級地区分.Text = "7級地"
            End If
            ' Like binds tighter than Not, so each operand reads Not (text Like pattern), and the
            ' chain is true only when no pattern matches. This point is reached only when all
            ' seven tiers left the field empty. The four patterns here without the exclusions used
            ' in the tiers (*大阪市*, *名古屋市*, *大津市*, *広島市*) do not change the outcome: any text
            ' containing one of those names either matched its tier or contains the longer
            ' excluded name, which matched its own later tier, so it never gets here. Example:
            ' "北海道函館市" matches no pattern in any tier, every negated test here is true, and the
            ' field is set to その他.
            If Me.txt級地区分.Text = "" Then
                ' And evaluates every operand, like Or above. This list repeats the tier 1 to 7
                ' patterns with the same anchoring, including "東京都*区*", "津市*" and "朝日町*". A
                ' pattern that exists here but in none of the tier lists would only stop その他 from
                ' being set, leaving the grade field empty.
                If Not .Text Like "東京都*区*" And
               Not .Text Like "*狛江市*" And
               Not .Text Like "*多摩市*" And
               Not .Text Like "*横浜市*" And
               Not .Text Like "*川崎市*" And
               Not .Text Like "*大阪市*" And
               Not .Text Like "*千葉市*" And
               Not .Text Like "*八王子市*" And
               Not .Text Like "*武蔵野市*" And
               Not .Text Like "*府中市*" And
               Not .Text Like "*調布市*" And
               Not .Text Like "*町田市*" And
               Not .Text Like "*小金井市*" And
               Not .Text Like "*小平市*" And
               Not .Text Like "*日野市*" And
               Not .Text Like "*国分寺市*" And
               Not .Text Like "*稲城市*" And
               Not .Text Like "*西東京市*" And
               Not .Text Like "*鎌倉市*" And
               Not .Text Like "*名古屋市*" And
               Not .Text Like "*守口市*" And
               Not .Text Like "*大東市*" And
               Not .Text Like "*門真市*" And
               Not .Text Like "*四条畷市*" And
               Not .Text Like "*西宮市*" And
               Not .Text Like "*芦屋市*" And
               Not .Text Like "*宝塚市*" And
               Not .Text Like "*さいたま市*" And
               Not .Text Like "*船橋市*" And
               Not .Text Like "*浦安市*" And
               Not .Text Like "*立川市*" And
               Not .Text Like "*昭島市*" And
               Not .Text Like "*東村山市*" And
               Not .Text Like "*国立市*" And
               Not .Text Like "*東大和市*" And
               Not .Text Like "*相模原市*" And
               Not .Text Like "*藤沢市*" And
               Not .Text Like "*厚木市*" And
               Not .Text Like "*豊中市*" And
               Not .Text Like "*池田市*" And
               Not .Text Like "*吹田市*" And
               Not .Text Like "*高槻市*" And
               Not .Text Like "*寝屋川市*" And
               Not .Text Like "*箕面市*" And
               Not .Text Like "*神戸市*" And
               Not .Text Like "*龍ヶ崎市*" And
               Not .Text Like "*取手市*" And
               Not .Text Like "*牛久市*" And
               Not .Text Like "*つくば市*" And
               Not .Text Like "*守谷市*" And
               Not .Text Like "*朝霞市*" And
               Not .Text Like "*志木市*" And
               Not .Text Like "*和光市*" And
               Not .Text Like "*新座市*" And
               Not .Text Like "*成田市*" And
               Not .Text Like "*佐倉市*" And
               Not .Text Like "*習志野市*" And
               Not .Text Like "*市原市*" And
               Not .Text Like "*四街道市*" And
               Not .Text Like "*三鷹市*" And
               Not .Text Like "*青梅市*" And
               Not .Text Like "*清瀬市*" And
               Not .Text Like "*東久留米市*" And
               Not .Text Like "*あきる野市*" And
               Not .Text Like "*日の出町*" And
               Not .Text Like "*横須賀市*" And
               Not .Text Like "*平塚市*" And
               Not .Text Like "*小田原市*" And
               Not .Text Like "*茅ヶ崎市*" And
               Not .Text Like "*逗子市*" And
               Not .Text Like "*大和市*" And
               Not .Text Like "*伊勢原市*" And
               Not .Text Like "*座間市*" And
               Not .Text Like "*寒川町*" And
               Not .Text Like "*大津市*" And
               Not .Text Like "*草津市*" And
               Not .Text Like "*京都市*" And
               Not .Text Like "*堺市*" And
               Not .Text Like "*枚方市*" And
               Not .Text Like "*茨木市*" And
               Not .Text Like "*八尾市*" And
               Not .Text Like "*松原市*" And
               Not .Text Like "*摂津市*" And
               Not .Text Like "*高石市*" And
               Not .Text Like "*東大阪市*" And
               Not .Text Like "*交野市*" And
               Not .Text Like "*尼崎市*" And
               Not .Text Like "*伊丹市*" And
               Not .Text Like "*川西市*" And
               Not .Text Like "*三田市*" And
               Not .Text Like "*広島市*" And
               Not .Text Like "*福岡市*" And
               Not .Text Like "*仙台市*" And
               Not .Text Like "*水戸市*" And
               Not .Text Like "*日立市*" And
               Not .Text Like "*土浦市*" And
               Not .Text Like "*古河市*" And
               Not .Text Like "*利根町*" And
               Not .Text Like "*宇都宮市*" And
               Not .Text Like "*下野市*" And
               Not .Text Like "*野木町*" And
               Not .Text Like "*高崎市*" And
               Not .Text Like "*川越市*" And
               Not .Text Like "*川口市*" And
               Not .Text Like "*行田市*" And
               Not .Text Like "*所沢市*" And
               Not .Text Like "*加須市*" And
               Not .Text Like "*東松山市*" And
               Not .Text Like "*春日部市*" And
               Not .Text Like "*狭山市*" And
               Not .Text Like "*羽生市*" And
               Not .Text Like "*鴻巣市*" And
               Not .Text Like "*上尾市*" And
               Not .Text Like "*草加市*" And
               Not .Text Like "*越谷市*" And
               Not .Text Like "*蕨市*" And
               Not .Text Like "*戸田市*" And
               Not .Text Like "*入間市*" And
               Not .Text Like "*桶川市*" And
               Not .Text Like "*久喜市*" And
               Not .Text Like "*北本市*" And
               Not .Text Like "*八潮市*" And
               Not .Text Like "*富士見市*" And
               Not .Text Like "*三郷市*" And
               Not .Text Like "*蓮田市*" And
               Not .Text Like "*坂戸市*" And
               Not .Text Like "*幸手市*" And
               Not .Text Like "*鶴ヶ島市*" And
               Not .Text Like "*吉川市*" And
               Not .Text Like "*ふじみ野市*" And
               Not .Text Like "*白岡市*" And
               Not .Text Like "*伊奈町*" And
               Not .Text Like "*三芳町*" And
               Not .Text Like "*宮代町*" And
               Not .Text Like "*杉戸町*" And
               Not .Text Like "*松伏町*" And
               Not .Text Like "*市川市*" And
               Not .Text Like "*松戸市*" And
               Not .Text Like "*柏市*" And
               Not .Text Like "*八千代市*" And
               Not .Text Like "*袖ヶ浦市*" And
               Not .Text Like "*酒々井町*" And
               Not .Text Like "栄町*" And Not .Text Like "*[道府県郡]栄町*" And
               Not .Text Like "*福生市*" And
               Not .Text Like "*武蔵村山市*" And
               Not .Text Like "*羽村市*" And
               Not .Text Like "*奥多摩町*" And
               Not .Text Like "*三浦市*" And
               Not .Text Like "*秦野市*" And
               Not .Text Like "*海老名市*" And
               Not .Text Like "*綾瀬市*" And
               Not .Text Like "*葉山町*" And
               Not .Text Like "*大磯町*" And
               Not .Text Like "*二宮町*" And
               Not .Text Like "*愛川町*" And
               Not .Text Like "*清川村*" And
               Not .Text Like "*岐阜市*" And
               Not .Text Like "*静岡市*" And
               Not .Text Like "*岡崎市*" And
               Not .Text Like "*春日井市*" And
               Not .Text Like "*津島市*" And
               Not .Text Like "*碧南市*" And
               Not .Text Like "*刈谷市*" And
               Not .Text Like "*豊田市*" And
               Not .Text Like "*安城市*" And
               Not .Text Like "*西尾市*" And
               Not .Text Like "*稲沢市*" And
               Not .Text Like "*知立市*" And
               Not .Text Like "*愛西市*" And
               Not .Text Like "*北名古屋市*" And
               Not .Text Like "*弥富市*" And
               Not .Text Like "*みよし市*" And
               Not .Text Like "*あま市*" And
               Not .Text Like "*大治町*" And
               Not .Text Like "*蟹江町*" And
               Not .Text Like "津市*" And Not .Text Like "*県津市*" And
               Not .Text Like "*四日市市*" And
               Not .Text Like "*桑名市*" And
               Not .Text Like "*鈴鹿市*" And
               Not .Text Like "*亀山市*" And
               Not .Text Like "*彦根市*" And
               Not .Text Like "*守山市*" And
               Not .Text Like "*栗東市*" And
               Not .Text Like "*甲賀市*" And
               Not .Text Like "*宇治市*" And
               Not .Text Like "*亀岡市*" And
               Not .Text Like "*向日市*" And
               Not .Text Like "*長岡京市*" And
               Not .Text Like "*八幡市*" And
               Not .Text Like "*京田辺市*" And
               Not .Text Like "*木津川市*" And
               Not .Text Like "*精華町*" And
               Not .Text Like "*岸和田市*" And
               Not .Text Like "*泉大津市*" And
               Not .Text Like "*貝塚市*" And
               Not .Text Like "*泉佐野市*" And
               Not .Text Like "*富田林市*" And
               Not .Text Like "*河内長野市*" And
               Not .Text Like "*和泉市*" And
               Not .Text Like "*柏原市*" And
               Not .Text Like "*羽曳野市*" And
               Not .Text Like "*藤井寺市*" And
               Not .Text Like "*泉南市*" And
               Not .Text Like "*大阪狭山市*" And
               Not .Text Like "*阪南市*" And
               Not .Text Like "*島本町*" And
               Not .Text Like "*豊能町*" And
               Not .Text Like "*能勢町*" And
               Not .Text Like "*忠岡町*" And
               Not .Text Like "*熊取町*" And
               Not .Text Like "*田尻町*" And
               Not .Text Like "*明石市*" And
               Not .Text Like "*猪名川町*" And
               Not .Text Like "*奈良市*" And
               Not .Text Like "*大和高田市*" And
               Not .Text Like "*大和郡山市*" And
               Not .Text Like "*生駒市*" And
               Not .Text Like "*和歌山市*" And
               Not .Text Like "*橋本市*" And
               Not .Text Like "*府中町*" And
               Not .Text Like "*春日市*" And
               Not .Text Like "*大野城市*" And
               Not .Text Like "*太宰府市*" And
               Not .Text Like "*福津市*" And
               Not .Text Like "*糸島市*" And
               Not .Text Like "*那珂川町*" And
               Not .Text Like "*粕屋町*" And
                Not .Text Like "*札幌市*" And
               Not .Text Like "*結城市*" And
               Not .Text Like "*下妻市*" And
               Not .Text Like "*常総市*" And
               Not .Text Like "*笠間市*" And
               Not .Text Like "*ひたちなか市*" And
               Not .Text Like "*那珂市*" And
               Not .Text Like "*筑西市*" And
               Not .Text Like "*坂東市*" And
               Not .Text Like "*稲敷市*" And
               Not .Text Like "*つくばみらい市*" And
               Not .Text Like "*大洗町*" And
               Not .Text Like "*阿見町*" And
               Not .Text Like "*河内町*" And
               Not .Text Like "*八千代町*" And
               Not .Text Like "*五霞町*" And
               Not .Text Like "*境町*" And
               Not .Text Like "*栃木市*" And
               Not .Text Like "*鹿沼市*" And
               Not .Text Like "*日光市*" And
               Not .Text Like "*小山市*" And
               Not .Text Like "*真岡市*" And
               Not .Text Like "*大田原市*" And
               Not .Text Like "*さくら市*" And
               Not .Text Like "*壬生町*" And
               Not .Text Like "*前橋市*" And
               Not .Text Like "*伊勢崎市*" And
               Not .Text Like "*太田市*" And
               Not .Text Like "*渋川市*" And
               Not .Text Like "*玉村町*" And
               Not .Text Like "*熊谷市*" And
               Not .Text Like "*飯能市*" And
               Not .Text Like "*深谷市*" And
               Not .Text Like "*日高市*" And
               Not .Text Like "*毛呂山町*" And
               Not .Text Like "*越生町*" And
               Not .Text Like "*滑川町*" And
               Not .Text Like "*川島町*" And
               Not .Text Like "*吉見町*" And
               Not .Text Like "*鳩山町*" And
               Not .Text Like "*寄居町*" And
               Not .Text Like "*木更津市*" And
               Not .Text Like "*野田市*" And
               Not .Text Like "*茂原市*" And
               Not .Text Like "*東金市*" And
               Not .Text Like "*流山市*" And
               Not .Text Like "*我孫子市*" And
               Not .Text Like "*鎌ヶ谷市*" And
               Not .Text Like "*君津市*" And
               Not .Text Like "*八街市*" And
               Not .Text Like "*印西市*" And
               Not .Text Like "*白井市*" And
               Not .Text Like "*山武市*" And
               Not .Text Like "*大網白里市*" And
               Not .Text Like "*長柄町*" And
               Not .Text Like "*長南町*" And
               Not .Text Like "*瑞穂町*" And
               Not .Text Like "*檜原村*" And
               Not .Text Like "*箱根町*" And
               Not .Text Like "*新潟市*" And
               Not .Text Like "*富山市*" And
               Not .Text Like "*金沢市*" And
               Not .Text Like "*福井市*" And
               Not .Text Like "*甲府市*" And
               Not .Text Like "*長野市*" And
               Not .Text Like "*松本市*" And
               Not .Text Like "*塩尻市*" And
               Not .Text Like "*大垣市*" And
               Not .Text Like "*浜松市*" And
               Not .Text Like "*沼津市*" And
               Not .Text Like "*三島市*" And
               Not .Text Like "*富士宮市*" And
               Not .Text Like "*島田市*" And
               Not .Text Like "*富士市*" And
               Not .Text Like "*磐田市*" And
               Not .Text Like "*焼津市*" And
               Not .Text Like "*掛川市*" And
               Not .Text Like "*藤枝市*" And
               Not .Text Like "*御殿場市*" And
               Not .Text Like "*袋井市*" And
               Not .Text Like "*裾野市*" And
               Not .Text Like "*函南町*" And
               Not .Text Like "*清水町*" And
               Not .Text Like "*長泉町*" And
               Not .Text Like "*小山町*" And
               Not .Text Like "*川根本町*" And
               Not .Text Like "森町*" And Not .Text Like "*[道府県郡]森町*" And
               Not .Text Like "*豊橋市*" And
               Not .Text Like "*一宮市*" And
               Not .Text Like "*瀬戸市*" And
               Not .Text Like "*半田市*" And
               Not .Text Like "*豊川市*" And
               Not .Text Like "*蒲郡市*" And
               Not .Text Like "*犬山市*" And
               Not .Text Like "*常滑市*" And
               Not .Text Like "*江南市*" And
               Not .Text Like "*小牧市*" And
               Not .Text Like "*新城市*" And
               Not .Text Like "*東海市*" And
               Not .Text Like "*大府市*" And
               Not .Text Like "*知多市*" And
               Not .Text Like "*尾張旭市*" And
               Not .Text Like "*高浜市*" And
               Not .Text Like "*岩倉市*" And
               Not .Text Like "*豊明市*" And
               Not .Text Like "*日進市*" And
               Not .Text Like "*清須市*" And
               Not .Text Like "*長久手市*" And
               Not .Text Like "*東郷町*" And
               Not .Text Like "*幸田町*" And
               Not .Text Like "*豊山町*" And
               Not .Text Like "*大口町*" And
               Not .Text Like "*扶桑町*" And
               Not .Text Like "*飛島村*" And
               Not .Text Like "*阿久比町*" And
               Not .Text Like "*東浦町*" And
               Not .Text Like "*幸田町*" And
               Not .Text Like "*名張市*" And
               Not .Text Like "*いなべ市*" And
               Not .Text Like "*伊賀市*" And
               Not .Text Like "*木曽岬町*" And
               Not .Text Like "*東員町*" And
               Not .Text Like "朝日町*" And Not .Text Like "*[道府県郡]朝日町*" And
               Not .Text Like "*川越町*" And
               Not .Text Like "*長浜市*" And
               Not .Text Like "*野洲市*" And
               Not .Text Like "*湖南市*" And
               Not .Text Like "*東近江市*" And
               Not .Text Like "*城陽市*" And
               Not .Text Like "*大山崎町*" And
               Not .Text Like "*久御山町*" And
               Not .Text Like "岬町*" And Not .Text Like "*[道府県郡]岬町*" And
               Not .Text Like "*太子町*" And
               Not .Text Like "*河南町*" And
               Not .Text Like "*千早赤阪村*" And
               Not .Text Like "*姫路市*" And
               Not .Text Like "*加古川市*" And
               Not .Text Like "*三木市*" And
               Not .Text Like "*高砂市*" And
               Not .Text Like "*稲美町*" And
               Not .Text Like "*播磨町*" And
               Not .Text Like "*天理市*" And
               Not .Text Like "*橿原市*" And
               Not .Text Like "*桜井市*" And
               Not .Text Like "*御所市*" And
               Not .Text Like "*香芝市*" And
               Not .Text Like "*葛城市*" And
               Not .Text Like "*宇陀市*" And
               Not .Text Like "*山添村*" And
               Not .Text Like "*平群町*" And
               Not .Text Like "*三郷町*" And
               Not .Text Like "*斑鳩町*" And
               Not .Text Like "*安堵町*" And
               Not .Text Like "*川西町*" And
               Not .Text Like "*三宅町*" And
               Not .Text Like "*田原本町*" And
               Not .Text Like "*曽爾村*" And
               Not .Text Like "*明日香村*" And
               Not .Text Like "*上牧町*" And
               Not .Text Like "*王寺町*" And
               Not .Text Like "*広陵町*" And
               Not .Text Like "*河合町*" And
               Not .Text Like "*岡山市*" And
               Not .Text Like "*東広島市*" And
               Not .Text Like "*廿日市市*" And
               Not .Text Like "*海田町*" And
               Not .Text Like "坂町*" And Not .Text Like "*[道府県郡]坂町*" And
               Not .Text Like "*周南市*" And
               Not .Text Like "*高松市*" And
               Not .Text Like "*北九州市*" And
               Not .Text Like "*飯塚市*" And
               Not .Text Like "*筑紫野市*" And
               Not .Text Like "*古賀市*" And
               Not .Text Like "*長崎市*" Then Me.txt級地区分.Text = "その他"
            End If
        End With
    End Sub


End Class
