' Loads the comma-separated screen-definition strings held by mXml画面定義 and sets the title, type,
' line-flag and printer globals. For each item definition, the method splits the string with Split
' and passes the array to sub各項目定義変換処理 with a fixed slot number. The slot numbers, not the call
' order, decide where each record goes. Entries up to slot 74 are read unconditionally. Later
' entries are optional: an empty one triggers a subXml..._SET helper, is skipped, or is replaced
' by a default record built in place. The report header record goes through sub帳票ヘッダー項目定義変換処理
' instead.
Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    '機能：画面項目設定処理    
    '引数：無し
    '戻値：無し
    '備考：(1)新ＸＭＬ標準対応	Update 2014/11/30
    '******************************************************************************
	Public Sub subXml_to_項目Data()

        ' Reused for every record. Each Split assigns a new array, so no field from a previous
        ' record carries over into the next call.
        Dim pSpritData() As String
        ' Holds the built-in default record used when an optional definition from 免税区分 onward is
        ' empty.
        Dim pstrデータ As String

        'データ初期表示
        gudt項目Data(0).intColam = 14

        ' Split on commas keeps empty fields and does not trim, so a record such as "A, B" yields
        ' "A" and " B". Reading index 1 needs at least two fields, or an IndexOutOfRangeException
        ' is raised.
        pSpritData = Split(mXml画面定義.Xml名称, ",")
        ' Field 0 of the name record is not used here; only the trimmed field 1 is kept in
        ' gstrH1280MHTitle.
        gstrH1280MHTitle = Trim(pSpritData(1))

        ' The title record is split here only to set gHeaderTitle. It is split again further down
        ' and converted as slot 0.
        pSpritData = Split(mXml画面定義.Xmlタイトル, ",")
        ' Trim removes the padding, so a field 1 of " B" is stored as "B".
        gHeaderTitle = Trim(pSpritData(1))

        ' This one split supplies two globals, field 2 for the flag and field 1 for the type
        ' string, so the record needs at least three fields.
        pSpritData = Split(mXml画面定義.Xml種別, ",")
        ' Index 2 is converted to Integer without Trim, unlike index 1 on the next line; the
        ' conversion itself ignores surrounding spaces.
        gint1LineFlag = pSpritData(2)
        ' Because this assignment comes after the flag, a missing field 2 throws first and gstr種別
        ' keeps whatever value it held before.
        gstr種別 = Trim(pSpritData(1))

        ' Only field 2 of the header record is used in this method; the record is never passed to
        ' the item converter.
        pSpritData = Split(mXml画面定義.Xmlヘダー, ",")
        ' Index 2 is converted the same way for gint2LineFlag. This entry needs at least
        ' three comma fields.
        gint2LineFlag = pSpritData(2)

        '------------------------------------------------------------
        'データ変換処理サブルーチン追加 

        'Spread 項目Xmlデータの設定
        'ヘッダー項目
        pSpritData = Split(mXml画面定義.Xmlタイトル, ",")
        ' Slot 0 receives the title record, the same Xmlタイトル string already read for gHeaderTitle
        ' above.
        Call sub各項目定義変換処理(pSpritData, 0)
        ' The reset comes after the slot-0 call, so anything that call leaves in gintMax_colam is
        ' cleared before the item records from slot 2 onward are converted.
        gintMax_colam = 0

        '店舗項目
        pSpritData = Split(mXml画面定義.Xml店舗, ",")
        ' No call in this method passes slot 1. Item slots start at 2 and rise by one per entry in
        ' list order up to 74, with each property bound to a single fixed index.
        Call sub各項目定義変換処理(pSpritData, 2)

        '商品項目
        pSpritData = Split(mXml画面定義.Xml商品, ",")
        Call sub各項目定義変換処理(pSpritData, 3)

        'サブ
        pSpritData = Split(mXml画面定義.Xmlサブ, ",")
        Call sub各項目定義変換処理(pSpritData, 4)

        '漢字
        pSpritData = Split(mXml画面定義.Xml漢字, ",")
        Call sub各項目定義変換処理(pSpritData, 5)

        'カナ
        pSpritData = Split(mXml画面定義.Xmlカナ, ",")
        Call sub各項目定義変換処理(pSpritData, 6)

        '規格
        pSpritData = Split(mXml画面定義.Xml規格, ",")
        Call sub各項目定義変換処理(pSpritData, 7)

        '部門	Add 2014/11/30
        pSpritData = Split(mXml画面定義.Xml部門, ",")
        ' A new item must take a slot number not used anywhere else in this method; otherwise two
        ' records would be passed with the same slot.
        Call sub各項目定義変換処理(pSpritData, 8)

        'メーカー
        pSpritData = Split(mXml画面定義.Xmlメーカー, ",")
        Call sub各項目定義変換処理(pSpritData, 9)

        'クラス
        pSpritData = Split(mXml画面定義.Xmlクラス, ",")
        Call sub各項目定義変換処理(pSpritData, 10)

        'レポ
        pSpritData = Split(mXml画面定義.Xmlレポ, ",")
        Call sub各項目定義変換処理(pSpritData, 11)

        '品番
        pSpritData = Split(mXml画面定義.Xml品番, ",")
        Call sub各項目定義変換処理(pSpritData, 12)

        'カラー
        pSpritData = Split(mXml画面定義.Xmlカラー, ",")
        Call sub各項目定義変換処理(pSpritData, 13)

        'サイズ
        pSpritData = Split(mXml画面定義.Xmlサイズ, ",")
        Call sub各項目定義変換処理(pSpritData, 14)

        '税売上
        pSpritData = Split(mXml画面定義.Xml税売上, ",")
        ' The two tax entries sit on neighbouring slots 15 and 16.
        Call sub各項目定義変換処理(pSpritData, 15)

        '税仕入
        pSpritData = Split(mXml画面定義.Xml税仕入, ",")
        Call sub各項目定義変換処理(pSpritData, 16)

        '委託
        pSpritData = Split(mXml画面定義.Xml委託, ",")
        Call sub各項目定義変換処理(pSpritData, 17)

        'セット
        pSpritData = Split(mXml画面定義.Xmlセット, ",")
        Call sub各項目定義変換処理(pSpritData, 18)

        '値引1
        pSpritData = Split(mXml画面定義.Xml値引1, ",")
        Call sub各項目定義変換処理(pSpritData, 19)

        '値引2
        pSpritData = Split(mXml画面定義.Xml値引2, ",")
        Call sub各項目定義変換処理(pSpritData, 20)

        'ポイント
        pSpritData = Split(mXml画面定義.Xmlポイント, ",")
        Call sub各項目定義変換処理(pSpritData, 21)

        'ミックス
        pSpritData = Split(mXml画面定義.Xmlミックス, ",")
        Call sub各項目定義変換処理(pSpritData, 22)

        '棚番	Add 2014/11/30
        pSpritData = Split(mXml画面定義.Xml棚番, ",")
        Call sub各項目定義変換処理(pSpritData, 23)

        '担当者	Add 2014/11/30
        pSpritData = Split(mXml画面定義.Xml担当者, ",")
        Call sub各項目定義変換処理(pSpritData, 24)

        '酒級	Add 2014/11/30
        pSpritData = Split(mXml画面定義.Xml酒級, ",")
        Call sub各項目定義変換処理(pSpritData, 25)

        '度数 	Add 2015/02/06
        pSpritData = Split(mXml画面定義.Xml度数, ",")
        Call sub各項目定義変換処理(pSpritData, 26)

        '容量 	Add 2015/02/06
        pSpritData = Split(mXml画面定義.Xml容量, ",")
        Call sub各項目定義変換処理(pSpritData, 27)

        '入数	Add 2014/11/30
        pSpritData = Split(mXml画面定義.Xml入り数, ",")
        Call sub各項目定義変換処理(pSpritData, 28)

        '単位	Add 2014/12/05
        pSpritData = Split(mXml画面定義.Xml単位, ",")
        Call sub各項目定義変換処理(pSpritData, 29)

        '定価
        pSpritData = Split(mXml画面定義.Xml定価, ",")
        Call sub各項目定義変換処理(pSpritData, 30)

        '移動平均
        pSpritData = Split(mXml画面定義.Xml移動平均, ",")
        Call sub各項目定義変換処理(pSpritData, 31)

        '仕入先
        pSpritData = Split(mXml画面定義.Xml仕入先, ",")
        ' Each supplier carries a five-slot price block: 仕入先 takes 32–36, 仕入先1 takes 41–45 and
        ' 仕入先2 takes 46–50.
        Call sub各項目定義変換処理(pSpritData, 32)

        '売価込
        pSpritData = Split(mXml画面定義.Xml売価込, ",")
        Call sub各項目定義変換処理(pSpritData, 33)

        '売価
        pSpritData = Split(mXml画面定義.Xml売価, ",")
        Call sub各項目定義変換処理(pSpritData, 34)

        '原価込
        pSpritData = Split(mXml画面定義.Xml原価込, ",")
        Call sub各項目定義変換処理(pSpritData, 35)

        '原価
        pSpritData = Split(mXml画面定義.Xml原価, ",")
        Call sub各項目定義変換処理(pSpritData, 36)

        '特売価込
        pSpritData = Split(mXml画面定義.Xml特売価込, ",")
        ' 特売価込 through 特原価 take 37–40, between the first supplier block and the 仕入先1 block.
        Call sub各項目定義変換処理(pSpritData, 37)

        '特売価
        pSpritData = Split(mXml画面定義.Xml特売価, ",")
        Call sub各項目定義変換処理(pSpritData, 38)

        '特原価込
        pSpritData = Split(mXml画面定義.Xml特原価込, ",")
        Call sub各項目定義変換処理(pSpritData, 39)

        '特原価
        pSpritData = Split(mXml画面定義.Xml特原価, ",")
        Call sub各項目定義変換処理(pSpritData, 40)

        '仕入先1
        pSpritData = Split(mXml画面定義.Xml仕入先1, ",")
        Call sub各項目定義変換処理(pSpritData, 41)

        '売価1込
        pSpritData = Split(mXml画面定義.Xml売価1込, ",")
        Call sub各項目定義変換処理(pSpritData, 42)

        '売価1
        pSpritData = Split(mXml画面定義.Xml売価1, ",")
        Call sub各項目定義変換処理(pSpritData, 43)

        '原価1込
        pSpritData = Split(mXml画面定義.Xml原価1込, ",")
        Call sub各項目定義変換処理(pSpritData, 44)

        '原価1
        pSpritData = Split(mXml画面定義.Xml原価1, ",")
        Call sub各項目定義変換処理(pSpritData, 45)

        '仕入先2
        pSpritData = Split(mXml画面定義.Xml仕入先2, ",")
        Call sub各項目定義変換処理(pSpritData, 46)

        '売価2込
        pSpritData = Split(mXml画面定義.Xml売価2込, ",")
        Call sub各項目定義変換処理(pSpritData, 47)

        '売価2
        pSpritData = Split(mXml画面定義.Xml売価2, ",")
        Call sub各項目定義変換処理(pSpritData, 48)

        '原価2込
        pSpritData = Split(mXml画面定義.Xml原価2込, ",")
        Call sub各項目定義変換処理(pSpritData, 49)

        '原価2
        pSpritData = Split(mXml画面定義.Xml原価2, ",")
        Call sub各項目定義変換処理(pSpritData, 50)

        '顧客単価1	Add 2015/02/06
        pSpritData = Split(mXml画面定義.Xml顧客単価1, ",")
        Call sub各項目定義変換処理(pSpritData, 51)

        '顧客単価2	Add 2015/02/06
        pSpritData = Split(mXml画面定義.Xml顧客単価2, ",")
        Call sub各項目定義変換処理(pSpritData, 52)

        '顧客単価3	Add 2015/02/06
        pSpritData = Split(mXml画面定義.Xml顧客単価3, ",")
        Call sub各項目定義変換処理(pSpritData, 53)


        '最終売上
        pSpritData = Split(mXml画面定義.Xml最終売上, ",")
        ' Slots 54 to 74 continue without gaps. Even an empty property here is still split and
        ' passed on, unlike the optional entries after slot 74.
        Call sub各項目定義変換処理(pSpritData, 54)

        '最初仕入
        pSpritData = Split(mXml画面定義.Xml最初仕入, ",")
        Call sub各項目定義変換処理(pSpritData, 55)

        '最終仕入
        pSpritData = Split(mXml画面定義.Xml最終仕入, ",")
        Call sub各項目定義変換処理(pSpritData, 56)

        'カラー番
        pSpritData = Split(mXml画面定義.Xmlカラー番, ",")
        Call sub各項目定義変換処理(pSpritData, 57)

        'サイズ番
        pSpritData = Split(mXml画面定義.Xmlサイズ番, ",")
        Call sub各項目定義変換処理(pSpritData, 58)

        '季節
        pSpritData = Split(mXml画面定義.Xml季節, ",")
        Call sub各項目定義変換処理(pSpritData, 59)

        '原価金額
        pSpritData = Split(mXml画面定義.Xml原価金額, ",")
        Call sub各項目定義変換処理(pSpritData, 60)

        'プレス
        pSpritData = Split(mXml画面定義.Xmlプレス, ",")
        Call sub各項目定義変換処理(pSpritData, 61)

        '企画1
        pSpritData = Split(mXml画面定義.Xml企画1, ",")
        Call sub各項目定義変換処理(pSpritData, 62)

        '企画2
        pSpritData = Split(mXml画面定義.Xml企画2, ",")
        Call sub各項目定義変換処理(pSpritData, 63)

        '企画3
        pSpritData = Split(mXml画面定義.Xml企画3, ",")
        Call sub各項目定義変換処理(pSpritData, 64)

        '企画4
        pSpritData = Split(mXml画面定義.Xml企画4, ",")
        Call sub各項目定義変換処理(pSpritData, 65)

        '企画5
        pSpritData = Split(mXml画面定義.Xml企画5, ",")
        Call sub各項目定義変換処理(pSpritData, 66)

        '企画6
        pSpritData = Split(mXml画面定義.Xml企画6, ",")
        Call sub各項目定義変換処理(pSpritData, 67)

        '品番1
        pSpritData = Split(mXml画面定義.Xml品番1, ",")
        Call sub各項目定義変換処理(pSpritData, 68)

        '品番2
        pSpritData = Split(mXml画面定義.Xml品番2, ",")
        Call sub各項目定義変換処理(pSpritData, 69)

        '在庫数量
        pSpritData = Split(mXml画面定義.Xml在庫数量, ",")
        Call sub各項目定義変換処理(pSpritData, 70)

        '在庫下代
        pSpritData = Split(mXml画面定義.Xml在庫下代, ",")
        Call sub各項目定義変換処理(pSpritData, 71)

        '在庫上代	Add 2015/02/06
        pSpritData = Split(mXml画面定義.Xml在庫上代, ",")
        Call sub各項目定義変換処理(pSpritData, 72)

        '自由1
        pSpritData = Split(mXml画面定義.Xml自由1, ",")
        Call sub各項目定義変換処理(pSpritData, 73)

        '緊急登録
        pSpritData = Split(mXml画面定義.Xml緊急登録, ",")
        ' 緊急登録 at slot 74 is the last record read without an emptiness check.
        Call sub各項目定義変換処理(pSpritData, 74)

        '決済日付
        If mXml画面定義.Xml決済日付 = vbNullString Then
            ' An empty 決済日付 is treated as the whole 75–97 block being absent. The helper is
            ' called, and none of the 顧客売価, 発売日 or 締切日 entries are read, even if they hold text.
            subXml75_To_97_SET()
        Else

            pSpritData = Split(mXml画面定義.Xml決済日付, ",")
            ' When 決済日付 is present, each following entry is checked on its own. An empty one is
            ' skipped, and this method makes no call for its slot.
            Call sub各項目定義変換処理(pSpritData, 75)

            '顧客売価1
            If mXml画面定義.Xml顧客売価1 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価1, ",")
                ' Plain customer prices take even slots and their S counterparts odd ones: 顧客売価n
                ' goes to 74+2n and 顧客売価nS to 75+2n. For example, n=1 gives 76 and 77, and n=10
                ' gives 94 and 95.
                Call sub各項目定義変換処理(pSpritData, 76)
            End If
            '顧客売価2
            If mXml画面定義.Xml顧客売価2 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価2, ",")
                Call sub各項目定義変換処理(pSpritData, 78)
            End If
            '顧客売価3
            If mXml画面定義.Xml顧客売価3 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価3, ",")
                Call sub各項目定義変換処理(pSpritData, 80)
            End If
            '顧客売価4
            If mXml画面定義.Xml顧客売価4 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価4, ",")
                Call sub各項目定義変換処理(pSpritData, 82)
            End If
            '顧客売価5
            If mXml画面定義.Xml顧客売価5 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価5, ",")
                Call sub各項目定義変換処理(pSpritData, 84)
            End If
            '顧客売価6
            If mXml画面定義.Xml顧客売価6 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価6, ",")
                Call sub各項目定義変換処理(pSpritData, 86)
            End If
            '顧客売価7
            If mXml画面定義.Xml顧客売価7 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価7, ",")
                Call sub各項目定義変換処理(pSpritData, 88)
            End If
            '顧客売価8
            If mXml画面定義.Xml顧客売価8 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価8, ",")
                Call sub各項目定義変換処理(pSpritData, 90)
            End If
            '顧客売価9
            If mXml画面定義.Xml顧客売価9 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価9, ",")
                Call sub各項目定義変換処理(pSpritData, 92)
            End If
            '顧客売価10
            If mXml画面定義.Xml顧客売価10 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価10, ",")
                Call sub各項目定義変換処理(pSpritData, 94)
            End If
            '顧客売価Ｓ１
            If mXml画面定義.Xml顧客売価1S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価1S, ",")
                ' The S entries are processed after all ten plain ones, but their slots interleave
                ' with them, so the processing order here does not match the slot order.
                Call sub各項目定義変換処理(pSpritData, 77)
            End If
            '顧客売価Ｓ２
            If mXml画面定義.Xml顧客売価2S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価2S, ",")
                Call sub各項目定義変換処理(pSpritData, 79)
            End If
            '顧客売価Ｓ３
            If mXml画面定義.Xml顧客売価3S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価3S, ",")
                Call sub各項目定義変換処理(pSpritData, 81)
            End If
            '顧客売価Ｓ４
            If mXml画面定義.Xml顧客売価4S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価4S, ",")
                Call sub各項目定義変換処理(pSpritData, 83)
            End If
            '顧客売価Ｓ５
            If mXml画面定義.Xml顧客売価5S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価5S, ",")
                Call sub各項目定義変換処理(pSpritData, 85)
            End If
            '顧客売価Ｓ６
            If mXml画面定義.Xml顧客売価6S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価6S, ",")
                Call sub各項目定義変換処理(pSpritData, 87)
            End If
            '顧客売価Ｓ７
            If mXml画面定義.Xml顧客売価7S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価7S, ",")
                Call sub各項目定義変換処理(pSpritData, 89)
            End If
            '顧客売価Ｓ８
            If mXml画面定義.Xml顧客売価8S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価8S, ",")
                Call sub各項目定義変換処理(pSpritData, 91)
            End If
            '顧客売価Ｓ９
            If mXml画面定義.Xml顧客売価9S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価9S, ",")
                Call sub各項目定義変換処理(pSpritData, 93)
            End If
            '顧客売価Ｓ１０
            If mXml画面定義.Xml顧客売価10S = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml顧客売価10S, ",")
                Call sub各項目定義変換処理(pSpritData, 95)
            End If

            '発売日	Add 2015/02/06
            If mXml画面定義.Xml発売日 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml発売日, ",")
                ' 発売日 and 締切日 close the block at slots 96 and 97, the last slots the helper above
                ' covers when 決済日付 is empty.
                Call sub各項目定義変換処理(pSpritData, 96)

            End If

            '締切日	Add 2015/02/06
            If mXml画面定義.Xml締切日 = vbNullString Then
            Else

                pSpritData = Split(mXml画面定義.Xml締切日, ",")
                Call sub各項目定義変換処理(pSpritData, 97)
            End If

        End If

        'メモ	Add 2015/02/06
        If mXml画面定義.Xmlメモ = vbNullString Then
            ' Only slot 98 depends on メモ. The helper is its fallback for an empty entry, in the
            ' same way as the block helper above.
            subXml98_SET()

        Else

            pSpritData = Split(mXml画面定義.Xmlメモ, ",")
            Call sub各項目定義変換処理(pSpritData, 98)
        End If

        '売上値引率	Add 2015/02/06
        If mXml画面定義.Xml売上値引率 = vbNullString Then

            ' This check covers 売上値引率 alone. 最小発注数 and 最大発注数 are checked separately below, so when
            ' 売上値引率 is empty the helper runs first, and a non-empty 最小発注数 or 最大発注数 still passes
            ' its record for slot 100 or 101 afterwards.
            subXml99_To_101_SET()

        Else

            pSpritData = Split(mXml画面定義.Xml売上値引率, ",")
            Call sub各項目定義変換処理(pSpritData, 99)

        End If

        '最小発注数	Add 2015/02/06
        If mXml画面定義.Xml最小発注数 = vbNullString Then
        Else

            pSpritData = Split(mXml画面定義.Xml最小発注数, ",")
            ' Unlike 売上値引率, an empty 最小発注数 or 最大発注数 triggers no fallback; its slot simply gets no
            ' call.
            Call sub各項目定義変換処理(pSpritData, 100)
        End If
        '最大発注数	Add 2015/02/06
        If mXml画面定義.Xml最大発注数 = vbNullString Then
        Else

            pSpritData = Split(mXml画面定義.Xml最大発注数, ",")
            Call sub各項目定義変換処理(pSpritData, 101)
        End If

        '画像ファイル名	Add 2015/02/06
        If mXml画面定義.Xml画像ファイル名 = vbNullString Then

            ' Slot 102 falls back to its helper when the image file name entry is empty.
            subXml102_To_102_SET()

        Else

            pSpritData = Split(mXml画面定義.Xml画像ファイル名, ",")
            Call sub各項目定義変換処理(pSpritData, 102)
        End If

        '------------------------------------------------------------------
        '免税区分   Add 2015/05/14
        If mXml画面定義.Xml免税区分 = vbNullString Then
            ' From slot 103 on, an empty entry is replaced by a default record written here in
            ' comma form. This string splits into ten fields: Dummy, the label, six numeric fields
            ' and two empty trailing fields, giving indices 0 to 9 with 8 and 9 empty.
            pstrデータ = "Dummy,          　　　免税区分,0000,104,00000,001,0000,0001,,"
            pSpritData = Split(pstrデータ, ",")
            ' Both branches pass slot 103; only the source of the record differs.
            Call sub各項目定義変換処理(pSpritData, 103)
        Else
            pSpritData = Split(mXml画面定義.Xml免税区分, ",")
            Call sub各項目定義変換処理(pSpritData, 103)
        End If

        '付与ポイント
        If mXml画面定義.Xml付与ポイント = vbNullString Then
            pstrデータ = "Dummy,      付与ポイント,0000,105,00000,001,0000,0003,,"
            pSpritData = Split(pstrデータ, ",")
            ' 付与ポイント takes slot 104 and the next entry jumps to 106, so no call in this method
            ' targets slot 105.
            Call sub各項目定義変換処理(pSpritData, 104)
        Else
            pSpritData = Split(mXml画面定義.Xml付与ポイント, ",")
            Call sub各項目定義変換処理(pSpritData, 104)
        End If

        '発注区分
        If mXml画面定義.Xml発注区分 = vbNullString Then
            ' The padding spaces inside the label field of these defaults stay as written, because
            ' Split does not trim.
            pstrデータ = "Dummy,                  発注区分,0001,107,00000,001,0000,0001,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 106)
        Else
            pSpritData = Split(mXml画面定義.Xml発注区分, ",")
            Call sub各項目定義変換処理(pSpritData, 106)
        End If
        '発注単位
        If mXml画面定義.Xml発注単位 = vbNullString Then
            pstrデータ = "Dummy,                  発注単位,0001,108,00000,001,0000,0006,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 107)
        Else
            pSpritData = Split(mXml画面定義.Xml発注単位, ",")
            Call sub各項目定義変換処理(pSpritData, 107)
        End If
        '発注停止
        If mXml画面定義.Xml発注停止 = vbNullString Then
            pstrデータ = "Dummy,                  発注停止,0001,109,00000,001,0000,0008,,"
            pSpritData = Split(pstrデータ, ",")
            ' Each default literal is split on its own, so editing one changes only the record
            ' passed for its slot.
            Call sub各項目定義変換処理(pSpritData, 108)
        Else
            pSpritData = Split(mXml画面定義.Xml発注停止, ",")
            Call sub各項目定義変換処理(pSpritData, 108)
        End If
        '発注点
        If mXml画面定義.Xml発注点 = vbNullString Then
            pstrデータ = "Dummy,                  発注点,0001,110,00000,001,0000,0006,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 109)
        Else
            pSpritData = Split(mXml画面定義.Xml発注点, ",")
            Call sub各項目定義変換処理(pSpritData, 109)
        End If

        '適正在庫
        If mXml画面定義.Xml適正在庫 = vbNullString Then
            pstrデータ = "Dummy,                適正在庫,0001,111,00000,001,0000,0008,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 110)
        Else
            pSpritData = Split(mXml画面定義.Xml適正在庫, ",")
            Call sub各項目定義変換処理(pSpritData, 110)
        End If
        '％歩積み
        If mXml画面定義.Xmlパーセント歩積み = vbNullString Then
            pstrデータ = "Dummy,                  ％歩積み,0001,112,00000,001,0000,0005,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 111)
        Else
            pSpritData = Split(mXml画面定義.Xmlパーセント歩積み, ",")
            Call sub各項目定義変換処理(pSpritData, 111)
        End If
        '金額歩積み
        If mXml画面定義.Xml金額歩積み = vbNullString Then
            pstrデータ = "Dummy,                  金額歩積み,0001,113,00000,001,0000,0004,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 112)
        Else
            pSpritData = Split(mXml画面定義.Xml金額歩積み, ",")
            Call sub各項目定義変換処理(pSpritData, 112)
        End If
        '歩積みフラグ
        If mXml画面定義.Xml歩積みフラグ = vbNullString Then
            pstrデータ = "Dummy,                  歩積みフラグ,0001,114,00000,001,0000,0001,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 113)
        Else
            pSpritData = Split(mXml画面定義.Xml歩積みフラグ, ",")
            Call sub各項目定義変換処理(pSpritData, 113)
        End If
        '素原価(税込)
        If mXml画面定義.Xml素原価込 = vbNullString Then
            ' The 素原価 entries come in 税込/税抜 pairs on consecutive slots: 114/115, 116/117 and
            ' 118/119, followed by 特素原価 on 120/121.
            pstrデータ = "Dummy,                  素原価(税込),0001,115,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 114)
        Else
            pSpritData = Split(mXml画面定義.Xml素原価込, ",")
            Call sub各項目定義変換処理(pSpritData, 114)
        End If
        '素原価(税抜)
        If mXml画面定義.Xml素原価 = vbNullString Then
            pstrデータ = "Dummy,                  素原価(税抜),0001,115,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 115)
        Else
            pSpritData = Split(mXml画面定義.Xml素原価, ",")
            Call sub各項目定義変換処理(pSpritData, 115)
        End If
        '素原価1(税込)
        If mXml画面定義.Xml素原価1込 = vbNullString Then
            pstrデータ = "Dummy,                素原価1(税込),0001,116,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 116)
        Else
            pSpritData = Split(mXml画面定義.Xml素原価1込, ",")
            Call sub各項目定義変換処理(pSpritData, 116)
        End If
        '素原価1(税抜)
        If mXml画面定義.Xml素原価1 = vbNullString Then
            pstrデータ = "Dummy,                素原価1(税抜),0001,116,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 117)
        Else
            pSpritData = Split(mXml画面定義.Xml素原価1, ",")
            Call sub各項目定義変換処理(pSpritData, 117)
        End If
        '素原価2(税込)
        If mXml画面定義.Xml素原価2込 = vbNullString Then
            pstrデータ = "Dummy,                素原価2(税込),0001,118,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 118)
        Else
            pSpritData = Split(mXml画面定義.Xml素原価2込, ",")
            Call sub各項目定義変換処理(pSpritData, 118)
        End If
        '素原価2(税抜)
        If mXml画面定義.Xml素原価2 = vbNullString Then
            pstrデータ = "Dummy,                素原価2(税抜),0002,118,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 119)
        Else
            pSpritData = Split(mXml画面定義.Xml素原価2, ",")
            Call sub各項目定義変換処理(pSpritData, 119)
        End If
        '特素原価(税込)
        If mXml画面定義.Xml特素原価込 = vbNullString Then
            pstrデータ = "Dummy,                特素原価(税込),0001,120,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 120)
        Else
            pSpritData = Split(mXml画面定義.Xml特素原価込, ",")
            Call sub各項目定義変換処理(pSpritData, 120)
        End If
        '特素原価(税抜)
        If mXml画面定義.Xml特素原価 = vbNullString Then
            pstrデータ = "Dummy,                特素原価(税抜),0001,121,00000,001,0000,0011,,"
            pSpritData = Split(pstrデータ, ",")
            Call sub各項目定義変換処理(pSpritData, 121)
        Else
            pSpritData = Split(mXml画面定義.Xml特素原価, ",")
            Call sub各項目定義変換処理(pSpritData, 121)
        End If
        '---------帳票ヘッダーＡ---------------------------------------------------------
        pSpritData = Split(mXml画面定義.Xml帳票ヘッダーA, ",")
        ' The report header record goes to a separate converter at that converter's own index 0.
        ' It is split with no emptiness check and no default.
        Call sub帳票ヘッダー項目定義変換処理(pSpritData, 0)


        ' The printer entry is copied whole into gstrPrinterNm without splitting or trimming,
        ' unlike the other entries read here.
        gstrPrinterNm = mXml画面定義.Xmlプリンター

    End Sub

End Class
