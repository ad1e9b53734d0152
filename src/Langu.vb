''' <summary>
''' Supplies the interface text as positional string arrays, with one function per screen, and each
''' call returns a newly allocated array filled by a Select Case on the language code. Codes 0 to 3
''' give Traditional Chinese, Simplified Chinese, English and Japanese text. Each index means the
''' same thing in every language, so callers read entries by position. Slots that a language does
''' not assign stay Nothing. A code above 3 matches no Case and returns an array of full length with
''' every element Nothing.
''' </summary>
Public Class Langu

    ''' <summary>
    ''' Returns the 30 player-screen strings: track buttons, play modes, the position label, list
    ''' headers, the save and missing-folder messages, and state words. Indices 1, 2, 17, 18, 19 and
    ''' 21 are never assigned for any code. Index 16 is set only for codes 1 and 3. So those slots
    ''' come back Nothing, and callers must tolerate Nothing there.
    ''' </summary>
    Function LanFormS(ByVal Language As Byte) As String()
        ' The bound 29 gives 30 elements, indices 0 to 29. A fresh array is built on each call, so
        ' a caller that edits the result does not affect later calls.
        Dim Value(29) As String
        Select Case Language
            Case 0 '---繁體中文
                Value(0) = "上一首"
                Value(3) = "停止"
                Value(4) = "下一首"
                Value(5) = "逆向播放"
                Value(6) = "循序播放"
                Value(7) = "隨機播放"
                Value(8) = "重複播放"
                Value(9) = "靜音"
                Value(10) = "無"
                Value(11) = "當前位置："
                Value(12) = "編號"
                Value(13) = "音樂名稱"
                Value(14) = "設定"
                Value(15) = "重新整理"
                Value(20) = "儲存完成，是否離開？"
                Value(22) = "沒有自訂的資料夾路徑！"
                Value(23) = "※找不到以下資料夾"
                ' Indices 25 to 29 hold play, pause and normal, then repeat the mute and none
                ' words from indices 9 and 10. These are separate slots, so changing one entry
                ' leaves its twin unchanged.
                Value(24) = "篩選值："
                Value(25) = "播放"
                Value(26) = "暫停"
                Value(27) = "正常"
                Value(28) = "靜音"
                Value(29) = "無"
            Case 1
                Value(0) = "上一首"
                Value(3) = "停止"
                Value(4) = "下一首"
                Value(5) = "逆向播放"
                Value(6) = "循序播放"
                Value(7) = "随机播放"
                Value(8) = "重复播放"
                Value(9) = "静音"
                Value(10) = "无"
                Value(11) = "当前位置："
                Value(12) = "编号"
                Value(13) = "音乐名称"
                Value(14) = "设定"
                Value(15) = "重新整理"
                Value(16) = "关于Tiny Player"
                Value(20) = "储存完成，是否离开？"
                Value(22) = "没有自订的资料夹路径！"
                Value(23) = "※找不到以下资料夹"
                Value(24) = "筛选值："
                Value(25) = "播放"
                Value(26) = "暂停"
                Value(27) = "正常"
                Value(28) = "静音"
                Value(29) = "无"
            Case 2
                Value(0) = "Back"
                Value(3) = "Stop"
                Value(4) = "Next"
                Value(5) = "Reverse Play"
                Value(6) = "Progressive Play"
                Value(7) = "Random Play"
                Value(8) = "Repeat Play"
                Value(9) = "Mute"
                Value(10) = "None"
                Value(11) = "Current Position :"
                Value(12) = "NO."
                Value(13) = "Music Name"
                Value(14) = "Setting"
                Value(15) = "Refresh"
                Value(20) = "Save is completed, whether to leave?"
                ' Only the English text of index 22 spans two lines through vbCrLf and ends in a
                ' question. The other languages give a single sentence, so wherever it is shown
                ' must handle both forms.
                Value(22) = "No custom folder ." & vbCrLf & "Would you Set it?"
                Value(23) = "※ Can't find the following folders"
                Value(24) = "Filter value:"
                Value(25) = "Play"
                Value(26) = "Pause"
                Value(27) = "Normal"
                Value(28) = "Mute"
                Value(29) = "None"
            Case 3
                Value(0) = "戻る"
                Value(3) = "停止"
                Value(4) = "次の曲"
                Value(5) = "逆再生"
                Value(6) = "プログレッシブ再生"
                Value(7) = "ランダム再生"
                Value(8) = "リピート再生"
                Value(9) = "ミュート"
                Value(10) = "なし"
                Value(11) = "現在の位置："
                Value(12) = "数"
                Value(13) = "楽曲名"
                Value(14) = "設定"
                Value(15) = "リフレッシュ"
                Value(16) = "について Tiny Player"
                Value(20) = "保存が完了し、完了した？"
                Value(22) = "元の設定を失い！"
                Value(23) = "※以下のフォルダを見つけることができません"
                Value(24) = "フィルタ値："
                Value(25) = "再生"
                Value(26) = "一時停止"
                Value(27) = "正常"
                Value(28) = "ミュート"
                Value(29) = "なし"
        End Select
        Return Value
    End Function

    ''' <summary>
    ''' Returns 19 settings-screen strings: folder headings, the filter hint, button captions, and
    ''' the interface and language labels. Index 16 is never assigned, so it is Nothing for every
    ''' code. Indices 2 to 4 and 5 to 7 carry the same three headings as two separate sets, so each
    ''' set must be edited on its own.
    ''' </summary>
    Function LanConfS(ByVal Language As Byte) As String()
        ' The bound 18 gives 19 elements, indices 0 to 18.
        Dim Value(18) As String
        Select Case Language
            Case 0
                Value(0) = "音樂資料夾"
                Value(1) = "音樂來源設定"
                Value(2) = "顯示名稱"
                Value(3) = "路徑"
                Value(4) = "篩選值"
                Value(5) = "顯示名稱"
                Value(6) = "路徑"
                Value(7) = "篩選值"
                ' A doubled quote inside a Visual Basic literal yields one quote character, so the
                ' hint shows its example filter wrapped in quotes, as in "A". The Japanese case
                ' quotes a different example character.
                Value(8) = "只顯示包含""A""的檔案。"
                Value(9) = "新增"
                Value(10) = "刪除"
                Value(11) = "上移"
                Value(12) = "下移"
                Value(13) = "瀏覽"
                Value(14) = "儲存"
                Value(15) = "離開"
                Value(17) = "介面設定"
                Value(18) = "選擇語言"
            Case 1
                Value(0) = "预设路径"
                Value(1) = "音乐来源设定"
                Value(2) = "显示名称"
                Value(3) = "路径"
                Value(4) = "筛选值"
                Value(5) = "显示名称"
                Value(6) = "路径"
                Value(7) = "筛选值"
                Value(8) = "只显示包含""A""的档案。"
                Value(9) = "新增"
                Value(10) = "删除"
                Value(11) = "上移"
                Value(12) = "下移"
                Value(13) = "浏览"
                Value(14) = "储存"
                Value(15) = "离开"
                Value(17) = "介面设定"
                Value(18) = "选择语言"
            Case 2
                Value(0) = "Music Folders"
                Value(1) = "Music Folder Path Config"
                Value(2) = "Display Name"
                Value(3) = "Folder Path"
                Value(4) = "Filter Value"
                Value(5) = "Display Name"
                Value(6) = "Folder Path"
                Value(7) = "Filter Value"
                Value(8) = "Only display the file name contains ""A"" ."
                Value(9) = "New"
                Value(10) = "Delete"
                Value(11) = "Up"
                Value(12) = "Down"
                Value(13) = "Browse"
                Value(14) = "Save"
                Value(15) = "Close"
                Value(17) = "Interface Settings"
                Value(18) = "Select Language"
            Case 3
                Value(0) = "ミュージックフォルダ"
                Value(1) = "ミュージックフォルダパス"
                Value(2) = "表示名"
                Value(3) = "フォルダのパス"
                Value(4) = "フィルタ値"
                Value(5) = "表示名"
                Value(6) = "フォルダのパス"
                Value(7) = "フィルタ値"
                Value(8) = """花""のファイル名のみが含まれて表示されます"
                Value(9) = "新しい"
                Value(10) = "削除"
                Value(11) = "アップ"
                Value(12) = "ダウン"
                Value(13) = "参照"
                Value(14) = "保存"
                Value(15) = "閉じる"
                Value(17) = "インターフェース設定"
                Value(18) = "言語の選択"
        End Select
        Return Value
    End Function

    ''' <summary>
    ''' Returns three strings: a title at index 0, an empty string at index 1, and at index 2 a
    ''' three-line body joined with vbCrLf.
    ''' </summary>
    Function LanInforS(ByVal Language As Byte) As String()
        Dim Value(2) As String
        Select Case Language
            ' Case order has no effect because each code matches exactly one Case, so listing code
            ' 1 before code 0 changes nothing.
            Case 1
                Value(0) = "软体资讯"
                ' Index 1 is set to an empty string instead of being left unassigned, so for codes
                ' 0 to 3 no element of this array is Nothing.
                Value(1) = ""
                Value(2) = "设计：王明" & vbCrLf & "网站：HTTP:/ / player.example/" & vbCrLf & "信箱：author@player.example的"
            Case 0
                Value(0) = "軟體資訊"
                Value(1) = ""
                Value(2) = "設計：Wang, Ming" & vbCrLf & "網站：Http://player.example/" & vbCrLf & "信箱：author@player.example"
            Case 2
                Value(0) = "About Tiny Player"
                Value(1) = ""
                Value(2) = "design: Wang, Ming" & vbCrLf & "Web site: Http :// player.example /" & vbCrLf & "Mailbox: author@player.example"
            Case 3
                Value(0) = "について Tiny Player"
                Value(1) = ""
                Value(2) = "デザイン：Wang, Ming" & vbCrLf & "ウェブサイト：Http://player.example/" & vbCrLf & "メール：author@player.example"
        End Select
        Return Value
    End Function

End Class
