''' <summary>
''' Holds the fixed Japanese texts of the screens: multi-line guidance strings with the MS_ prefix
''' and short item names with the IN_ prefix. Guidance strings are joined with vbCrLf. Most of them
''' end in a range line with the literal tokens $MIN$ and $MAX$, which nothing in this module
''' replaces, so real limits have to be put in before the text is displayed. Unit-dependent texts
''' come as pairs with _SI and _TALNENIX suffixes, and nothing here chooses between them.
''' </summary>
Module Message
    ''' <summary>
    ''' A range tail with the same $MIN$/$MAX$ tokens as the field texts; it starts with a space and
    ''' has no line break, so it reads as a suffix to another line.
    ''' </summary>
    Private Const MSG_SOCOPE As String = " 【入力可能範囲：$MIN$～$MAX$】"

    ' 各数値入力欄のメッセージ

    '-----------
    'プロパティ
    '-----------
    Public Const MS_WIREMENU As String = "  <<各項目の概要>>" & vbCrLf & "　ワイヤ及び隔離検討" & vbCrLf _
        & vbCrLf & "　各ワイヤの強度検討、障害物との離隔検討" & vbCrLf & "  を行います。"

    ''' <summary>
    ''' Each menu overview text starts with the same &lt;&lt;各項目の概要&gt;&gt; header line, followed by
    ''' the item title and a blank line before the body.
    ''' </summary>
    Public Const MS_SHITYUMENU As String = "  <<各項目の概要>>" & vbCrLf & "　支柱の荷重計算" & vbCrLf _
        & vbCrLf & "  「ワイヤ及び離隔検討」の入力・結果データを" & vbCrLf & "  もとに、支柱にかかる垂直荷重、水平縦荷重、" _
        & vbCrLf & "  水平横荷重の計算を行います。"

    Public Const MS_KISAKUMENU As String = "  <<各項目の概要>>" & vbCrLf & "　軌索の引留め基礎" & vbCrLf _
        & vbCrLf & "　軌索の引留め基礎用根枷丸太の引揚げ力、丸太の" & vbCrLf & "　強度検討、又は、コンクリートブロックの引揚げ力、" _
        & vbCrLf & "　水平力の検討を行います。"

    Public Const MS_ALLPRINT As String = "  <<各項目の概要>>" & vbCrLf & "　一括印刷" & vbCrLf _
        & vbCrLf & "　入力したデータ、計算結果のデータのみ" & vbCrLf & "　出力を行います。" & vbCrLf & "　(計算が終了した項目のみ)"

    ''' <summary>
    ''' The 1～17 range is written into the text rather than given as $MIN$/$MAX$ tokens, so a change
    ''' to the allowed span count needs this string changed too.
    ''' </summary>
    Public Const MS_KEIKAN As String = "  <<索道の径間数>>" & vbCrLf & vbCrLf & "　索道の径間数を選択" & vbCrLf & " 【選択可能範囲 1～17】"

    ''' <summary>
    ''' Unlike MS_KEIKAN, this text ends with a trailing vbCrLf and no range line, so any text added
    ''' after it starts on a new line.
    ''' </summary>
    Public Const MS_RIKAKUKEIKAN As String = "  <<障害物との離隔検討をする径間数>>" & vbCrLf & vbCrLf _
        & "　障害物との離隔検討をする径間数を選択" & vbCrLf

    ''' <summary>
    ''' The three wire selection texts name the same menu path for wire data maintenance; if that
    ''' menu is renamed, all three need the same edit.
    ''' </summary>
    Public Const MS_SYUWIRE As String = "  <<主索ワイヤロープ>>" & vbCrLf & vbCrLf _
        & "　主索ワイヤロープを選択" & vbCrLf & "　追加等は、" & vbCrLf & "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbCrLf & "  より可能。"

    Public Const MS_FUKUWIRE As String = "  <<復索ワイヤロープ>>" & vbCrLf & vbCrLf _
        & "　復索ワイヤロープを選択" _
        & vbCrLf & "　追加等は、" & vbCrLf & "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbCrLf & "  より可能。"

    Public Const MS_EIWIRE As String = "  <<曳索ワイヤロープ>>" & vbCrLf & vbCrLf _
        & "　曳索ワイヤロープを選択" & vbCrLf & "　追加等は、" & vbCrLf & "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbCrLf & "  より可能。"

    ''' <summary>
    ''' Diameter, weight and area text is shared by both unit systems. Only the breaking-load
    ''' messages come as _TALNENIX/_SI pairs, which differ just in the unit (kgf or kN).
    ''' </summary>
    Public Const MS_SYUD As String = "  <<主索ワイヤ 径 Ds>>" & vbCrLf & vbCrLf & "　主索ワイヤ 径を表示" & vbCrLf & " 【単位=mm】"
    Public Const MS_SYUW As String = "  <<主索ワイヤ 単位重量 Ws>>" & vbCrLf & vbCrLf & "　主索ワイヤ 単位重量を表示" & vbCrLf & " 【単位=kg/m】"
    Public Const MS_SYUA As String = "  <<主索ワイヤ 断面積 As>>" & vbCrLf & vbCrLf & "　主索ワイヤ 断面積を表示" & vbCrLf & " 【単位=m㎡】"
    Public Const MS_SYUT_TALNENIX As String = "  <<主索ワイヤ 切断荷重 Ts>>" & vbCrLf & vbCrLf & "　主索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kgf】"
    Public Const MS_SYUT_SI As String = "  <<主索ワイヤ 切断荷重 Ts>>" & vbCrLf & vbCrLf & "　主索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kN】"

    ''' <summary>
    ''' The SI and TALNENIX modulus ranges are rounded and not exact conversions. 1 × 10³ kgf/mm² × G_SI
    ''' × 1000 = 9.80665 kN/mm², so 1.000～20.000 maps to about 9.81～196.13, not 10.00～200.00.
    ''' </summary>
    Public Const MS_SYUDAN_SI As String = "  <<主索の弾性係数>>" & vbCrLf & vbCrLf & "　主索の弾性係数を入力" & vbCrLf _
        & "  【入力可能範囲 10.00～200.00】" & vbCrLf & "  単位=kN/m㎡"
    ''' <summary>
    ''' Three decimals here and two in the SI text give both ranges four significant digits, for
    ''' example 1.000 against 10.00.
    ''' </summary>
    Public Const MS_SYUDAN_TALNENIX As String = "  <<主索の弾性係数>>" & vbCrLf & vbCrLf & "　主索の弾性係数を入力" & vbCrLf _
        & "  【入力可能範囲 1.000～20.000】" & vbCrLf & "  単位=kgf/m㎡ × 10³"

    ''' <summary>
    ''' The return wire texts follow the same layout as the main wire ones, and only the suffix
    ''' letter of the symbol changes (Df, Wf, Af, Tf against Ds, Ws, As, Ts), so the three wire
    ''' groups should be kept in step when one is edited.
    ''' </summary>
    Public Const MS_FUKUD As String = "  <<復索ワイヤ 径 Df>>" & vbCrLf & vbCrLf & "　復索ワイヤ 径を表示" & vbCrLf & " 【単位=mm】"
    Public Const MS_FUKUW As String = "  <<復索ワイヤ 単位重量 Wf>>" & vbCrLf & vbCrLf & "　復索ワイヤ 単位重量を表示" & vbCrLf & " 【単位=kg/m】"
    Public Const MS_FUKUA As String = "  <<復索ワイヤ 断面積 Af>>" & vbCrLf & vbCrLf & "　復索ワイヤ 断面積を表示" & vbCrLf & " 【単位=m㎡】"
    Public Const MS_FUKUT_TALNENIX As String = "  <<復索ワイヤ 切断荷重 Tf>>" & vbCrLf & vbCrLf & "　復索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kgf】"
    Public Const MS_FUKUT_SI As String = "  <<復索ワイヤ 切断荷重 Tf>>" & vbCrLf & vbCrLf & "　復索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kN】"

    Public Const MS_FUKUDAN_SI As String = "  <<復索の弾性係数>>" & vbCrLf & vbCrLf & "　復索の弾性係数を入力" & vbCrLf _
        & "  【入力可能範囲 10.00～200.00】" & vbCrLf & "  単位=kN/m㎡"
    Public Const MS_FUKUDAN_TALNENIX As String = "  <<復索の弾性係数>>" & vbCrLf & vbCrLf & "　復索の弾性係数を入力" & vbCrLf _
        & "  【入力可能範囲 1.000～20.000】" & vbCrLf & "  単位=kgf/m㎡ × 10³"
    Public Const MS_EID As String = "  <<曳索ワイヤ 径 De>>" & vbCrLf & vbCrLf & "　曳索ワイヤ 径を表示" & vbCrLf & " 【単位=mm】"
    Public Const MS_EIW As String = "  <<曳索ワイヤ 単位重量 We>>" & vbCrLf & vbCrLf & "　曳索ワイヤ 単位重量を表示" & vbCrLf & " 【単位=kg/m】"
    Public Const MS_EIA As String = "  <<曳索ワイヤ 断面積 Ae>>" & vbCrLf & vbCrLf & "　曳索ワイヤ 断面積を表示" & vbCrLf & " 【単位=m㎡】"
    Public Const MS_EIT_TALNENIX As String = "  <<曳索ワイヤ 切断荷重 Te>>" & vbCrLf & vbCrLf & "　曳索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kgf】"
    Public Const MS_EIT_SI As String = "  <<曳索ワイヤ 切断荷重 Te>>" & vbCrLf & vbCrLf & "　曳索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kN】"

    Public Const MS_EIDAN_SI As String = "  <<曳索の弾性係数>>" & vbCrLf & vbCrLf & "　曳索の弾性係数を入力" & vbCrLf _
        & "  【入力可能範囲 10.00～200.00】" & vbCrLf & "  単位=kN/m㎡"
    Public Const MS_EIDAN_TALNENIX As String = "  <<曳索の弾性係数>>" & vbCrLf & vbCrLf & "  曳索の弾性係数を入力" & vbCrLf _
        & "  【入力可能範囲 1.000～20.000】" & vbCrLf & "  単位=kgf/m㎡ × 10³"

    Public Const MS_RDOSI As String = "  <<単位系>>" & vbCrLf & vbCrLf & "  入力の単位系を【SI単位系】に切り替えます。"
    ''' <summary>
    ''' The text says CGS where the matching names say TALNENIX (MS_S_rdoTALNENIX uses the same CGS
    ''' wording), so on screen both names mean the same unit system.
    ''' </summary>
    Public Const MS_RDOCGS As String = "  <<単位系>>" & vbCrLf & vbCrLf & "  入力の単位系を【CGS単位系】に切り替えます。"
    ''' <summary>
    ''' The 20-character limit appears only in this text; whatever limits the input itself has to be
    ''' kept in step with it.
    ''' </summary>
    Public Const MS_SAKUNAME As String = "  <<索道名>>" & vbCrLf & vbCrLf & "　索道名を入力（20文字以内）"
    ''' <summary>
    ''' Standard field layout: a header in &lt;&lt; &gt;&gt;, a blank line, one instruction line,
    ''' then the range line; the tokens must stay spelled exactly as $MIN$ and $MAX$ so a
    ''' replacement still finds them.
    ''' </summary>
    Public Const MS_S As String = "  <<中央垂下比>>" & vbCrLf & vbCrLf & "　中央垂下比を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"

    ''' <summary>
    ''' Texts with extra guidance add a blank line and a free note after the range line, as the
    ''' example loads do here.
    ''' </summary>
    Public Const MS_P1 As String = "  <<運搬物重量(単荷重運搬時主索側)>>" & vbCrLf & vbCrLf & "　運搬物重量(単荷重運搬時主索側)を入力" _
        & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & vbCrLf & "  鉄塔部材、重機等の重量。"

    Public Const MS_PH1 As String = "  <<空搬器重量(単荷重運搬時復索側)>>" & vbCrLf & vbCrLf _
        & "　空搬器重量(単荷重運搬時復索側)を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_P2 As String = "  <<運搬物重量(多荷重運搬時主索側)>>" & vbCrLf & vbCrLf & "　運搬物重量(多荷重運搬時主索側)を入力" _
         & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & vbCrLf & "  生コン等の重量。"

    Public Const MS_PH2 As String = "  <<空搬器重量(多荷重運搬時復索側)>>" & vbCrLf & vbCrLf _
        & "　空搬器重量(多荷重運搬時復索側)を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】" _
        & vbCrLf & vbCrLf & "  空バッケト等がある場合は、重量を考慮する。"

    ''' <summary>
    ''' The remaining input texts up to MS_ETA use the standard layout with no extra note.
    ''' </summary>
    Public Const MS_HT As String = "  <<張力補正高低差>>" & vbCrLf & vbCrLf & "　張力補正高低差を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_LD As String = "  <<搬器の間隔>>" & vbCrLf & vbCrLf & "　搬器の間隔を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_L0 As String = "  <<積荷による支持点変位置(径間減少量)>>" & vbCrLf & vbCrLf & "　積荷による支持点変位置(径間減少量)を入力" _
        & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_T As String = "  <<補正温度差(作業時温度－架設時温度)>>" & vbCrLf & vbCrLf & "　補正温度差(作業時温度－架設時温度)" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_AH As String = "  <<搬器受風面積>>" & vbCrLf & vbCrLf & "　搬器受風面積を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_V As String = "  <<索道の運転速度>>" & vbCrLf & vbCrLf & "　索道の運転速度を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_ETA As String = "  <<駆動装置の効率>>" & vbCrLf & vbCrLf & "　駆動装置の効率を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"

    ''' <summary>
    ''' The reference values 2.7, 2.7 and 4.0 exist only as display text; no constant here holds
    ''' them as numbers, so a default changed elsewhere does not update these hints.
    ''' </summary>
    Public Const MS_SYU_SF As String = "  <<主索の安全率>>" & vbCrLf & vbCrLf & "  主索の安全率を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf _
        & "  参考値:2.7 "
    Public Const MS_FUKU_SF As String = "  <<復索の安全率>>" & vbCrLf & vbCrLf & "  復索の安全率を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf _
        & "  参考値:2.7 "
    Public Const MS_EI_SF As String = "  <<曳索の安全率>>" & vbCrLf & vbCrLf & "  曳索の安全率を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf _
        & "  参考値:4.0"

    ''' <summary>
    ''' These six texts share the standard range layout; ℓ1, h1 and h2 are shown by symbol only,
    ''' with no longer name.
    ''' </summary>
    Public Const MS_CLML As String = "  <<径間長>> " & vbCrLf & vbCrLf & "  径間長を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_CLMKOUTEI As String = "  <<支持点高低差>>" & vbCrLf & vbCrLf & "  支持点高低差を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_CLMNO As String = "  <<検討径間 No>>" & vbCrLf & vbCrLf & "  検討径間 Noを入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_CLML1 As String = "  <<ℓ1>>" & vbCrLf & vbCrLf & "  ℓ1を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_CLMH1 As String = "  <<h1>>" & vbCrLf & vbCrLf & "  h1を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_CLMH2 As String = "  <<h2>>" & vbCrLf & vbCrLf & "  h2を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"

    '-------------------
    '　出力メッセージ
    '------------------
    Public Const IN_SAKUNAME As String = "索道名"
    ''' <summary>
    ''' Item names have no line breaks or range text and repeat the header words of the matching MS_
    ''' text, so renaming an item means editing both.
    ''' </summary>
    Public Const IN_S As String = "中央垂下比"

    Public Const IN_P1 As String = "運搬物重量(単荷重運搬時主索側)"
    Public Const IN_PH1 As String = "空搬器重量(単荷重運搬時復索側)"

    Public Const IN_P2 As String = "運搬物重量(多荷重運搬時主索側)"
    Public Const IN_PH2 As String = "空搬器重量(多荷重運搬時復索側)"

    Public Const IN_HT As String = "張力補正高低差"
    Public Const IN_LD As String = "搬器の間隔"
    ''' <summary>
    ''' IN_L0 leaves out the bracketed 径間減少量 that MS_L0 carries, and IN_T leaves out the bracketed
    ''' formula, so these names are shorter than their headers.
    ''' </summary>
    Public Const IN_L0 As String = "積荷による支持点変位置"
    Public Const IN_T As String = "補正温度差"

    Public Const IN_AH As String = "搬器受風面積"
    Public Const IN_V As String = "索道の運転速度"
    Public Const IN_ETA As String = "駆動装置の効率"

    Public Const IN_SYU_SF As String = "主索の安全率"
    Public Const IN_FUKU_SF As String = "復索の安全率"
    Public Const IN_EI_SF As String = "曳索の安全率"

    ''' <summary>
    ''' These are single-line strings with no vbCrLf, unlike the guidance texts around them.
    ''' </summary>
    Public Const MS_SANSYOTANI As String = "引用データの単位を選択して下さい。"
    Public Const MS_SANSYOTANIDLG As String = "引用データ単位選択"

    ''' <summary>
    ''' These unit messages apply to quoted data. MS_RDOSI/MS_RDOCGS apply to input units and
    ''' MS_S_rdoSI/MS_S_rdoTALNENIX to print units.
    ''' </summary>
    Public Const MS_SANSYORDOSI As String = "  <<単位系>>" & vbCrLf & vbCrLf & "  引用する単位系を【SI単位系】に切り替えます。"
    Public Const MS_SANSYORDOCGS As String = "  <<単位系>>" & vbCrLf & vbCrLf & "  引用する単位系を【CGS単位系】に切り替えます。"
    ''' <summary>
    ''' Unlike most guidance texts, this one has no blank line after the header.
    ''' </summary>
    Public Const MS_FILESEL As String = "  <<ファイル名・索道名選択>>" & vbCrLf & "　使用したいファイルを選択します。"

    ''' <summary>
    ''' The new-data and saved-data texts share one header, and only the body tells the two choices
    ''' apart.
    ''' </summary>
    Public Const MS_WIRESINKI As String = "  <<ワイヤ及び離隔検討>>" & vbCrLf & vbCrLf & "　新規データ作成" & vbCrLf & "　新規計算をする場合に選択します。" _
        & vbCrLf & "　計算後計データを保存、レポートの印刷" & vbCrLf & "　します。"

    Public Const MS_WIRESANSYO As String = "  <<ワイヤ及び離隔検討>>" & vbCrLf & vbCrLf & "　登録データ使用" & vbCrLf & "　以前計算して保存したデータを" _
        & vbCrLf & "  使用し計算します。" & vbCrLf & "　計算後データ保存、レポートの印刷" & vbCrLf & "  をします。"

    '-------------------
    '　　支柱設定画面
    '-------------------
    Public Const MS_S_No As String = "  <<支柱番号>>" & vbCrLf & vbCrLf & "  支柱番号を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    ''' <summary>
    ''' The choice numbers 1 and 2 are written into the text, so they have to match the values the
    ''' support type selection uses.
    ''' </summary>
    Public Const MS_S_Syu As String = "  <<支柱種別>>" & vbCrLf & vbCrLf & "　支柱種別を選択" & vbCrLf & " 【選択項目】" & vbCrLf _
    & "     1: 両端柱" & vbCrLf & "     2: 中間柱"

    Public Const MS_S_Kaku As String = "  <<水平角度>>" & vbCrLf & vbCrLf & "　水平角度を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    ''' <summary>
    ''' Here the blank line comes after the instruction, and the note for end supports sits before
    ''' the range line.
    ''' </summary>
    Public Const MS_S_S1 As String = "  <<短径間側径間長>>" & vbCrLf & "　短径間側径間長を入力" & vbCrLf & vbCrLf _
        & "  両端柱の場合は、アンカーまでの水平距離" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_S_S2 As String = "  <<長径間側径間長>>" & vbCrLf & vbCrLf & "　長径間側径間長を入力" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    ''' <summary>
    ''' Sign rule: a support point higher than the support being checked is entered as negative, so
    ''' a point 5 m higher is entered as -5.
    ''' </summary>
    Public Const MS_S_h1 As String = "  <<短径間側支持点高低差>>" & vbCrLf & vbCrLf & "　短径間側支持点高低差を入力" & vbCrLf _
        & "  検討する支柱より高い場合はマイナス" & vbCrLf & "  両端柱の場合は、索取り付けまでの垂直距離" & vbCrLf _
        & " 【入力可能範囲：$MIN$～$MAX$】"

    Public Const MS_S_h2 As String = "  <<長径間側支持点高低差>>" & vbCrLf & vbCrLf & "　長径間側支持点高低差を入力" & vbCrLf _
        & "  検討する支柱より高い場合はマイナス" & vbCrLf & " 【入力可能範囲：$MIN$～$MAX$】"
    Public Const MS_S_rdoSI As String = "  <<単位系>>" & vbCrLf & vbCrLf & "  印刷の単位系を【SI単位系】に " & vbCrLf & "  切り替えます。"
    Public Const MS_S_rdoTALNENIX As String = "  <<単位系>>" & vbCrLf & vbCrLf & "  印刷の単位系を【CGS単位系】に" & vbCrLf & "  切り替えます。"

    ''' <summary>
    ''' One item name for each MS_S_ text except the two unit texts: seven names for seven input
    ''' texts.
    ''' </summary>
    Public Const IN_S_NO As String = "支柱番号"
    Public Const IN_S_SYU As String = "支柱種別"
    Public Const IN_S_KAKU As String = "水平角度"
    Public Const IN_S_S1 As String = "短径間側径間長"
    Public Const IN_S_S2 As String = "長径間側径間長"
    Public Const IN_S_H1 As String = "短径間側支持点高低差"
    Public Const IN_S_H2 As String = "長径間側支持点高低差"

    '表示文字
    Public IN_SYU As String = "主索ワイヤロープ"
    ''' <summary>
    ''' Like IN_SYU above, these names are Public fields, not Const, so any code can change them at
    ''' run time; as module fields they are shared by the whole program, and a change is seen
    ''' wherever they are read.
    ''' </summary>
    Public IN_FUKU As String = "復索ワイヤロープ"
    Public IN_EI As String = "曳索ワイヤロープ"
    Public IN_KEIKAN As String = "索道の径間数"
    Public IN_RIKAKUKEIKAN As String = "障害物との離隔検討をする径間数"

    ''' <summary>
    ''' Both overview texts end with vbCrLf, so text added after either one starts on a new line.
    ''' </summary>
    Public Const MS_MARUTA As String = "  <<各項目の概要>>" & vbCrLf & vbCrLf _
        & "　根枷丸太基礎設計計算" & vbCrLf & "　及びレポートの作成を行います。" & vbCrLf

    Public Const MS_CON As String = "  <<各項目の概要>>" & vbCrLf & vbCrLf _
        & "　コンクリートブロック設計計算" & vbCrLf & "　及びレポートの作成を行います。" & vbCrLf

End Module
