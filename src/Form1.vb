Imports System.Windows.Forms
Imports System.IO
Imports System.Text

''' <summary>
''' Main window. It combines two or three user-entered keyword lists into every word combination. It
''' also offers ready-made sub-keyword sets per genre, which are gated by the password check run at
''' load.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set to True only by fuc_ninsyo after a stored key passes validation. The "free" entry leaves
    ''' it False. Button2_Click reads it to decide whether the sub-keyword dialog may open.
    ''' </summary>
    Public blnNincho As Boolean = False
    ''' <summary>
    ''' UserAppDataPath is a per-user folder that includes company, product and version. A new
    ''' assembly version therefore looks in a new folder, finds no stored key, and prompts for the
    ''' password again.
    ''' </summary>
    Public strBasePath As String = My.Application.UserAppDataPath & "\"
    ''' <summary>
    ''' Holds the sub-keyword block for the current genre, one entry per line, each ending in
    ''' vbCrLf. It stays Nothing until a genre is picked, and Button2_Click copies it into Form2 as
    ''' it stands.
    ''' </summary>
    Private strSupport As String

    ''' <summary>
    ''' Builds every combination of the lines in TextBox1, TextBox2 and TextBox3, joined by single
    ''' spaces, one combination per CrLf-terminated row. TextBox1 is the outermost loop, so rows are
    ''' grouped by first word. With lists {A, B}, {x} and {1, 2}, the four rows are "A x 1", "A x
    ''' 2", "B x 1", "B x 2". The row count is the product of the line counts, and each &amp;=
    ''' copies the whole string built so far, so output grows fast with longer lists.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts empty so that, when no combination qualifies, TextBox4 is cleared rather than
        ' keeping the previous result.
        Dim strSave As String = ""

        'すべてのキーワードをシャッフル
        If TextBox3.Lines.Length > 0 Then
            '3番目にテキストが入っている
            For iLoop1 As Integer = 0 To TextBox1.Lines.Length - 1

                ' Lines is rebuilt from Text on every access, so each index lookup in these nested
                ' loops re-splits the box contents.
                For iLoop2 As Integer = 0 To TextBox2.Lines.Length - 1
                    ' Innermost loop, so for each pair of first and second lines, every third-list
                    ' line is tried in order. Take TextBox1 "A", TextBox2 "x", and TextBox3 "1"
                    ' followed by a newline, so that Lines is {"1", ""}. At iLoop3 = 0 the first
                    ' branch emits "A x 1". At iLoop3 = 1 the line is empty and IndexOf finds ""
                    ' at index 1, so "A x" is emitted as well. Deleting that trailing newline
                    ' removes the two-word row, so the output depends on whether the third box
                    ' ends with a line break.
                    For iLoop3 As Integer = 0 To TextBox3.Lines.Length - 1
                        ' A row needs a non-empty second word. Lines from TextBox1 are never
                        ' checked, so an empty first-list line still yields a row that starts with
                        ' a space.
                        If TextBox2.Lines(iLoop2) <> "" And TextBox3.Lines(iLoop3) <> "" Then
                            ' Three-word row, produced only when both the second and third entries
                            ' are non-empty.
                            strSave &= TextBox1.Lines(iLoop1) & " " & TextBox2.Lines(iLoop2) & " " & TextBox3.Lines(iLoop3) & vbCrLf
                        ElseIf TextBox2.Lines(iLoop2) <> "" And Array.IndexOf(TextBox3.Lines, "") = iLoop3 Then
                            ' The first empty line in the third list falls through to a two-word
                            ' row. Later blank lines, as trailing newlines create, add nothing, so
                            ' each pair gets its two-word row once.
                            strSave &= TextBox1.Lines(iLoop1) & " " & TextBox2.Lines(iLoop2) & vbCrLf
                        End If
                    Next
                Next
            Next
        Else
            '2番目までシャッフル
            For iLoop1 As Integer = 0 To TextBox1.Lines.Length - 1
                ' Two-list mode, used only when TextBox3 has no lines at all. A third box holding
                ' just a newline has two empty lines and goes down the three-list branch instead.
                For iLoop2 As Integer = 0 To TextBox2.Lines.Length - 1
                    ' Empty second-list lines are skipped so no row ends in a bare space.
                    If TextBox2.Lines(iLoop2) <> "" Then
                        ' Row for two-list mode. TextBox1 lines are used as they stand here too,
                        ' so an empty first-list line gives a row such as " x" with a leading
                        ' space. With TextBox1 {"A", "B"} and TextBox2 {"x", ""}, the pass yields
                        ' "A x" and then "B x", and the empty second line adds nothing. Rows are
                        ' grouped by first word because iLoop1 is the outer loop.
                        strSave &= TextBox1.Lines(iLoop1) & " " & TextBox2.Lines(iLoop2) & vbCrLf

                    End If
                Next
            Next
        End If
        ' Replaces the whole output box. Results from earlier clicks are not kept.
        TextBox4.Text = strSave

    End Sub

    ''' <summary>
    ''' Runs the password check before the user can work with the form. On failure the user sees the
    ''' message, the registration page opens, and then the application is told to exit.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ユーザー認証
        If fuc_ninsyo() = False Then
            ' Reached on a cancelled prompt, a rejected key, a rejected stored key, or any
            ' exception inside fuc_ninsyo, since all of them return False.
            MsgBox("パスワードが未入力か、もしくは誤りがあります。ユーザ登録ページを開きます。")
            ' Process.Start with a URL hands it to the shell, which opens it in the default
            ' browser.
            System.Diagnostics.Process.Start("http://tool.vendor.example/url/biz.cgi?hi")

            ' Comes after the message box and browser launch so both happen before shutdown is
            ' requested.
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the user may run the tool. If no key file exists, it prompts once. A valid
    ''' entry is written to the key file and then read back through the same path as a stored key.
    ''' "free" returns True without storing anything, so the prompt appears on every start for that
    ''' choice. Any exception is turned into False.
    ''' </summary>
    Private Function fuc_ninsyo() As Boolean
        ' Everything below runs inside this Try. A missing code page, a file or folder error, a
        ' late-binding failure in changeAid and an overflow in its CInt all land in the single
        ' Catch. Form1_Load cannot tell any of them from a wrong password, because each comes back
        ' as False.
        Try
            ' Code page 932 is Shift_JIS. The writer below uses the same page, so the stored key
            ' reads back with the same characters.
            Dim Encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
            ' The key file has no extension and sits directly in the per-user, per-version folder
            ' from strBasePath.
            Dim outputFile As String = strBasePath & "ninsyo"
            ' Assigned only after the optional first-run prompt, once the key file should exist.
            ' When the prompt path returns early, in free mode or on a rejected entry, no reader
            ' is ever created.
            Dim outputReader As StreamReader
            ' Holds two different values in turn: first the typed entry, then the whole file text.
            ' The validation that decides blnNincho therefore always runs on what was read from
            ' disk, never directly on what the user typed.
            Dim strTemp As String


            ' The prompt appears only when no key file exists yet. After one valid entry, later
            ' starts read the file silently.
            If System.IO.File.Exists(outputFile) = False Then

                ' InputBox returns an empty string when the user clicks Cancel, and that is
                ' rejected just below.
                strTemp = InputBox("パスワードを入力してください。" & vbCrLf & vbCrLf & "まだパスワードを取得していない場合には「キャンセル」をクリックして、ユーザ登録を行ってください。")
                ' Checked before validation and before any file write. This mode never persists
                ' and never sets blnNincho, so Button2's sub-keyword feature stays locked.
                If strTemp = "free" Then
                    ' The Yes/No answer only decides whether the product page opens. Both answers
                    ' fall through to Return True.
                    If MsgBox("正規版では、ジャンル別によく使われるサブキーワード" & vbCrLf & "（講座系の場合には「講座」「セミナー」、食品系の場合には「通販」「出前」など）" & vbCrLf & "があらかじめセットされていますので、簡単操作で濃いキーワードを大量に生成することができます。" & vbCrLf & vbCrLf & "正規版についての案内を見ますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Handed to the shell, which opens the URL in the default browser without
                        ' waiting for it. The three Process.Start calls in this form use the same
                        ' address and differ only in the query string, one per call site.
                        System.Diagnostics.Process.Start("http://tool.vendor.example/url/biz.cgi?fi")
                    End If
                    ' Lets the tool run in free mode without a valid key.
                    Return True
                End If
                'パスの妥当性チェック
                If getAid(strTemp) = 0 Or strTemp = "" Then
                    ' Nothing is written on rejection, so the next start prompts again.
                    Return False
                End If

                ' Append is False, so any existing file content is replaced by this one key.
                Dim objWriter As New System.IO.StreamWriter( _
                outputFile, False, System.Text.Encoding.GetEncoding(932))

                ' Write, not WriteLine. The read-back check rejects every character outside its
                ' two letter sets, so a trailing CrLf would make the stored key fail on the next
                ' start.
                objWriter.Write(strTemp)

                ' Close flushes the writer's buffer and releases the file. It has to happen before
                ' the StreamReader below opens the same path. If the text were still buffered, the
                ' read-back could see an empty file, getAid would return 0 for the empty string,
                ' and a key that was just entered and accepted would be turned down.
                objWriter.Close()
            End If

            ' Also reached right after a first-time entry, so a freshly typed key is validated a
            ' second time from disk. That confirms the file round-trips.
            outputReader = New StreamReader(outputFile, Encoding)

            ' The whole file is taken as the key. Any extra characters, including line breaks
            ' added by hand, make it invalid.
            strTemp = outputReader.ReadToEnd

            'パスの妥当性チェック
            If getAid(strTemp) = 0 Then
                ' A stored key that no longer validates gives False every start, and the file is
                ' not deleted here. The prompt will not reappear until the file is removed.
                Return False
            End If

            ' Reached only when the stored key passed getAid. The reader is closed on this success
            ' path before blnNincho is set.
            outputReader.Close()

            ' Set only on the stored-key path, after validation. The "free" path returns before
            ' this line.
            blnNincho = True


            ' Success for the stored-key path. At this point the key file exists, it holds a key
            ' that getAid accepts, and blnNincho is True, which is the state Button2_Click checks
            ' for.
            Return True
        Catch ex As Exception
            ' The exception object is discarded, so no detail reaches the user. Form1_Load shows
            ' the same password message for an I/O error as for a mistyped key, and then requests
            ' exit.
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Returns 0 for a rejected key, otherwise the number changeAid derives from it. Each even
    ''' index 0 through 20 must hold a letter from the first set in the comment below. Every other
    ''' index, including any even index past 20, must hold a letter from the second set. One bad
    ''' character rejects the whole string.
    ''' </summary>
    Private Function getAid(ByVal strPass As String) As Integer
        ' Last index. It is -1 for an empty string, which the early return below handles before
        ' the loop runs.
        Dim keta As Integer = strPass.Length - 1
        ' Holds one character as a String, so each test below compares strings against
        ' one-character literals. Under Option Compare Binary, the VB default, upper-case letters
        ' match neither set and are rejected.
        Dim ch As String

        ' Set once any character is outside its allowed set. It is never cleared, so a single
        ' failure sticks for the rest of the loop.
        Dim flg As Boolean = False

        ' Without this, an empty string would pass the loop with flg still False. changeAid's CInt
        ' would then throw on an empty digit string.
        If strPass = "" Then Return 0

        ' Visits every index with no early exit once flg is set, so the string is always scanned
        ' to its end, even when the first character already fails. For a 3-character string keta
        ' is 2, and indices 0, 1 and 2 are checked, with 0 and 2 in the even branch.
        For i As Integer = 0 To keta
            ' Substring(i, 1) stays in range because keta is Length - 1. It takes one UTF-16 code
            ' unit, so a character outside the Basic Multilingual Plane is seen as two units, and
            ' each of them fails both letter sets.
            ch = strPass.Substring(i, 1)
            ' Only indices up to 20 take the even branch. This list must stay identical to the one
            ' in changeAid, or the digits would be read from different positions than the ones
            ' checked here.
            If i = 0 Or i = 2 Or i = 4 Or i = 6 Or i = 8 Or i = 10 Or i = 12 Or i = 14 Or i = 16 Or i = 18 Or i = 20 Then
                'acegikmoqs 以外だったらからだと判断
                If ch = "a" Or ch = "c" Or ch = "e" Or ch = "g" Or ch = "i" Or ch = "k" Or ch = "m" Or ch = "o" Or ch = "q" Or ch = "s" Then
                Else
                    ' The loop keeps going after a failure. The result is decided only after all
                    ' characters are seen.
                    flg = True
                End If
            Else
                '奇数の場合
                'zxvtrpnljh 以外だったらからだと判断
                If ch = "z" Or ch = "x" Or ch = "v" Or ch = "t" Or ch = "r" Or ch = "p" Or ch = "n" Or ch = "l" Or ch = "j" Or ch = "h" Then
                Else
                    ' Same sticky failure flag as the even branch.
                    flg = True
                End If
            End If
        Next

        '英字以外がでてきた場合にもfalseに
        If flg = True Then Return False

        ' Reached only when every character passed. The Return False above converts to 0 in this
        ' Integer function, which is the value callers test for rejection.
        Return changeAid(strPass)

    End Function

    ''' <summary>
    ''' Turns a key that getAid has already accepted into an Integer. It reads only the listed even
    ''' positions and maps each letter to one digit per the table below. Odd positions add nothing.
    ''' The parameter has no type, so it is Object and Length and Substring are late-bound calls.
    ''' </summary>
    Private Function changeAid(ByVal strPass) As Integer
        ' strPass is typed Object, so Length is resolved at run time, which compiles only with
        ' Option Strict Off. The only caller passes the String that getAid has just checked, so
        ' this resolves to String.Length, and keta is the same last index getAid used.
        Dim keta As Integer = strPass.Length - 1
        ' Declared String, so the late-bound Substring result is converted to String on
        ' assignment. The comparisons below are then the same kind of string comparison that
        ' getAid made.
        Dim ch As String
        ' Unused here.
        Dim flg As Boolean = False
        ' Receives one digit per even position up to 20, in order. At most 11 digits can
        ' accumulate.
        Dim strOutput As String = ""
        ' Walks the whole string even though indices past 20 never add digits.
        For i As Integer = 0 To keta
            ' Late-bound like Length above. If an object without a Substring member were ever
            ' passed, the run-time lookup would throw here, and the exception would surface in
            ' fuc_ninsyo's Catch as a failed check.
            ch = strPass.Substring(i, 1)
            ' Must match the index list in getAid. Keys reach this point only after that check, so
            ' every character here already belongs to its set and each listed position adds
            ' exactly one digit.
            If i = 0 Or i = 2 Or i = 4 Or i = 6 Or i = 8 Or i = 10 Or i = 12 Or i = 14 Or i = 16 Or i = 18 Or i = 20 Then
                'a==1 c==2 e==3 g==4 i==5 k==6 m==7 o==8 q==9 s==0
                If ch = "a" Then strOutput &= "1"
                ' Only letters from the even-position set map to digits. Anything else would add
                ' no digit, but getAid has already excluded that case.
                If ch = "c" Then strOutput &= "2"
                ' Digits are appended in position order, so the first listed even position becomes
                ' the most significant digit. If positions 0, 2 and 4 map to 1, 2 and 3, strOutput
                ' ends as "123" and the result is 123. The odd-position characters between them
                ' contribute nothing.
                If ch = "e" Then strOutput &= "3"
                ' Each test is a separate If rather than an ElseIf, so all ten run for every
                ' listed even position. The ten literals are distinct, so at most one of them
                ' matches, and each position adds at most one digit.
                If ch = "g" Then strOutput &= "4"
                ' The digit count depends on key length. A 5-character key supplies positions 0, 2
                ' and 4 and yields a 3-digit number. Only a key of 21 characters or more supplies
                ' all 11 listed positions.
                If ch = "i" Then strOutput &= "5"
                ' A 1-character key gives a one-digit result. If that single letter maps to 0,
                ' CInt returns 0 and fuc_ninsyo treats the key as rejected, even though the
                ' character passed getAid's set check.
                If ch = "k" Then strOutput &= "6"
                ' Values up to 2147483647 fit in the Integer result. A 10-digit string beginning
                ' with 3 or higher, such as "3000000000", is already larger and overflows in CInt
                ' below.
                If ch = "m" Then strOutput &= "7"
                ' The even-position letters map one-to-one onto the ten decimal digits. Two
                ' accepted keys with the same even positions therefore yield the same number,
                ' whatever their odd positions hold.
                If ch = "o" Then strOutput &= "8"
                ' An 11-digit string fits only when leading zeros bring its value down to
                ' 2147483647 or less. For example, "01234567890" converts to 1234567890, while any
                ' 11-digit string that starts with a non-zero digit exceeds the limit.
                If ch = "q" Then strOutput &= "9"
                ' The last letter of the set maps to 0. Leading zeros in the digit string
                ' therefore vanish in the conversion below.
                If ch = "s" Then strOutput &= "0"
            Else
                '奇数の場合
            End If
        Next

        ' Digit strings convert as numbers, so "0042" becomes 42 and a string of only zeros gives
        ' 0, which callers treat as rejected. Integer.MaxValue is 2147483647. An 11-digit result,
        ' or a 10-digit one above that value, raises OverflowException, which propagates to
        ' fuc_ninsyo's Catch and becomes a failed check.
        Return CInt(strOutput)
    End Function

    ''' <summary>
    ''' Fills strSupport with the preset sub-keywords for the chosen genre. Each entry ends in
    ''' vbCrLf, so the block is ready to drop into a multiline text box. The block is replaced, not
    ''' appended to, on every selection.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Stays empty for any text with no matching Case, since there is no Case Else. strSupport
        ' then becomes an empty string.
        Dim strTemp As String = ""
        ' ComboBox1 is a DropDownList, so Text is always one of the designer's Items entries. Each
        ' Case label must match its entry exactly, or that genre silently yields an empty block.
        Select Case ComboBox1.Text
            ' Some words repeat across genres (for example 講習, 入門, 中古, 修理). Each genre's block is
            ' built independently, so the repeats do not interact.
            Case "教育・教材"
                ' First of the 16 entries for 教育・教材. The block order is the order shown in Form2.
                ' Every entry, including the last, ends in vbCrLf, so the text ends with a line
                ' break, and a TextBox splitting it into Lines sees a trailing empty line after
                ' 初心者.
                strTemp &= "学校" & vbCrLf
                strTemp &= "スクール" & vbCrLf
                strTemp &= "教室" & vbCrLf
                ' 講習 and 講習会 on the next line are separate entries. Nothing here trims or merges
                ' words that share a prefix, so both reach Form2 exactly as written.
                strTemp &= "講習" & vbCrLf
                strTemp &= "講習会" & vbCrLf
                strTemp &= "夜間コース" & vbCrLf
                strTemp &= "通信教育" & vbCrLf
                ' Entries contain no spaces. When one is used as a list line in Button1_Click, it
                ' stays a single token between the joining spaces.
                strTemp &= "社会人" & vbCrLf
                strTemp &= "取得" & vbCrLf
                strTemp &= "受験" & vbCrLf
                strTemp &= "対策" & vbCrLf
                ' If this block is pasted as the second list against three first-list lines,
                ' Button1_Click gives 3 × 16 = 48 rows. The trailing empty line left by the final
                ' vbCrLf is skipped by the checks for an empty second line.
                strTemp &= "講座" & vbCrLf
                strTemp &= "研修" & vbCrLf
                strTemp &= "セミナー" & vbCrLf
                strTemp &= "入門" & vbCrLf
                ' Last entry of this genre. Because of its trailing vbCrLf, pasting this block
                ' into TextBox3 sends Button1_Click down the three-list branch, where the empty
                ' last line produces one two-word row per pair alongside the three-word rows.
                strTemp &= "初心者" & vbCrLf
            Case "食品"
                ' First of 22 entries for 食品, the second largest keyword genre after 職業. おみやげ here
                ' and お土産 on the next line differ only in script. Both are kept, so a combination
                ' list gets a row for each spelling.
                strTemp &= "おみやげ" & vbCrLf
                strTemp &= "お土産" & vbCrLf
                strTemp &= "おいしい" & vbCrLf
                strTemp &= "産地直送" & vbCrLf
                strTemp &= "クリスマス" & vbCrLf
                strTemp &= "結婚式" & vbCrLf
                strTemp &= "高級" & vbCrLf
                strTemp &= "新鮮" & vbCrLf
                strTemp &= "出前" & vbCrLf
                strTemp &= "デリバリー" & vbCrLf
                strTemp &= "販売" & vbCrLf
                ' 通販 and 通信販売 on the next line are both listed. Nothing maps a short form to its
                ' long form, so each produces its own rows.
                strTemp &= "通販" & vbCrLf
                strTemp &= "通信販売" & vbCrLf
                strTemp &= "専門店" & vbCrLf
                strTemp &= "老舗" & vbCrLf
                strTemp &= "ショップ" & vbCrLf
                strTemp &= "楽天" & vbCrLf
                strTemp &= "プレゼント" & vbCrLf
                strTemp &= "モニター" & vbCrLf
                strTemp &= "お試し" & vbCrLf
                strTemp &= "弁当" & vbCrLf
                ' Last of the 22 entries. Each &= in these blocks copies everything built so far,
                ' so the cost grows with block length. That cost is small for this genre and
                ' becomes large only in the 地名 case.
                strTemp &= "料理" & vbCrLf
            Case "大型消費財"
                ' First of 10 entries for 大型消費財. This genre and 修理 are tied as the smallest of the
                ' eleven blocks.
                strTemp &= "中古" & vbCrLf
                strTemp &= "大型" & vbCrLf
                strTemp &= "小型" & vbCrLf
                strTemp &= "新型" & vbCrLf
                ' strTemp is local and starts as "" on every selection, so entries from a
                ' previously chosen genre never carry over into this block.
                strTemp &= "修理" & vbCrLf
                strTemp &= "取り付け" & vbCrLf
                strTemp &= "工事" & vbCrLf
                strTemp &= "設置" & vbCrLf
                strTemp &= "日本製" & vbCrLf
                strTemp &= "新品" & vbCrLf
            Case "観光"
                ' 観光 has 14 entries. ホテル and ビジネスホテル on the next line are both listed, so a first
                ' word combined with each of them yields two overlapping keywords.
                strTemp &= "ホテル" & vbCrLf
                strTemp &= "ビジネスホテル" & vbCrLf
                strTemp &= "予約" & vbCrLf
                strTemp &= "温泉" & vbCrLf
                strTemp &= "旅館" & vbCrLf
                strTemp &= "ペンション" & vbCrLf
                strTemp &= "名物" & vbCrLf
                strTemp &= "旅行" & vbCrLf
                strTemp &= "格安" & vbCrLf
                strTemp &= "ツアー" & vbCrLf
                strTemp &= "旅行代理店" & vbCrLf
                strTemp &= "宿泊" & vbCrLf
                strTemp &= "団体割引" & vbCrLf
                ' Last 観光 entry. The 製造業 Case follows, and a VB Select Case never falls through,
                ' so exactly one block is built per selection, or none when no Case matches.
                strTemp &= "パック" & vbCrLf
            Case "製造業"
                ' 製造業 has 15 entries. Near-synonyms such as 機器 and 機械, or 製造 and 加工, are all kept.
                ' Only exact strings are listed, and nothing groups entries by meaning.
                strTemp &= "加工" & vbCrLf
                strTemp &= "処理" & vbCrLf
                strTemp &= "カット" & vbCrLf
                strTemp &= "素材" & vbCrLf
                strTemp &= "製造" & vbCrLf
                strTemp &= "設備" & vbCrLf
                strTemp &= "材料" & vbCrLf
                strTemp &= "解体" & vbCrLf
                strTemp &= "技術" & vbCrLf
                strTemp &= "機器" & vbCrLf
                strTemp &= "機械" & vbCrLf
                strTemp &= "国産" & vbCrLf
                strTemp &= "日本製" & vbCrLf
                strTemp &= "見積もり" & vbCrLf
                strTemp &= "修理" & vbCrLf
            Case "美容・健康"
                ' 美容・健康 has 16 entries. 治療 and 治療法 differ by one character and are separate
                ' entries, so combinations are produced for both.
                strTemp &= "解消" & vbCrLf
                strTemp &= "効果" & vbCrLf
                strTemp &= "効能" & vbCrLf
                ' Within this block each entry occurs once. 対策 also closes part of the 教育・教材 list,
                ' and each genre holds its own copy.
                strTemp &= "対策" & vbCrLf
                strTemp &= "緩和" & vbCrLf
                strTemp &= "促進" & vbCrLf
                strTemp &= "痛み" & vbCrLf
                strTemp &= "検診" & vbCrLf
                strTemp &= "療法" & vbCrLf
                strTemp &= "治療" & vbCrLf
                strTemp &= "治療法" & vbCrLf
                strTemp &= "医学" & vbCrLf
                strTemp &= "医療" & vbCrLf
                strTemp &= "悩み" & vbCrLf
                strTemp &= "手術" & vbCrLf
                strTemp &= "最新" & vbCrLf
            Case "娯楽・スポーツ"
                ' 娯楽・スポーツ has 15 entries. Its 通販 and 通信販売 mirror the 食品 pair, with each block
                ' carrying its own strings.
                strTemp &= "忘年会" & vbCrLf
                strTemp &= "上達" & vbCrLf
                strTemp &= "販売" & vbCrLf
                strTemp &= "グッズ" & vbCrLf
                strTemp &= "通販" & vbCrLf
                strTemp &= "通信販売" & vbCrLf
                strTemp &= "入門" & vbCrLf
                strTemp &= "研修" & vbCrLf
                strTemp &= "講習" & vbCrLf
                strTemp &= "講習会" & vbCrLf
                strTemp &= "簡単" & vbCrLf
                strTemp &= "初心者" & vbCrLf
                strTemp &= "見学" & vbCrLf
                strTemp &= "健康" & vbCrLf
                strTemp &= "社会人" & vbCrLf
            Case "建築・住宅"
                ' 建築・住宅 has 19 entries. 設計士 and 建築士 are separate and both kept.
                strTemp &= "別荘" & vbCrLf
                strTemp &= "設計士" & vbCrLf
                strTemp &= "建築士" & vbCrLf
                strTemp &= "工務店" & vbCrLf
                strTemp &= "リフォーム" & vbCrLf
                strTemp &= "改築" & vbCrLf
                strTemp &= "改装" & vbCrLf
                strTemp &= "増築" & vbCrLf
                strTemp &= "塗装" & vbCrLf
                strTemp &= "図面" & vbCrLf
                strTemp &= "デザイン" & vbCrLf
                strTemp &= "工事" & vbCrLf
                strTemp &= "見積もり" & vbCrLf
                strTemp &= "資料請求" & vbCrLf
                strTemp &= "展示会" & vbCrLf
                strTemp &= "賃貸" & vbCrLf
                strTemp &= "新築" & vbCrLf
                strTemp &= "購入" & vbCrLf
                strTemp &= "中古" & vbCrLf
            Case "職業"
                ' 職業 is the largest non-place genre, at 27 entries. Pasted as the second list
                ' against 10 first words in two-list mode, it yields 10 × 27 = 270 rows.
                strTemp &= "就職" & vbCrLf
                strTemp &= "転職" & vbCrLf
                strTemp &= "募集" & vbCrLf
                strTemp &= "急募" & vbCrLf
                strTemp &= "バイト" & vbCrLf
                strTemp &= "アルバイト" & vbCrLf
                strTemp &= "パート" & vbCrLf
                strTemp &= "求人" & vbCrLf
                strTemp &= "派遣" & vbCrLf
                strTemp &= "登録" & vbCrLf
                strTemp &= "人材派遣" & vbCrLf
                strTemp &= "給料" & vbCrLf
                strTemp &= "給与" & vbCrLf
                strTemp &= "年収" & vbCrLf
                strTemp &= "在宅" & vbCrLf
                strTemp &= "フリー" & vbCrLf
                strTemp &= "独立" & vbCrLf
                strTemp &= "起業" & vbCrLf
                strTemp &= "事務所" & vbCrLf
                strTemp &= "未経験" & vbCrLf
                strTemp &= "仕事内容" & vbCrLf
                strTemp &= "業務内容" & vbCrLf
                ' This entry is a suffix rather than a standalone word. Button1_Click still joins
                ' it with a space, so a row built from it reads "X になる" with a space between the
                ' two parts.
                strTemp &= "になる" & vbCrLf
                strTemp &= "新人" & vbCrLf
                strTemp &= "スキル" & vbCrLf
                strTemp &= "採用" & vbCrLf
                strTemp &= "残業" & vbCrLf
            Case "修理"
                ' The 10-entry 修理 block starts with the genre's own name as its first entry. The
                ' Case label and this entry are separate literals, so changing one does not change
                ' the other.
                strTemp &= "修理" & vbCrLf
                strTemp &= "リサイクル" & vbCrLf
                strTemp &= "回収" & vbCrLf
                strTemp &= "改造" & vbCrLf
                strTemp &= "処理" & vbCrLf
                strTemp &= "処分" & vbCrLf
                strTemp &= "廃棄" & vbCrLf
                ' 傷 and キズ on the next line are the same word in two scripts and are both kept,
                ' like おみやげ and お土産 in 食品.
                strTemp &= "傷" & vbCrLf
                strTemp &= "キズ" & vbCrLf
                strTemp &= "中古" & vbCrLf
            ' One flat list in which region headings, prefectures, subprefectures, districts,
            ' cities, wards, towns and villages all appear as ordinary entries. Names that occur
            ' under several parents, such as ward names like 中央区 or 北区, appear once per parent and
            ' are not deduplicated.
            Case "地名"
                ' First of 2472 entries in this block, far more than any other genre. Every &=
                ' copies the whole string so far, so the work grows roughly with the square of the
                ' entry count, and this is the Case where that becomes noticeable. Pasted as the
                ' second list against three first words, the block would make Button1_Click emit 3
                ' × 2472 = 7416 rows.
                strTemp &= "北海道" & vbCrLf
                ' Entries ending in 支庁 act as headings inside the 北海道 part, each followed by the
                ' cities, districts and towns listed after it. There are 14 such entries, from
                ' 石狩支庁 to 根室支庁.
                strTemp &= "石狩支庁" & vbCrLf
                strTemp &= "札幌市" & vbCrLf
                ' Ten ward entries follow 札幌市. They carry no city name, so this 中央区 is the same
                ' string as the 中央区 listed after さいたま市, 千葉市, 特別区, 大阪市, 神戸市 and 福岡市, seven times in
                ' all. A keyword built from it cannot tell them apart.
                strTemp &= "中央区" & vbCrLf
                ' 北区 occurs eight times in this block: here, and in the ward runs after さいたま市,
                ' 特別区, 名古屋市, 京都市, 大阪市, 堺市 and 神戸市.
                strTemp &= "北区" & vbCrLf
                strTemp &= "東区" & vbCrLf
                strTemp &= "白石区" & vbCrLf
                strTemp &= "豊平区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "厚別区" & vbCrLf
                strTemp &= "手稲区" & vbCrLf
                strTemp &= "清田区" & vbCrLf
                strTemp &= "江別市" & vbCrLf
                strTemp &= "千歳市" & vbCrLf
                strTemp &= "恵庭市" & vbCrLf
                strTemp &= "北広島市" & vbCrLf
                strTemp &= "石狩市" & vbCrLf
                ' Entries ending in 郡 usually sit directly before the towns and villages listed
                ' after them. The 郡 name and each town are separate lines, so combinations get one
                ' row for the 郡 and one for each town.
                strTemp &= "石狩郡" & vbCrLf
                strTemp &= "当別町" & vbCrLf
                strTemp &= "新篠津村" & vbCrLf
                strTemp &= "空知支庁" & vbCrLf
                strTemp &= "夕張市" & vbCrLf
                strTemp &= "岩見沢市" & vbCrLf
                strTemp &= "美唄市" & vbCrLf
                strTemp &= "芦別市" & vbCrLf
                strTemp &= "赤平市" & vbCrLf
                strTemp &= "三笠市" & vbCrLf
                strTemp &= "滝川市" & vbCrLf
                strTemp &= "砂川市" & vbCrLf
                strTemp &= "歌志内市" & vbCrLf
                strTemp &= "深川市" & vbCrLf
                ' 空知郡 appears again after the 上川支庁 entry. If the whole block is used as a list,
                ' the repeat gives duplicate rows, since Button1_Click does not deduplicate.
                strTemp &= "空知郡" & vbCrLf
                strTemp &= "南幌町" & vbCrLf
                strTemp &= "奈井江町" & vbCrLf
                strTemp &= "上砂川町" & vbCrLf
                strTemp &= "夕張郡" & vbCrLf
                strTemp &= "由仁町" & vbCrLf
                strTemp &= "長沼町" & vbCrLf
                strTemp &= "栗山町" & vbCrLf
                strTemp &= "樺戸郡" & vbCrLf
                strTemp &= "月形町" & vbCrLf
                strTemp &= "浦臼町" & vbCrLf
                strTemp &= "新十津川町" & vbCrLf
                strTemp &= "雨竜郡" & vbCrLf
                strTemp &= "妹背牛町" & vbCrLf
                strTemp &= "秩父別町" & vbCrLf
                strTemp &= "雨竜町" & vbCrLf
                strTemp &= "北竜町" & vbCrLf
                strTemp &= "沼田町" & vbCrLf
                strTemp &= "幌加内町" & vbCrLf
                strTemp &= "後志支庁" & vbCrLf
                strTemp &= "小樽市" & vbCrLf
                strTemp &= "島牧郡" & vbCrLf
                strTemp &= "島牧村" & vbCrLf
                strTemp &= "寿都郡" & vbCrLf
                strTemp &= "寿都町" & vbCrLf
                strTemp &= "黒松内町" & vbCrLf
                strTemp &= "磯谷郡" & vbCrLf
                strTemp &= "蘭越町" & vbCrLf
                ' 虻田郡 is listed here and again in the 胆振支庁 part, each time followed by different
                ' towns.
                strTemp &= "虻田郡" & vbCrLf
                strTemp &= "ニセコ町" & vbCrLf
                strTemp &= "真狩村" & vbCrLf
                strTemp &= "留寿都村" & vbCrLf
                strTemp &= "喜茂別町" & vbCrLf
                strTemp &= "京極町" & vbCrLf
                strTemp &= "倶知安町" & vbCrLf
                strTemp &= "岩内郡" & vbCrLf
                strTemp &= "共和町" & vbCrLf
                strTemp &= "岩内町" & vbCrLf
                strTemp &= "古宇郡" & vbCrLf
                ' 泊村 appears here and again after 国後郡 further down. The two entries are identical
                ' strings.
                strTemp &= "泊村" & vbCrLf
                strTemp &= "神恵内村" & vbCrLf
                strTemp &= "積丹郡" & vbCrLf
                strTemp &= "積丹町" & vbCrLf
                strTemp &= "古平郡" & vbCrLf
                strTemp &= "古平町" & vbCrLf
                strTemp &= "余市郡" & vbCrLf
                strTemp &= "仁木町" & vbCrLf
                strTemp &= "余市町" & vbCrLf
                strTemp &= "赤井川村" & vbCrLf
                strTemp &= "渡島支庁" & vbCrLf
                strTemp &= "函館市" & vbCrLf
                strTemp &= "北斗市" & vbCrLf
                strTemp &= "松前郡" & vbCrLf
                strTemp &= "松前町" & vbCrLf
                strTemp &= "福島町" & vbCrLf
                strTemp &= "上磯郡" & vbCrLf
                strTemp &= "知内町" & vbCrLf
                strTemp &= "木古内町" & vbCrLf
                strTemp &= "亀田郡" & vbCrLf
                strTemp &= "七飯町" & vbCrLf
                strTemp &= "茅部郡" & vbCrLf
                strTemp &= "鹿部町" & vbCrLf
                ' 森町 also appears in the 静岡県 part, as the same string.
                strTemp &= "森町" & vbCrLf
                strTemp &= "二海郡" & vbCrLf
                strTemp &= "八雲町" & vbCrLf
                strTemp &= "山越郡" & vbCrLf
                strTemp &= "長万部町" & vbCrLf
                strTemp &= "檜山支庁" & vbCrLf
                strTemp &= "檜山郡" & vbCrLf
                strTemp &= "江差町" & vbCrLf
                strTemp &= "上ノ国町" & vbCrLf
                strTemp &= "厚沢部町" & vbCrLf
                strTemp &= "爾志郡" & vbCrLf
                strTemp &= "乙部町" & vbCrLf
                strTemp &= "奥尻郡" & vbCrLf
                strTemp &= "奥尻町" & vbCrLf
                strTemp &= "瀬棚郡" & vbCrLf
                strTemp &= "今金町" & vbCrLf
                strTemp &= "久遠郡" & vbCrLf
                strTemp &= "せたな町" & vbCrLf
                strTemp &= "胆振支庁" & vbCrLf
                strTemp &= "室蘭市" & vbCrLf
                strTemp &= "苫小牧市" & vbCrLf
                strTemp &= "登別市" & vbCrLf
                ' 伊達市 is also listed in the 福島県 part, so the string occurs twice in the block.
                strTemp &= "伊達市" & vbCrLf
                strTemp &= "虻田郡" & vbCrLf
                strTemp &= "豊浦町" & vbCrLf
                strTemp &= "洞爺湖町" & vbCrLf
                strTemp &= "有珠郡" & vbCrLf
                strTemp &= "壮瞥町" & vbCrLf
                strTemp &= "白老郡" & vbCrLf
                strTemp &= "白老町" & vbCrLf
                ' 勇払郡 occurs again a few dozen entries later, after 南富良野町 and before 占冠村.
                strTemp &= "勇払郡" & vbCrLf
                strTemp &= "厚真町" & vbCrLf
                strTemp &= "安平町" & vbCrLf
                strTemp &= "むかわ町" & vbCrLf
                strTemp &= "日高支庁" & vbCrLf
                strTemp &= "沙流郡" & vbCrLf
                strTemp &= "日高町" & vbCrLf
                strTemp &= "平取町" & vbCrLf
                strTemp &= "新冠郡" & vbCrLf
                strTemp &= "新冠町" & vbCrLf
                strTemp &= "浦河郡" & vbCrLf
                strTemp &= "浦河町" & vbCrLf
                strTemp &= "様似郡" & vbCrLf
                strTemp &= "様似町" & vbCrLf
                strTemp &= "幌泉郡" & vbCrLf
                strTemp &= "えりも町" & vbCrLf
                ' 日高郡 here and 日高町 a few entries above both recur in the 和歌山県 part.
                strTemp &= "日高郡" & vbCrLf
                strTemp &= "新ひだか町" & vbCrLf
                ' After 富良野市, eight town entries from 鷹栖町 to 美瑛町 come before the first 郡 entry of
                ' this part, 上川郡. A 郡 entry therefore does not always come before the town entries
                ' next to it.
                strTemp &= "上川支庁" & vbCrLf
                strTemp &= "旭川市" & vbCrLf
                strTemp &= "士別市" & vbCrLf
                strTemp &= "名寄市" & vbCrLf
                strTemp &= "富良野市" & vbCrLf
                strTemp &= "鷹栖町" & vbCrLf
                strTemp &= "東神楽町" & vbCrLf
                strTemp &= "当麻町" & vbCrLf
                strTemp &= "比布町" & vbCrLf
                strTemp &= "愛別町" & vbCrLf
                strTemp &= "上川町" & vbCrLf
                strTemp &= "東川町" & vbCrLf
                strTemp &= "美瑛町" & vbCrLf
                ' 上川郡 reappears in the 十勝支庁 part, and 中川郡, a few entries below, also reappears
                ' there.
                strTemp &= "上川郡" & vbCrLf
                strTemp &= "和寒町" & vbCrLf
                strTemp &= "剣淵町" & vbCrLf
                strTemp &= "下川町" & vbCrLf
                strTemp &= "空知郡" & vbCrLf
                strTemp &= "上富良野町" & vbCrLf
                strTemp &= "中富良野町" & vbCrLf
                strTemp &= "南富良野町" & vbCrLf
                strTemp &= "勇払郡" & vbCrLf
                strTemp &= "占冠村" & vbCrLf
                strTemp &= "中川郡" & vbCrLf
                strTemp &= "美深町" & vbCrLf
                strTemp &= "音威子府村" & vbCrLf
                strTemp &= "中川町" & vbCrLf
                strTemp &= "留萌支庁" & vbCrLf
                strTemp &= "留萌市" & vbCrLf
                strTemp &= "増毛郡" & vbCrLf
                strTemp &= "増毛町" & vbCrLf
                strTemp &= "留萌郡" & vbCrLf
                strTemp &= "小平町" & vbCrLf
                strTemp &= "苫前郡" & vbCrLf
                strTemp &= "苫前町" & vbCrLf
                strTemp &= "羽幌町" & vbCrLf
                strTemp &= "初山別村" & vbCrLf
                ' 天塩郡 is listed twice in this 北海道 part: here, and after the 宗谷支庁 entries, before
                ' 豊富町.
                strTemp &= "天塩郡" & vbCrLf
                strTemp &= "遠別町" & vbCrLf
                strTemp &= "天塩町" & vbCrLf
                strTemp &= "幌延町" & vbCrLf
                strTemp &= "宗谷支庁" & vbCrLf
                strTemp &= "稚内市" & vbCrLf
                strTemp &= "宗谷郡" & vbCrLf
                strTemp &= "猿払村" & vbCrLf
                strTemp &= "枝幸郡" & vbCrLf
                strTemp &= "浜頓別町" & vbCrLf
                strTemp &= "中頓別町" & vbCrLf
                strTemp &= "枝幸町" & vbCrLf
                strTemp &= "天塩郡" & vbCrLf
                strTemp &= "豊富町" & vbCrLf
                strTemp &= "礼文郡" & vbCrLf
                strTemp &= "礼文町" & vbCrLf
                strTemp &= "利尻郡" & vbCrLf
                strTemp &= "利尻町" & vbCrLf
                strTemp &= "利尻富士町" & vbCrLf
                strTemp &= "網走支庁" & vbCrLf
                strTemp &= "北見市" & vbCrLf
                strTemp &= "網走市" & vbCrLf
                strTemp &= "紋別市" & vbCrLf
                strTemp &= "網走郡" & vbCrLf
                strTemp &= "美幌町" & vbCrLf
                strTemp &= "津別町" & vbCrLf
                strTemp &= "大空町" & vbCrLf
                strTemp &= "斜里郡" & vbCrLf
                strTemp &= "斜里町" & vbCrLf
                strTemp &= "清里町" & vbCrLf
                strTemp &= "小清水町" & vbCrLf
                strTemp &= "常呂郡" & vbCrLf
                strTemp &= "訓子府町" & vbCrLf
                strTemp &= "置戸町" & vbCrLf
                strTemp &= "佐呂間町" & vbCrLf
                strTemp &= "紋別郡" & vbCrLf
                strTemp &= "遠軽町" & vbCrLf
                strTemp &= "上湧別町" & vbCrLf
                strTemp &= "湧別町" & vbCrLf
                strTemp &= "滝上町" & vbCrLf
                strTemp &= "興部町" & vbCrLf
                strTemp &= "西興部村" & vbCrLf
                strTemp &= "雄武町" & vbCrLf
                strTemp &= "十勝支庁" & vbCrLf
                strTemp &= "帯広市" & vbCrLf
                strTemp &= "河東郡" & vbCrLf
                strTemp &= "音更町" & vbCrLf
                strTemp &= "士幌町" & vbCrLf
                strTemp &= "上士幌町" & vbCrLf
                strTemp &= "鹿追町" & vbCrLf
                strTemp &= "上川郡" & vbCrLf
                strTemp &= "新得町" & vbCrLf
                strTemp &= "清水町" & vbCrLf
                strTemp &= "河西郡" & vbCrLf
                strTemp &= "芽室町" & vbCrLf
                strTemp &= "中札内村" & vbCrLf
                strTemp &= "更別村" & vbCrLf
                strTemp &= "広尾郡" & vbCrLf
                strTemp &= "大樹町" & vbCrLf
                strTemp &= "広尾町" & vbCrLf
                strTemp &= "中川郡" & vbCrLf
                strTemp &= "幕別町" & vbCrLf
                ' 池田町 occurs four times in this block: here, and in the 長野県, 福井県 and 岐阜県 parts.
                strTemp &= "池田町" & vbCrLf
                strTemp &= "豊頃町" & vbCrLf
                strTemp &= "本別町" & vbCrLf
                strTemp &= "足寄郡" & vbCrLf
                strTemp &= "足寄町" & vbCrLf
                strTemp &= "陸別町" & vbCrLf
                strTemp &= "十勝郡" & vbCrLf
                strTemp &= "浦幌町" & vbCrLf
                strTemp &= "釧路支庁" & vbCrLf
                strTemp &= "釧路市" & vbCrLf
                strTemp &= "釧路郡" & vbCrLf
                strTemp &= "釧路町" & vbCrLf
                strTemp &= "厚岸郡" & vbCrLf
                strTemp &= "厚岸町" & vbCrLf
                strTemp &= "浜中町" & vbCrLf
                strTemp &= "川上郡" & vbCrLf
                strTemp &= "標茶町" & vbCrLf
                strTemp &= "弟子屈町" & vbCrLf
                strTemp &= "阿寒郡" & vbCrLf
                strTemp &= "鶴居村" & vbCrLf
                strTemp &= "白糠郡" & vbCrLf
                strTemp &= "白糠町" & vbCrLf
                ' 根室支庁 is the last 支庁 entry. The entries after 羅臼町, through 蘂取村, close the 北海道
                ' part before the first region heading.
                strTemp &= "根室支庁" & vbCrLf
                strTemp &= "根室市" & vbCrLf
                strTemp &= "野付郡" & vbCrLf
                strTemp &= "別海町" & vbCrLf
                strTemp &= "標津郡" & vbCrLf
                strTemp &= "中標津町" & vbCrLf
                strTemp &= "標津町" & vbCrLf
                strTemp &= "目梨郡" & vbCrLf
                strTemp &= "羅臼町" & vbCrLf
                strTemp &= "色丹郡" & vbCrLf
                strTemp &= "色丹村" & vbCrLf
                strTemp &= "国後郡" & vbCrLf
                strTemp &= "泊村" & vbCrLf
                strTemp &= "留夜別村" & vbCrLf
                strTemp &= "択捉郡" & vbCrLf
                strTemp &= "留別村" & vbCrLf
                strTemp &= "紗那郡" & vbCrLf
                strTemp &= "紗那村" & vbCrLf
                strTemp &= "蘂取郡" & vbCrLf
                strTemp &= "蘂取村" & vbCrLf
                ' First region heading. Headings such as this one, 関東地方, 中部地方, 近畿地方, 中国地方, 四国地方
                ' and 九州地方 are ordinary entries, so they turn up in generated keywords like any
                ' place name. The 北海道 part before this entry has no heading, and its 283 entries
                ' run from 北海道 to 蘂取村.
                strTemp &= "東北地方" & vbCrLf
                ' 青森県 part: 49 entries, counting the prefecture line, up to 新郷村.
                strTemp &= "青森県" & vbCrLf
                strTemp &= "青森市" & vbCrLf
                strTemp &= "弘前市" & vbCrLf
                strTemp &= "八戸市" & vbCrLf
                strTemp &= "黒石市" & vbCrLf
                strTemp &= "五所川原市" & vbCrLf
                strTemp &= "十和田市" & vbCrLf
                strTemp &= "三沢市" & vbCrLf
                strTemp &= "むつ市" & vbCrLf
                strTemp &= "つがる市" & vbCrLf
                strTemp &= "平川市" & vbCrLf
                strTemp &= "東津軽郡" & vbCrLf
                strTemp &= "平内町" & vbCrLf
                strTemp &= "今別町" & vbCrLf
                strTemp &= "蓬田村" & vbCrLf
                strTemp &= "外ヶ浜町" & vbCrLf
                strTemp &= "西津軽郡" & vbCrLf
                strTemp &= "鰺ヶ沢町" & vbCrLf
                strTemp &= "深浦町" & vbCrLf
                strTemp &= "中津軽郡" & vbCrLf
                strTemp &= "西目屋村" & vbCrLf
                strTemp &= "南津軽郡" & vbCrLf
                strTemp &= "藤崎町" & vbCrLf
                strTemp &= "大鰐町" & vbCrLf
                strTemp &= "田舎館村" & vbCrLf
                strTemp &= "北津軽郡" & vbCrLf
                strTemp &= "板柳町" & vbCrLf
                strTemp &= "鶴田町" & vbCrLf
                strTemp &= "中泊町" & vbCrLf
                strTemp &= "上北郡" & vbCrLf
                strTemp &= "野辺地町" & vbCrLf
                strTemp &= "七戸町" & vbCrLf
                strTemp &= "六戸町" & vbCrLf
                strTemp &= "横浜町" & vbCrLf
                strTemp &= "東北町" & vbCrLf
                strTemp &= "六ヶ所村" & vbCrLf
                strTemp &= "おいらせ町" & vbCrLf
                strTemp &= "下北郡" & vbCrLf
                strTemp &= "大間町" & vbCrLf
                strTemp &= "東通村" & vbCrLf
                strTemp &= "風間浦村" & vbCrLf
                strTemp &= "佐井村" & vbCrLf
                strTemp &= "三戸郡" & vbCrLf
                strTemp &= "三戸町" & vbCrLf
                strTemp &= "五戸町" & vbCrLf
                strTemp &= "田子町" & vbCrLf
                ' 南部町 appears three times in this block: here, and in the 山梨県 and 鳥取県 parts.
                strTemp &= "南部町" & vbCrLf
                strTemp &= "階上町" & vbCrLf
                strTemp &= "新郷村" & vbCrLf
                ' 岩手県 part: 47 entries. 金ケ崎町 below uses the full-size ケ, while names such as 鰺ヶ沢町
                ' above use the small ヶ. Strings are stored exactly as written, and no
                ' normalisation between the two forms takes place.
                strTemp &= "岩手県" & vbCrLf
                strTemp &= "盛岡市" & vbCrLf
                strTemp &= "宮古市" & vbCrLf
                strTemp &= "大船渡市" & vbCrLf
                strTemp &= "花巻市" & vbCrLf
                strTemp &= "北上市" & vbCrLf
                strTemp &= "久慈市" & vbCrLf
                strTemp &= "遠野市" & vbCrLf
                strTemp &= "一関市" & vbCrLf
                strTemp &= "陸前高田市" & vbCrLf
                strTemp &= "釜石市" & vbCrLf
                strTemp &= "二戸市" & vbCrLf
                strTemp &= "八幡平市" & vbCrLf
                strTemp &= "奥州市" & vbCrLf
                strTemp &= "岩手郡" & vbCrLf
                strTemp &= "雫石町" & vbCrLf
                strTemp &= "葛巻町" & vbCrLf
                strTemp &= "岩手町" & vbCrLf
                strTemp &= "滝沢村" & vbCrLf
                strTemp &= "紫波郡" & vbCrLf
                strTemp &= "紫波町" & vbCrLf
                strTemp &= "矢巾町" & vbCrLf
                strTemp &= "和賀郡" & vbCrLf
                strTemp &= "西和賀町" & vbCrLf
                strTemp &= "胆沢郡" & vbCrLf
                strTemp &= "金ケ崎町" & vbCrLf
                strTemp &= "西磐井郡" & vbCrLf
                strTemp &= "平泉町" & vbCrLf
                strTemp &= "東磐井郡" & vbCrLf
                strTemp &= "藤沢町" & vbCrLf
                strTemp &= "気仙郡" & vbCrLf
                strTemp &= "住田町" & vbCrLf
                strTemp &= "上閉伊郡" & vbCrLf
                strTemp &= "大槌町" & vbCrLf
                strTemp &= "下閉伊郡" & vbCrLf
                strTemp &= "山田町" & vbCrLf
                strTemp &= "岩泉町" & vbCrLf
                strTemp &= "田野畑村" & vbCrLf
                strTemp &= "普代村" & vbCrLf
                strTemp &= "川井村" & vbCrLf
                strTemp &= "九戸郡" & vbCrLf
                strTemp &= "軽米町" & vbCrLf
                strTemp &= "野田村" & vbCrLf
                strTemp &= "九戸村" & vbCrLf
                strTemp &= "洋野町" & vbCrLf
                strTemp &= "二戸郡" & vbCrLf
                strTemp &= "一戸町" & vbCrLf
                ' 宮城県 part: 52 entries, opening with 仙台市 and its five ward entries. 青葉区 and 泉区
                ' recur in the ward run for 横浜市.
                strTemp &= "宮城県" & vbCrLf
                strTemp &= "仙台市" & vbCrLf
                strTemp &= "青葉区" & vbCrLf
                strTemp &= "宮城野区" & vbCrLf
                strTemp &= "若林区" & vbCrLf
                strTemp &= "太白区" & vbCrLf
                strTemp &= "泉区" & vbCrLf
                strTemp &= "石巻市" & vbCrLf
                strTemp &= "塩竈市" & vbCrLf
                strTemp &= "気仙沼市" & vbCrLf
                strTemp &= "白石市" & vbCrLf
                strTemp &= "名取市" & vbCrLf
                strTemp &= "角田市" & vbCrLf
                strTemp &= "多賀城市" & vbCrLf
                strTemp &= "岩沼市" & vbCrLf
                strTemp &= "登米市" & vbCrLf
                strTemp &= "栗原市" & vbCrLf
                strTemp &= "東松島市" & vbCrLf
                strTemp &= "大崎市" & vbCrLf
                strTemp &= "刈田郡" & vbCrLf
                strTemp &= "蔵王町" & vbCrLf
                strTemp &= "七ヶ宿町" & vbCrLf
                strTemp &= "柴田郡" & vbCrLf
                strTemp &= "大河原町" & vbCrLf
                strTemp &= "村田町" & vbCrLf
                strTemp &= "柴田町" & vbCrLf
                ' 川崎町 is also listed in the 福岡県 part. 川崎市 and 川崎区 in 神奈川県 are different strings
                ' and do not collide with it.
                strTemp &= "川崎町" & vbCrLf
                strTemp &= "伊具郡" & vbCrLf
                strTemp &= "丸森町" & vbCrLf
                strTemp &= "亘理郡" & vbCrLf
                strTemp &= "亘理町" & vbCrLf
                strTemp &= "山元町" & vbCrLf
                strTemp &= "宮城郡" & vbCrLf
                strTemp &= "松島町" & vbCrLf
                strTemp &= "七ヶ浜町" & vbCrLf
                strTemp &= "利府町" & vbCrLf
                strTemp &= "黒川郡" & vbCrLf
                strTemp &= "大和町" & vbCrLf
                strTemp &= "大郷町" & vbCrLf
                strTemp &= "富谷町" & vbCrLf
                strTemp &= "大衡村" & vbCrLf
                strTemp &= "加美郡" & vbCrLf
                strTemp &= "色麻町" & vbCrLf
                strTemp &= "加美町" & vbCrLf
                strTemp &= "遠田郡" & vbCrLf
                strTemp &= "涌谷町" & vbCrLf
                ' 美里町 appears three times in this block, and 美郷町, which differs in its second
                ' character, another three times. All six are separate entries.
                strTemp &= "美里町" & vbCrLf
                strTemp &= "牡鹿郡" & vbCrLf
                strTemp &= "女川町" & vbCrLf
                strTemp &= "本吉郡" & vbCrLf
                strTemp &= "本吉町" & vbCrLf
                strTemp &= "南三陸町" & vbCrLf
                ' 秋田県 part: 32 entries.
                strTemp &= "秋田県" & vbCrLf
                strTemp &= "秋田市" & vbCrLf
                strTemp &= "能代市" & vbCrLf
                strTemp &= "横手市" & vbCrLf
                strTemp &= "大館市" & vbCrLf
                strTemp &= "男鹿市" & vbCrLf
                strTemp &= "湯沢市" & vbCrLf
                strTemp &= "鹿角市" & vbCrLf
                strTemp &= "由利本荘市" & vbCrLf
                strTemp &= "潟上市" & vbCrLf
                strTemp &= "大仙市" & vbCrLf
                strTemp &= "北秋田市" & vbCrLf
                strTemp &= "にかほ市" & vbCrLf
                strTemp &= "仙北市" & vbCrLf
                strTemp &= "鹿角郡" & vbCrLf
                strTemp &= "小坂町" & vbCrLf
                strTemp &= "北秋田郡" & vbCrLf
                strTemp &= "上小阿仁村" & vbCrLf
                strTemp &= "山本郡" & vbCrLf
                strTemp &= "藤里町" & vbCrLf
                strTemp &= "三種町" & vbCrLf
                strTemp &= "八峰町" & vbCrLf
                strTemp &= "南秋田郡" & vbCrLf
                strTemp &= "五城目町" & vbCrLf
                strTemp &= "八郎潟町" & vbCrLf
                strTemp &= "井川町" & vbCrLf
                strTemp &= "大潟村" & vbCrLf
                strTemp &= "仙北郡" & vbCrLf
                strTemp &= "美郷町" & vbCrLf
                strTemp &= "雄勝郡" & vbCrLf
                strTemp &= "羽後町" & vbCrLf
                strTemp &= "東成瀬村" & vbCrLf
                ' 山形県 part: 44 entries. 朝日町, 金山町, 川西町 and 小国町 in it also occur under other
                ' prefectures later in the block.
                strTemp &= "山形県" & vbCrLf
                strTemp &= "山形市" & vbCrLf
                strTemp &= "米沢市" & vbCrLf
                strTemp &= "鶴岡市" & vbCrLf
                strTemp &= "酒田市" & vbCrLf
                strTemp &= "新庄市" & vbCrLf
                strTemp &= "寒河江市" & vbCrLf
                strTemp &= "上山市" & vbCrLf
                strTemp &= "村山市" & vbCrLf
                strTemp &= "長井市" & vbCrLf
                strTemp &= "天童市" & vbCrLf
                strTemp &= "東根市" & vbCrLf
                strTemp &= "尾花沢市" & vbCrLf
                strTemp &= "南陽市" & vbCrLf
                strTemp &= "東村山郡" & vbCrLf
                strTemp &= "山辺町" & vbCrLf
                strTemp &= "中山町" & vbCrLf
                strTemp &= "西村山郡" & vbCrLf
                strTemp &= "河北町" & vbCrLf
                strTemp &= "西川町" & vbCrLf
                strTemp &= "朝日町" & vbCrLf
                strTemp &= "大江町" & vbCrLf
                strTemp &= "北村山郡" & vbCrLf
                strTemp &= "大石田町" & vbCrLf
                strTemp &= "最上郡" & vbCrLf
                strTemp &= "金山町" & vbCrLf
                strTemp &= "最上町" & vbCrLf
                strTemp &= "舟形町" & vbCrLf
                strTemp &= "真室川町" & vbCrLf
                strTemp &= "大蔵村" & vbCrLf
                strTemp &= "鮭川村" & vbCrLf
                strTemp &= "戸沢村" & vbCrLf
                strTemp &= "東置賜郡" & vbCrLf
                strTemp &= "高畠町" & vbCrLf
                strTemp &= "川西町" & vbCrLf
                strTemp &= "西置賜郡" & vbCrLf
                strTemp &= "小国町" & vbCrLf
                strTemp &= "白鷹町" & vbCrLf
                strTemp &= "飯豊町" & vbCrLf
                strTemp &= "東田川郡" & vbCrLf
                strTemp &= "三川町" & vbCrLf
                strTemp &= "庄内町" & vbCrLf
                strTemp &= "飽海郡" & vbCrLf
                strTemp &= "遊佐町" & vbCrLf
                ' 福島県 part: 74 entries, ending at 飯舘村 just before 関東地方. 昭和村 in this part reappears
                ' in 群馬県.
                strTemp &= "福島県" & vbCrLf
                strTemp &= "福島市" & vbCrLf
                strTemp &= "会津若松市" & vbCrLf
                strTemp &= "郡山市" & vbCrLf
                strTemp &= "いわき市" & vbCrLf
                strTemp &= "白河市" & vbCrLf
                strTemp &= "須賀川市" & vbCrLf
                strTemp &= "喜多方市" & vbCrLf
                strTemp &= "相馬市" & vbCrLf
                strTemp &= "二本松市" & vbCrLf
                strTemp &= "田村市" & vbCrLf
                strTemp &= "南相馬市" & vbCrLf
                strTemp &= "伊達市" & vbCrLf
                strTemp &= "本宮市" & vbCrLf
                strTemp &= "伊達郡" & vbCrLf
                strTemp &= "桑折町" & vbCrLf
                strTemp &= "国見町" & vbCrLf
                strTemp &= "川俣町" & vbCrLf
                strTemp &= "飯野町" & vbCrLf
                strTemp &= "安達郡" & vbCrLf
                strTemp &= "大玉村" & vbCrLf
                strTemp &= "岩瀬郡" & vbCrLf
                strTemp &= "鏡石町" & vbCrLf
                strTemp &= "天栄村" & vbCrLf
                strTemp &= "南会津郡" & vbCrLf
                strTemp &= "下郷町" & vbCrLf
                strTemp &= "檜枝岐村" & vbCrLf
                strTemp &= "只見町" & vbCrLf
                strTemp &= "南会津町" & vbCrLf
                strTemp &= "耶麻郡" & vbCrLf
                strTemp &= "北塩原村" & vbCrLf
                strTemp &= "西会津町" & vbCrLf
                strTemp &= "磐梯町" & vbCrLf
                strTemp &= "猪苗代町" & vbCrLf
                strTemp &= "河沼郡" & vbCrLf
                strTemp &= "会津坂下町" & vbCrLf
                strTemp &= "湯川村" & vbCrLf
                strTemp &= "柳津町" & vbCrLf
                strTemp &= "大沼郡" & vbCrLf
                strTemp &= "三島町" & vbCrLf
                strTemp &= "金山町" & vbCrLf
                strTemp &= "昭和村" & vbCrLf
                strTemp &= "会津美里町" & vbCrLf
                strTemp &= "西白河郡" & vbCrLf
                strTemp &= "西郷村" & vbCrLf
                strTemp &= "泉崎村" & vbCrLf
                strTemp &= "中島村" & vbCrLf
                strTemp &= "矢吹町" & vbCrLf
                strTemp &= "東白川郡" & vbCrLf
                strTemp &= "棚倉町" & vbCrLf
                strTemp &= "矢祭町" & vbCrLf
                strTemp &= "塙町" & vbCrLf
                strTemp &= "鮫川村" & vbCrLf
                strTemp &= "石川郡" & vbCrLf
                strTemp &= "石川町" & vbCrLf
                strTemp &= "玉川村" & vbCrLf
                strTemp &= "平田村" & vbCrLf
                strTemp &= "浅川町" & vbCrLf
                strTemp &= "古殿町" & vbCrLf
                strTemp &= "田村郡" & vbCrLf
                strTemp &= "三春町" & vbCrLf
                strTemp &= "小野町" & vbCrLf
                strTemp &= "双葉郡" & vbCrLf
                strTemp &= "広野町" & vbCrLf
                strTemp &= "楢葉町" & vbCrLf
                strTemp &= "富岡町" & vbCrLf
                strTemp &= "川内村" & vbCrLf
                strTemp &= "大熊町" & vbCrLf
                strTemp &= "双葉町" & vbCrLf
                strTemp &= "浪江町" & vbCrLf
                strTemp &= "葛尾村" & vbCrLf
                strTemp &= "相馬郡" & vbCrLf
                strTemp &= "新地町" & vbCrLf
                strTemp &= "飯舘村" & vbCrLf
                ' Second region heading. The entries after it, through 藤野町, run until the 中部地方
                ' heading.
                strTemp &= "関東地方" & vbCrLf
                ' 茨城県 part: 52 entries. 河内町 in it is also listed in 栃木県.
                strTemp &= "茨城県" & vbCrLf
                strTemp &= "水戸市" & vbCrLf
                strTemp &= "日立市" & vbCrLf
                strTemp &= "土浦市" & vbCrLf
                strTemp &= "古河市" & vbCrLf
                strTemp &= "石岡市" & vbCrLf
                strTemp &= "結城市" & vbCrLf
                strTemp &= "龍ケ崎市" & vbCrLf
                strTemp &= "下妻市" & vbCrLf
                strTemp &= "常総市" & vbCrLf
                strTemp &= "常陸太田市" & vbCrLf
                strTemp &= "高萩市" & vbCrLf
                strTemp &= "北茨城市" & vbCrLf
                strTemp &= "笠間市" & vbCrLf
                strTemp &= "取手市" & vbCrLf
                strTemp &= "牛久市" & vbCrLf
                strTemp &= "つくば市" & vbCrLf
                strTemp &= "ひたちなか市" & vbCrLf
                strTemp &= "鹿嶋市" & vbCrLf
                strTemp &= "潮来市" & vbCrLf
                strTemp &= "守谷市" & vbCrLf
                strTemp &= "常陸大宮市" & vbCrLf
                strTemp &= "那珂市" & vbCrLf
                strTemp &= "筑西市" & vbCrLf
                strTemp &= "坂東市" & vbCrLf
                strTemp &= "稲敷市" & vbCrLf
                strTemp &= "かすみがうら市" & vbCrLf
                strTemp &= "桜川市" & vbCrLf
                strTemp &= "神栖市" & vbCrLf
                strTemp &= "行方市" & vbCrLf
                strTemp &= "鉾田市" & vbCrLf
                strTemp &= "つくばみらい市" & vbCrLf
                strTemp &= "小美玉市" & vbCrLf
                strTemp &= "東茨城郡" & vbCrLf
                strTemp &= "茨城町" & vbCrLf
                strTemp &= "大洗町" & vbCrLf
                strTemp &= "城里町" & vbCrLf
                strTemp &= "那珂郡" & vbCrLf
                strTemp &= "東海村" & vbCrLf
                strTemp &= "久慈郡" & vbCrLf
                strTemp &= "大子町" & vbCrLf
                strTemp &= "稲敷郡" & vbCrLf
                strTemp &= "美浦村" & vbCrLf
                strTemp &= "阿見町" & vbCrLf
                strTemp &= "河内町" & vbCrLf
                strTemp &= "結城郡" & vbCrLf
                strTemp &= "八千代町" & vbCrLf
                strTemp &= "猿島郡" & vbCrLf
                strTemp &= "五霞町" & vbCrLf
                strTemp &= "境町" & vbCrLf
                strTemp &= "北相馬郡" & vbCrLf
                strTemp &= "利根町" & vbCrLf
                ' 栃木県 part: 40 entries. 那珂川町 in it reappears in 福岡県, and 二宮町 in 神奈川県.
                strTemp &= "栃木県" & vbCrLf
                strTemp &= "宇都宮市" & vbCrLf
                strTemp &= "足利市" & vbCrLf
                strTemp &= "栃木市" & vbCrLf
                strTemp &= "佐野市" & vbCrLf
                strTemp &= "鹿沼市" & vbCrLf
                strTemp &= "日光市" & vbCrLf
                strTemp &= "小山市" & vbCrLf
                strTemp &= "真岡市" & vbCrLf
                strTemp &= "大田原市" & vbCrLf
                strTemp &= "矢板市" & vbCrLf
                strTemp &= "那須塩原市" & vbCrLf
                strTemp &= "さくら市" & vbCrLf
                strTemp &= "那須烏山市" & vbCrLf
                strTemp &= "下野市" & vbCrLf
                strTemp &= "河内郡" & vbCrLf
                strTemp &= "上三川町" & vbCrLf
                strTemp &= "上河内町" & vbCrLf
                strTemp &= "河内町" & vbCrLf
                strTemp &= "上都賀郡" & vbCrLf
                strTemp &= "西方町" & vbCrLf
                strTemp &= "芳賀郡" & vbCrLf
                strTemp &= "二宮町" & vbCrLf
                strTemp &= "益子町" & vbCrLf
                strTemp &= "茂木町" & vbCrLf
                strTemp &= "市貝町" & vbCrLf
                strTemp &= "芳賀町" & vbCrLf
                strTemp &= "下都賀郡" & vbCrLf
                strTemp &= "壬生町" & vbCrLf
                strTemp &= "野木町" & vbCrLf
                strTemp &= "大平町" & vbCrLf
                strTemp &= "藤岡町" & vbCrLf
                strTemp &= "岩舟町" & vbCrLf
                strTemp &= "都賀町" & vbCrLf
                strTemp &= "塩谷郡" & vbCrLf
                strTemp &= "塩谷町" & vbCrLf
                strTemp &= "高根沢町" & vbCrLf
                strTemp &= "那須郡" & vbCrLf
                strTemp &= "那須町" & vbCrLf
                strTemp &= "那珂川町" & vbCrLf
                ' 群馬県 part: 47 entries. 南牧村 and 高山村 in it are listed again in 長野県.
                strTemp &= "群馬県" & vbCrLf
                strTemp &= "前橋市" & vbCrLf
                strTemp &= "高崎市" & vbCrLf
                strTemp &= "桐生市" & vbCrLf
                strTemp &= "伊勢崎市" & vbCrLf
                strTemp &= "太田市" & vbCrLf
                strTemp &= "沼田市" & vbCrLf
                strTemp &= "館林市" & vbCrLf
                strTemp &= "渋川市" & vbCrLf
                strTemp &= "藤岡市" & vbCrLf
                strTemp &= "富岡市" & vbCrLf
                strTemp &= "安中市" & vbCrLf
                strTemp &= "みどり市" & vbCrLf
                strTemp &= "勢多郡" & vbCrLf
                strTemp &= "富士見村" & vbCrLf
                strTemp &= "北群馬郡" & vbCrLf
                strTemp &= "榛東村" & vbCrLf
                strTemp &= "吉岡町" & vbCrLf
                strTemp &= "多野郡" & vbCrLf
                strTemp &= "吉井町" & vbCrLf
                strTemp &= "上野村" & vbCrLf
                strTemp &= "神流町" & vbCrLf
                strTemp &= "甘楽郡" & vbCrLf
                strTemp &= "下仁田町" & vbCrLf
                strTemp &= "南牧村" & vbCrLf
                strTemp &= "甘楽町" & vbCrLf
                strTemp &= "吾妻郡" & vbCrLf
                strTemp &= "中之条町" & vbCrLf
                strTemp &= "長野原町" & vbCrLf
                strTemp &= "嬬恋村" & vbCrLf
                strTemp &= "草津町" & vbCrLf
                strTemp &= "六合村" & vbCrLf
                strTemp &= "高山村" & vbCrLf
                strTemp &= "東吾妻町" & vbCrLf
                strTemp &= "利根郡" & vbCrLf
                strTemp &= "片品村" & vbCrLf
                strTemp &= "川場村" & vbCrLf
                strTemp &= "昭和村" & vbCrLf
                strTemp &= "みなかみ町" & vbCrLf
                strTemp &= "佐波郡" & vbCrLf
                strTemp &= "玉村町" & vbCrLf
                strTemp &= "邑楽郡" & vbCrLf
                strTemp &= "板倉町" & vbCrLf
                strTemp &= "明和町" & vbCrLf
                strTemp &= "千代田町" & vbCrLf
                strTemp &= "大泉町" & vbCrLf
                strTemp &= "邑楽町" & vbCrLf
                ' 埼玉県 part: 91 entries. The ten ward entries after さいたま市 repeat common names such
                ' as 西区, 北区, 中央区, 南区 and 緑区.
                strTemp &= "埼玉県" & vbCrLf
                strTemp &= "さいたま市" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "大宮区" & vbCrLf
                strTemp &= "見沼区" & vbCrLf
                strTemp &= "中央区" & vbCrLf
                strTemp &= "桜区" & vbCrLf
                strTemp &= "浦和区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "緑区" & vbCrLf
                strTemp &= "岩槻区" & vbCrLf
                strTemp &= "川越市" & vbCrLf
                strTemp &= "熊谷市" & vbCrLf
                strTemp &= "川口市" & vbCrLf
                strTemp &= "行田市" & vbCrLf
                strTemp &= "秩父市" & vbCrLf
                strTemp &= "所沢市" & vbCrLf
                strTemp &= "飯能市" & vbCrLf
                strTemp &= "加須市" & vbCrLf
                strTemp &= "本庄市" & vbCrLf
                strTemp &= "東松山市" & vbCrLf
                strTemp &= "春日部市" & vbCrLf
                strTemp &= "狭山市" & vbCrLf
                strTemp &= "羽生市" & vbCrLf
                strTemp &= "鴻巣市" & vbCrLf
                strTemp &= "深谷市" & vbCrLf
                strTemp &= "上尾市" & vbCrLf
                strTemp &= "草加市" & vbCrLf
                strTemp &= "越谷市" & vbCrLf
                strTemp &= "蕨市" & vbCrLf
                strTemp &= "戸田市" & vbCrLf
                strTemp &= "入間市" & vbCrLf
                strTemp &= "鳩ヶ谷市" & vbCrLf
                strTemp &= "朝霞市" & vbCrLf
                strTemp &= "志木市" & vbCrLf
                strTemp &= "和光市" & vbCrLf
                strTemp &= "新座市" & vbCrLf
                strTemp &= "桶川市" & vbCrLf
                strTemp &= "久喜市" & vbCrLf
                strTemp &= "北本市" & vbCrLf
                strTemp &= "八潮市" & vbCrLf
                strTemp &= "富士見市" & vbCrLf
                strTemp &= "三郷市" & vbCrLf
                strTemp &= "蓮田市" & vbCrLf
                strTemp &= "坂戸市" & vbCrLf
                strTemp &= "幸手市" & vbCrLf
                strTemp &= "鶴ヶ島市" & vbCrLf
                strTemp &= "日高市" & vbCrLf
                strTemp &= "吉川市" & vbCrLf
                strTemp &= "ふじみ野市" & vbCrLf
                strTemp &= "北足立郡" & vbCrLf
                strTemp &= "伊奈町" & vbCrLf
                strTemp &= "入間郡" & vbCrLf
                strTemp &= "三芳町" & vbCrLf
                strTemp &= "毛呂山町" & vbCrLf
                strTemp &= "越生町" & vbCrLf
                strTemp &= "比企郡" & vbCrLf
                strTemp &= "滑川町" & vbCrLf
                strTemp &= "嵐山町" & vbCrLf
                strTemp &= "小川町" & vbCrLf
                strTemp &= "川島町" & vbCrLf
                strTemp &= "吉見町" & vbCrLf
                strTemp &= "鳩山町" & vbCrLf
                strTemp &= "ときがわ町" & vbCrLf
                strTemp &= "秩父郡" & vbCrLf
                strTemp &= "横瀬町" & vbCrLf
                strTemp &= "皆野町" & vbCrLf
                strTemp &= "長瀞町" & vbCrLf
                strTemp &= "小鹿野町" & vbCrLf
                strTemp &= "東秩父村" & vbCrLf
                strTemp &= "児玉郡" & vbCrLf
                strTemp &= "美里町" & vbCrLf
                strTemp &= "神川町" & vbCrLf
                strTemp &= "上里町" & vbCrLf
                strTemp &= "大里郡" & vbCrLf
                strTemp &= "江南町" & vbCrLf
                strTemp &= "寄居町" & vbCrLf
                strTemp &= "北埼玉郡" & vbCrLf
                strTemp &= "騎西町" & vbCrLf
                strTemp &= "北川辺町" & vbCrLf
                strTemp &= "大利根町" & vbCrLf
                strTemp &= "南埼玉郡" & vbCrLf
                strTemp &= "宮代町" & vbCrLf
                strTemp &= "白岡町" & vbCrLf
                strTemp &= "菖蒲町" & vbCrLf
                strTemp &= "北葛飾郡" & vbCrLf
                strTemp &= "栗橋町" & vbCrLf
                strTemp &= "鷲宮町" & vbCrLf
                strTemp &= "杉戸町" & vbCrLf
                strTemp &= "松伏町" & vbCrLf
                ' 千葉県 part: 69 entries. Its six ward entries after 千葉市 include 中央区 and 緑区 once
                ' more.
                strTemp &= "千葉県" & vbCrLf
                strTemp &= "千葉市" & vbCrLf
                strTemp &= "中央区" & vbCrLf
                strTemp &= "花見川区" & vbCrLf
                strTemp &= "稲毛区" & vbCrLf
                strTemp &= "若葉区" & vbCrLf
                strTemp &= "緑区" & vbCrLf
                strTemp &= "美浜区" & vbCrLf
                strTemp &= "銚子市" & vbCrLf
                strTemp &= "市川市" & vbCrLf
                strTemp &= "船橋市" & vbCrLf
                strTemp &= "館山市" & vbCrLf
                strTemp &= "木更津市" & vbCrLf
                strTemp &= "松戸市" & vbCrLf
                strTemp &= "野田市" & vbCrLf
                strTemp &= "茂原市" & vbCrLf
                strTemp &= "成田市" & vbCrLf
                strTemp &= "佐倉市" & vbCrLf
                strTemp &= "東金市" & vbCrLf
                strTemp &= "旭市" & vbCrLf
                strTemp &= "習志野市" & vbCrLf
                strTemp &= "柏市" & vbCrLf
                strTemp &= "勝浦市" & vbCrLf
                strTemp &= "市原市" & vbCrLf
                strTemp &= "流山市" & vbCrLf
                strTemp &= "八千代市" & vbCrLf
                strTemp &= "我孫子市" & vbCrLf
                strTemp &= "鴨川市" & vbCrLf
                strTemp &= "鎌ケ谷市" & vbCrLf
                strTemp &= "君津市" & vbCrLf
                strTemp &= "富津市" & vbCrLf
                strTemp &= "浦安市" & vbCrLf
                strTemp &= "四街道市" & vbCrLf
                strTemp &= "袖ケ浦市" & vbCrLf
                strTemp &= "八街市" & vbCrLf
                strTemp &= "印西市" & vbCrLf
                strTemp &= "白井市" & vbCrLf
                strTemp &= "富里市" & vbCrLf
                strTemp &= "南房総市" & vbCrLf
                strTemp &= "匝瑳市" & vbCrLf
                strTemp &= "香取市" & vbCrLf
                strTemp &= "山武市" & vbCrLf
                strTemp &= "いすみ市" & vbCrLf
                strTemp &= "印旛郡" & vbCrLf
                strTemp &= "酒々井町" & vbCrLf
                strTemp &= "印旛村" & vbCrLf
                strTemp &= "本埜村" & vbCrLf
                strTemp &= "栄町" & vbCrLf
                strTemp &= "香取郡" & vbCrLf
                strTemp &= "神崎町" & vbCrLf
                strTemp &= "多古町" & vbCrLf
                strTemp &= "東庄町" & vbCrLf
                strTemp &= "山武郡" & vbCrLf
                strTemp &= "大網白里町" & vbCrLf
                strTemp &= "九十九里町" & vbCrLf
                strTemp &= "芝山町" & vbCrLf
                strTemp &= "横芝光町" & vbCrLf
                strTemp &= "長生郡" & vbCrLf
                strTemp &= "一宮町" & vbCrLf
                strTemp &= "睦沢町" & vbCrLf
                strTemp &= "長生村" & vbCrLf
                strTemp &= "白子町" & vbCrLf
                strTemp &= "長柄町" & vbCrLf
                strTemp &= "長南町" & vbCrLf
                strTemp &= "夷隅郡" & vbCrLf
                strTemp &= "大多喜町" & vbCrLf
                strTemp &= "御宿町" & vbCrLf
                strTemp &= "安房郡" & vbCrLf
                strTemp &= "鋸南町" & vbCrLf
                ' 東京都 part: 65 entries. 特別区 on the next line is itself a list entry and is
                ' followed by 23 ward entries.
                strTemp &= "東京都" & vbCrLf
                strTemp &= "特別区" & vbCrLf
                strTemp &= "千代田区" & vbCrLf
                strTemp &= "中央区" & vbCrLf
                strTemp &= "港区" & vbCrLf
                strTemp &= "新宿区" & vbCrLf
                strTemp &= "文京区" & vbCrLf
                strTemp &= "台東区" & vbCrLf
                strTemp &= "墨田区" & vbCrLf
                strTemp &= "江東区" & vbCrLf
                strTemp &= "品川区" & vbCrLf
                strTemp &= "目黒区" & vbCrLf
                strTemp &= "大田区" & vbCrLf
                strTemp &= "世田谷区" & vbCrLf
                strTemp &= "渋谷区" & vbCrLf
                strTemp &= "中野区" & vbCrLf
                strTemp &= "杉並区" & vbCrLf
                strTemp &= "豊島区" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "荒川区" & vbCrLf
                strTemp &= "板橋区" & vbCrLf
                strTemp &= "練馬区" & vbCrLf
                strTemp &= "足立区" & vbCrLf
                strTemp &= "葛飾区" & vbCrLf
                strTemp &= "江戸川区" & vbCrLf
                ' Cities follow the ward run. 府中市 is also listed in 広島県, and 小平市 below is a
                ' different string from 小平町 in 北海道.
                strTemp &= "八王子市" & vbCrLf
                strTemp &= "立川市" & vbCrLf
                strTemp &= "武蔵野市" & vbCrLf
                strTemp &= "三鷹市" & vbCrLf
                strTemp &= "青梅市" & vbCrLf
                strTemp &= "府中市" & vbCrLf
                strTemp &= "昭島市" & vbCrLf
                strTemp &= "調布市" & vbCrLf
                strTemp &= "町田市" & vbCrLf
                strTemp &= "小金井市" & vbCrLf
                strTemp &= "小平市" & vbCrLf
                strTemp &= "日野市" & vbCrLf
                strTemp &= "東村山市" & vbCrLf
                strTemp &= "国分寺市" & vbCrLf
                strTemp &= "国立市" & vbCrLf
                strTemp &= "福生市" & vbCrLf
                strTemp &= "狛江市" & vbCrLf
                strTemp &= "東大和市" & vbCrLf
                strTemp &= "清瀬市" & vbCrLf
                strTemp &= "東久留米市" & vbCrLf
                strTemp &= "武蔵村山市" & vbCrLf
                strTemp &= "多摩市" & vbCrLf
                strTemp &= "稲城市" & vbCrLf
                strTemp &= "羽村市" & vbCrLf
                strTemp &= "あきる野市" & vbCrLf
                strTemp &= "西東京市" & vbCrLf
                strTemp &= "西多摩郡" & vbCrLf
                strTemp &= "瑞穂町" & vbCrLf
                strTemp &= "日の出町" & vbCrLf
                strTemp &= "檜原村" & vbCrLf
                strTemp &= "奥多摩町" & vbCrLf
                ' Nine entries, 大島町 through 小笠原村, follow the 西多摩郡 towns without a 郡 entry of their
                ' own, unlike most runs of towns in this block.
                strTemp &= "大島町" & vbCrLf
                strTemp &= "利島村" & vbCrLf
                strTemp &= "新島村" & vbCrLf
                strTemp &= "神津島村" & vbCrLf
                strTemp &= "三宅村" & vbCrLf
                strTemp &= "御蔵島村" & vbCrLf
                strTemp &= "八丈町" & vbCrLf
                strTemp &= "青ヶ島村" & vbCrLf
                strTemp &= "小笠原村" & vbCrLf
                ' 神奈川県 part: 68 entries, with 18 ward entries after 横浜市 and 7 after 川崎市. 鶴見区 and
                ' 旭区 recur in the 大阪市 ward run.
                strTemp &= "神奈川県" & vbCrLf
                strTemp &= "横浜市" & vbCrLf
                strTemp &= "鶴見区" & vbCrLf
                strTemp &= "神奈川区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "中区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "保土ヶ谷区" & vbCrLf
                strTemp &= "磯子区" & vbCrLf
                strTemp &= "金沢区" & vbCrLf
                strTemp &= "港北区" & vbCrLf
                strTemp &= "戸塚区" & vbCrLf
                strTemp &= "港南区" & vbCrLf
                strTemp &= "旭区" & vbCrLf
                strTemp &= "緑区" & vbCrLf
                strTemp &= "瀬谷区" & vbCrLf
                strTemp &= "栄区" & vbCrLf
                strTemp &= "泉区" & vbCrLf
                strTemp &= "青葉区" & vbCrLf
                strTemp &= "都筑区" & vbCrLf
                strTemp &= "川崎市" & vbCrLf
                strTemp &= "川崎区" & vbCrLf
                strTemp &= "幸区" & vbCrLf
                strTemp &= "中原区" & vbCrLf
                strTemp &= "高津区" & vbCrLf
                strTemp &= "多摩区" & vbCrLf
                strTemp &= "宮前区" & vbCrLf
                strTemp &= "麻生区" & vbCrLf
                strTemp &= "横須賀市" & vbCrLf
                strTemp &= "平塚市" & vbCrLf
                strTemp &= "鎌倉市" & vbCrLf
                strTemp &= "藤沢市" & vbCrLf
                strTemp &= "小田原市" & vbCrLf
                strTemp &= "茅ヶ崎市" & vbCrLf
                strTemp &= "逗子市" & vbCrLf
                strTemp &= "相模原市" & vbCrLf
                strTemp &= "三浦市" & vbCrLf
                strTemp &= "秦野市" & vbCrLf
                strTemp &= "厚木市" & vbCrLf
                strTemp &= "大和市" & vbCrLf
                strTemp &= "伊勢原市" & vbCrLf
                strTemp &= "海老名市" & vbCrLf
                strTemp &= "座間市" & vbCrLf
                strTemp &= "南足柄市" & vbCrLf
                strTemp &= "綾瀬市" & vbCrLf
                strTemp &= "三浦郡" & vbCrLf
                strTemp &= "葉山町" & vbCrLf
                strTemp &= "高座郡" & vbCrLf
                strTemp &= "寒川町" & vbCrLf
                strTemp &= "中郡" & vbCrLf
                strTemp &= "大磯町" & vbCrLf
                strTemp &= "二宮町" & vbCrLf
                strTemp &= "足柄上郡" & vbCrLf
                strTemp &= "中井町" & vbCrLf
                strTemp &= "大井町" & vbCrLf
                strTemp &= "松田町" & vbCrLf
                ' 山北町 appears again in the 新潟県 part.
                strTemp &= "山北町" & vbCrLf
                strTemp &= "開成町" & vbCrLf
                strTemp &= "足柄下郡" & vbCrLf
                strTemp &= "箱根町" & vbCrLf
                strTemp &= "真鶴町" & vbCrLf
                strTemp &= "湯河原町" & vbCrLf
                strTemp &= "愛甲郡" & vbCrLf
                strTemp &= "愛川町" & vbCrLf
                strTemp &= "清川村" & vbCrLf
                strTemp &= "津久井郡" & vbCrLf
                strTemp &= "城山町" & vbCrLf
                strTemp &= "藤野町" & vbCrLf
                ' 中部地方 is followed directly by a second heading, 甲信越地区. 北陸地区 and 東海地区 appear later
                ' as further headings inside the same region, and all of them are ordinary
                ' entries.
                strTemp &= "中部地方" & vbCrLf
                strTemp &= "甲信越地区" & vbCrLf
                ' 新潟県 part: 46 entries.
                strTemp &= "新潟県" & vbCrLf
                strTemp &= "新潟市" & vbCrLf
                strTemp &= "長岡市" & vbCrLf
                strTemp &= "三条市" & vbCrLf
                strTemp &= "柏崎市" & vbCrLf
                strTemp &= "新発田市" & vbCrLf
                strTemp &= "小千谷市" & vbCrLf
                strTemp &= "加茂市" & vbCrLf
                strTemp &= "十日町市" & vbCrLf
                strTemp &= "見附市" & vbCrLf
                strTemp &= "村上市" & vbCrLf
                strTemp &= "燕市" & vbCrLf
                strTemp &= "糸魚川市" & vbCrLf
                strTemp &= "妙高市" & vbCrLf
                strTemp &= "五泉市" & vbCrLf
                strTemp &= "上越市" & vbCrLf
                strTemp &= "阿賀野市" & vbCrLf
                strTemp &= "佐渡市" & vbCrLf
                strTemp &= "魚沼市" & vbCrLf
                strTemp &= "南魚沼市" & vbCrLf
                strTemp &= "胎内市" & vbCrLf
                strTemp &= "北蒲原郡" & vbCrLf
                strTemp &= "聖籠町" & vbCrLf
                strTemp &= "西蒲原郡" & vbCrLf
                strTemp &= "弥彦村" & vbCrLf
                strTemp &= "南蒲原郡" & vbCrLf
                strTemp &= "田上町" & vbCrLf
                strTemp &= "東蒲原郡" & vbCrLf
                strTemp &= "阿賀町" & vbCrLf
                strTemp &= "三島郡" & vbCrLf
                strTemp &= "出雲崎町" & vbCrLf
                strTemp &= "北魚沼郡" & vbCrLf
                strTemp &= "川口町" & vbCrLf
                strTemp &= "南魚沼郡" & vbCrLf
                strTemp &= "湯沢町" & vbCrLf
                strTemp &= "中魚沼郡" & vbCrLf
                strTemp &= "津南町" & vbCrLf
                strTemp &= "刈羽郡" & vbCrLf
                strTemp &= "刈羽村" & vbCrLf
                strTemp &= "岩船郡" & vbCrLf
                strTemp &= "関川村" & vbCrLf
                strTemp &= "荒川町" & vbCrLf
                strTemp &= "神林村" & vbCrLf
                strTemp &= "朝日村" & vbCrLf
                strTemp &= "山北町" & vbCrLf
                strTemp &= "粟島浦村" & vbCrLf
                ' 山梨県 part: 34 entries.
                strTemp &= "山梨県" & vbCrLf
                strTemp &= "甲府市" & vbCrLf
                strTemp &= "富士吉田市" & vbCrLf
                strTemp &= "都留市" & vbCrLf
                strTemp &= "山梨市" & vbCrLf
                strTemp &= "大月市" & vbCrLf
                strTemp &= "韮崎市" & vbCrLf
                strTemp &= "南アルプス市" & vbCrLf
                strTemp &= "北杜市" & vbCrLf
                strTemp &= "甲斐市" & vbCrLf
                strTemp &= "笛吹市" & vbCrLf
                strTemp &= "上野原市" & vbCrLf
                strTemp &= "甲州市" & vbCrLf
                strTemp &= "中央市" & vbCrLf
                strTemp &= "西八代郡" & vbCrLf
                strTemp &= "市川三郷町" & vbCrLf
                strTemp &= "南巨摩郡" & vbCrLf
                strTemp &= "増穂町" & vbCrLf
                strTemp &= "鰍沢町" & vbCrLf
                strTemp &= "早川町" & vbCrLf
                strTemp &= "身延町" & vbCrLf
                strTemp &= "南部町" & vbCrLf
                strTemp &= "中巨摩郡" & vbCrLf
                strTemp &= "昭和町" & vbCrLf
                strTemp &= "南都留郡" & vbCrLf
                strTemp &= "道志村" & vbCrLf
                strTemp &= "西桂町" & vbCrLf
                strTemp &= "忍野村" & vbCrLf
                strTemp &= "山中湖村" & vbCrLf
                strTemp &= "鳴沢村" & vbCrLf
                strTemp &= "富士河口湖町" & vbCrLf
                strTemp &= "北都留郡" & vbCrLf
                strTemp &= "小菅村" & vbCrLf
                strTemp &= "丹波山村" & vbCrLf
                ' 長野県 part: 96 entries, the second largest prefecture part after 福岡県's 98, leaving
                ' aside the 283-entry 北海道 part.
                strTemp &= "長野県" & vbCrLf
                strTemp &= "長野市" & vbCrLf
                strTemp &= "松本市" & vbCrLf
                strTemp &= "上田市" & vbCrLf
                strTemp &= "岡谷市" & vbCrLf
                strTemp &= "飯田市" & vbCrLf
                strTemp &= "諏訪市" & vbCrLf
                strTemp &= "須坂市" & vbCrLf
                strTemp &= "小諸市" & vbCrLf
                strTemp &= "伊那市" & vbCrLf
                strTemp &= "駒ヶ根市" & vbCrLf
                strTemp &= "中野市" & vbCrLf
                strTemp &= "大町市" & vbCrLf
                strTemp &= "飯山市" & vbCrLf
                strTemp &= "茅野市" & vbCrLf
                strTemp &= "塩尻市" & vbCrLf
                strTemp &= "佐久市" & vbCrLf
                strTemp &= "千曲市" & vbCrLf
                strTemp &= "東御市" & vbCrLf
                strTemp &= "安曇野市" & vbCrLf
                strTemp &= "南佐久郡" & vbCrLf
                strTemp &= "小海町" & vbCrLf
                ' 川上村 is listed again in the 奈良県 part.
                strTemp &= "川上村" & vbCrLf
                strTemp &= "南牧村" & vbCrLf
                strTemp &= "南相木村" & vbCrLf
                strTemp &= "北相木村" & vbCrLf
                strTemp &= "佐久穂町" & vbCrLf
                strTemp &= "北佐久郡" & vbCrLf
                strTemp &= "軽井沢町" & vbCrLf
                strTemp &= "御代田町" & vbCrLf
                strTemp &= "立科町" & vbCrLf
                strTemp &= "小県郡" & vbCrLf
                strTemp &= "青木村" & vbCrLf
                strTemp &= "長和町" & vbCrLf
                strTemp &= "諏訪郡" & vbCrLf
                strTemp &= "下諏訪町" & vbCrLf
                strTemp &= "富士見町" & vbCrLf
                strTemp &= "原村" & vbCrLf
                strTemp &= "上伊那郡" & vbCrLf
                strTemp &= "辰野町" & vbCrLf
                strTemp &= "箕輪町" & vbCrLf
                strTemp &= "飯島町" & vbCrLf
                strTemp &= "南箕輪村" & vbCrLf
                strTemp &= "中川村" & vbCrLf
                strTemp &= "宮田村" & vbCrLf
                strTemp &= "下伊那郡" & vbCrLf
                strTemp &= "松川町" & vbCrLf
                strTemp &= "高森町" & vbCrLf
                strTemp &= "阿南町" & vbCrLf
                strTemp &= "清内路村" & vbCrLf
                strTemp &= "阿智村" & vbCrLf
                strTemp &= "平谷村" & vbCrLf
                strTemp &= "根羽村" & vbCrLf
                strTemp &= "下條村" & vbCrLf
                strTemp &= "売木村" & vbCrLf
                strTemp &= "天龍村" & vbCrLf
                strTemp &= "泰阜村" & vbCrLf
                strTemp &= "喬木村" & vbCrLf
                strTemp &= "豊丘村" & vbCrLf
                strTemp &= "大鹿村" & vbCrLf
                strTemp &= "木曽郡" & vbCrLf
                strTemp &= "上松町" & vbCrLf
                strTemp &= "南木曽町" & vbCrLf
                strTemp &= "木祖村" & vbCrLf
                strTemp &= "王滝村" & vbCrLf
                strTemp &= "大桑村" & vbCrLf
                strTemp &= "木曽町" & vbCrLf
                strTemp &= "東筑摩郡" & vbCrLf
                strTemp &= "麻績村" & vbCrLf
                strTemp &= "生坂村" & vbCrLf
                strTemp &= "波田町" & vbCrLf
                strTemp &= "山形村" & vbCrLf
                ' 朝日村 also appears in the 新潟県 part above.
                strTemp &= "朝日村" & vbCrLf
                strTemp &= "筑北村" & vbCrLf
                strTemp &= "北安曇郡" & vbCrLf
                strTemp &= "池田町" & vbCrLf
                strTemp &= "松川村" & vbCrLf
                strTemp &= "白馬村" & vbCrLf
                strTemp &= "小谷村" & vbCrLf
                strTemp &= "埴科郡" & vbCrLf
                strTemp &= "坂城町" & vbCrLf
                strTemp &= "上高井郡" & vbCrLf
                strTemp &= "小布施町" & vbCrLf
                strTemp &= "高山村" & vbCrLf
                strTemp &= "下高井郡" & vbCrLf
                strTemp &= "山ノ内町" & vbCrLf
                strTemp &= "木島平村" & vbCrLf
                strTemp &= "野沢温泉村" & vbCrLf
                strTemp &= "上水内郡" & vbCrLf
                strTemp &= "信州新町" & vbCrLf
                strTemp &= "信濃町" & vbCrLf
                strTemp &= "小川村" & vbCrLf
                strTemp &= "中条村" & vbCrLf
                strTemp &= "飯綱町" & vbCrLf
                strTemp &= "下水内郡" & vbCrLf
                strTemp &= "栄村" & vbCrLf
                strTemp &= "北陸地区" & vbCrLf
                ' 富山県 part: 18 entries, the smallest prefecture part in the block.
                strTemp &= "富山県" & vbCrLf
                strTemp &= "富山市" & vbCrLf
                strTemp &= "高岡市" & vbCrLf
                strTemp &= "魚津市" & vbCrLf
                strTemp &= "氷見市" & vbCrLf
                strTemp &= "滑川市" & vbCrLf
                strTemp &= "黒部市" & vbCrLf
                strTemp &= "砺波市" & vbCrLf
                strTemp &= "小矢部市" & vbCrLf
                strTemp &= "南砺市" & vbCrLf
                strTemp &= "射水市" & vbCrLf
                strTemp &= "中新川郡" & vbCrLf
                strTemp &= "舟橋村" & vbCrLf
                strTemp &= "上市町" & vbCrLf
                strTemp &= "立山町" & vbCrLf
                strTemp &= "下新川郡" & vbCrLf
                strTemp &= "入善町" & vbCrLf
                strTemp &= "朝日町" & vbCrLf
                ' 石川県 part: 26 entries. 石川郡 in it is also listed in 福島県.
                strTemp &= "石川県" & vbCrLf
                strTemp &= "金沢市" & vbCrLf
                strTemp &= "七尾市" & vbCrLf
                strTemp &= "小松市" & vbCrLf
                strTemp &= "輪島市" & vbCrLf
                strTemp &= "珠洲市" & vbCrLf
                strTemp &= "加賀市" & vbCrLf
                strTemp &= "羽咋市" & vbCrLf
                strTemp &= "かほく市" & vbCrLf
                strTemp &= "白山市" & vbCrLf
                strTemp &= "能美市" & vbCrLf
                strTemp &= "能美郡" & vbCrLf
                strTemp &= "川北町" & vbCrLf
                strTemp &= "石川郡" & vbCrLf
                strTemp &= "野々市町" & vbCrLf
                strTemp &= "河北郡" & vbCrLf
                strTemp &= "津幡町" & vbCrLf
                strTemp &= "内灘町" & vbCrLf
                strTemp &= "羽咋郡" & vbCrLf
                strTemp &= "志賀町" & vbCrLf
                strTemp &= "宝達志水町" & vbCrLf
                strTemp &= "鹿島郡" & vbCrLf
                strTemp &= "中能登町" & vbCrLf
                strTemp &= "鳳珠郡" & vbCrLf
                strTemp &= "穴水町" & vbCrLf
                strTemp &= "能登町" & vbCrLf
                ' 福井県 part: 25 entries.
                strTemp &= "福井県" & vbCrLf
                strTemp &= "福井市" & vbCrLf
                strTemp &= "敦賀市" & vbCrLf
                strTemp &= "小浜市" & vbCrLf
                strTemp &= "大野市" & vbCrLf
                strTemp &= "勝山市" & vbCrLf
                strTemp &= "鯖江市" & vbCrLf
                strTemp &= "あわら市" & vbCrLf
                strTemp &= "越前市" & vbCrLf
                strTemp &= "坂井市" & vbCrLf
                strTemp &= "吉田郡" & vbCrLf
                strTemp &= "永平寺町" & vbCrLf
                strTemp &= "今立郡" & vbCrLf
                strTemp &= "池田町" & vbCrLf
                strTemp &= "南条郡" & vbCrLf
                strTemp &= "南越前町" & vbCrLf
                strTemp &= "丹生郡" & vbCrLf
                strTemp &= "越前町" & vbCrLf
                strTemp &= "三方郡" & vbCrLf
                strTemp &= "美浜町" & vbCrLf
                strTemp &= "大飯郡" & vbCrLf
                strTemp &= "高浜町" & vbCrLf
                strTemp &= "おおい町" & vbCrLf
                strTemp &= "三方上中郡" & vbCrLf
                strTemp &= "若狭町" & vbCrLf
                strTemp &= "東海地区" & vbCrLf
                ' 岐阜県 part: 52 entries.
                strTemp &= "岐阜県" & vbCrLf
                strTemp &= "岐阜市" & vbCrLf
                strTemp &= "大垣市" & vbCrLf
                strTemp &= "高山市" & vbCrLf
                strTemp &= "多治見市" & vbCrLf
                strTemp &= "関市" & vbCrLf
                strTemp &= "中津川市" & vbCrLf
                strTemp &= "美濃市" & vbCrLf
                strTemp &= "瑞浪市" & vbCrLf
                strTemp &= "羽島市" & vbCrLf
                strTemp &= "恵那市" & vbCrLf
                strTemp &= "美濃加茂市" & vbCrLf
                strTemp &= "土岐市" & vbCrLf
                strTemp &= "各務原市" & vbCrLf
                strTemp &= "可児市" & vbCrLf
                strTemp &= "山県市" & vbCrLf
                strTemp &= "瑞穂市" & vbCrLf
                strTemp &= "飛騨市" & vbCrLf
                strTemp &= "本巣市" & vbCrLf
                strTemp &= "郡上市" & vbCrLf
                strTemp &= "下呂市" & vbCrLf
                strTemp &= "海津市" & vbCrLf
                strTemp &= "羽島郡" & vbCrLf
                strTemp &= "岐南町" & vbCrLf
                strTemp &= "笠松町" & vbCrLf
                strTemp &= "養老郡" & vbCrLf
                strTemp &= "養老町" & vbCrLf
                strTemp &= "不破郡" & vbCrLf
                strTemp &= "垂井町" & vbCrLf
                strTemp &= "関ヶ原町" & vbCrLf
                strTemp &= "安八郡" & vbCrLf
                strTemp &= "神戸町" & vbCrLf
                strTemp &= "輪之内町" & vbCrLf
                strTemp &= "安八町" & vbCrLf
                strTemp &= "揖斐郡" & vbCrLf
                strTemp &= "揖斐川町" & vbCrLf
                strTemp &= "大野町" & vbCrLf
                strTemp &= "池田町" & vbCrLf
                strTemp &= "本巣郡" & vbCrLf
                strTemp &= "北方町" & vbCrLf
                strTemp &= "加茂郡" & vbCrLf
                strTemp &= "坂祝町" & vbCrLf
                strTemp &= "富加町" & vbCrLf
                strTemp &= "川辺町" & vbCrLf
                strTemp &= "七宗町" & vbCrLf
                strTemp &= "八百津町" & vbCrLf
                strTemp &= "白川町" & vbCrLf
                strTemp &= "東白川村" & vbCrLf
                strTemp &= "可児郡" & vbCrLf
                strTemp &= "御嵩町" & vbCrLf
                strTemp &= "大野郡" & vbCrLf
                strTemp &= "白川村" & vbCrLf
                ' 静岡県 part: 55 entries, with three ward entries after 静岡市. 清水町 in it appears in
                ' 北海道 as well.
                strTemp &= "静岡県" & vbCrLf
                strTemp &= "静岡市" & vbCrLf
                strTemp &= "葵区" & vbCrLf
                strTemp &= "駿河区" & vbCrLf
                strTemp &= "清水区" & vbCrLf
                strTemp &= "浜松市" & vbCrLf
                strTemp &= "沼津市" & vbCrLf
                strTemp &= "熱海市" & vbCrLf
                strTemp &= "三島市" & vbCrLf
                strTemp &= "富士宮市" & vbCrLf
                strTemp &= "伊東市" & vbCrLf
                strTemp &= "島田市" & vbCrLf
                strTemp &= "富士市" & vbCrLf
                strTemp &= "磐田市" & vbCrLf
                strTemp &= "焼津市" & vbCrLf
                strTemp &= "掛川市" & vbCrLf
                strTemp &= "藤枝市" & vbCrLf
                strTemp &= "御殿場市" & vbCrLf
                strTemp &= "袋井市" & vbCrLf
                strTemp &= "下田市" & vbCrLf
                strTemp &= "裾野市" & vbCrLf
                strTemp &= "湖西市" & vbCrLf
                strTemp &= "伊豆市" & vbCrLf
                strTemp &= "御前崎市" & vbCrLf
                strTemp &= "菊川市" & vbCrLf
                strTemp &= "伊豆の国市" & vbCrLf
                strTemp &= "牧之原市" & vbCrLf
                strTemp &= "賀茂郡" & vbCrLf
                strTemp &= "東伊豆町" & vbCrLf
                strTemp &= "河津町" & vbCrLf
                strTemp &= "南伊豆町" & vbCrLf
                strTemp &= "松崎町" & vbCrLf
                strTemp &= "西伊豆町" & vbCrLf
                strTemp &= "田方郡" & vbCrLf
                strTemp &= "函南町" & vbCrLf
                strTemp &= "駿東郡" & vbCrLf
                strTemp &= "清水町" & vbCrLf
                strTemp &= "長泉町" & vbCrLf
                strTemp &= "小山町" & vbCrLf
                strTemp &= "富士郡" & vbCrLf
                strTemp &= "芝川町" & vbCrLf
                strTemp &= "庵原郡" & vbCrLf
                strTemp &= "富士川町" & vbCrLf
                strTemp &= "由比町" & vbCrLf
                strTemp &= "志太郡" & vbCrLf
                strTemp &= "岡部町" & vbCrLf
                strTemp &= "大井川町" & vbCrLf
                strTemp &= "榛原郡" & vbCrLf
                strTemp &= "吉田町" & vbCrLf
                strTemp &= "川根町" & vbCrLf
                strTemp &= "川根本町" & vbCrLf
                strTemp &= "周智郡" & vbCrLf
                strTemp &= "森町" & vbCrLf
                strTemp &= "浜名郡" & vbCrLf
                strTemp &= "新居町" & vbCrLf
                ' 愛知県 part: 90 entries, including 16 ward entries after 名古屋市. 愛知郡 and 海部郡 in it
                ' are also listed in 滋賀県 and 徳島県.
                strTemp &= "愛知県" & vbCrLf
                strTemp &= "名古屋市" & vbCrLf
                strTemp &= "千種区" & vbCrLf
                strTemp &= "東区" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "中村区" & vbCrLf
                strTemp &= "中区" & vbCrLf
                strTemp &= "昭和区" & vbCrLf
                strTemp &= "瑞穂区" & vbCrLf
                strTemp &= "熱田区" & vbCrLf
                strTemp &= "中川区" & vbCrLf
                strTemp &= "港区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "守山区" & vbCrLf
                strTemp &= "緑区" & vbCrLf
                strTemp &= "名東区" & vbCrLf
                strTemp &= "天白区" & vbCrLf
                strTemp &= "豊橋市" & vbCrLf
                strTemp &= "岡崎市" & vbCrLf
                strTemp &= "一宮市" & vbCrLf
                strTemp &= "瀬戸市" & vbCrLf
                strTemp &= "半田市" & vbCrLf
                strTemp &= "春日井市" & vbCrLf
                strTemp &= "豊川市" & vbCrLf
                strTemp &= "津島市" & vbCrLf
                strTemp &= "碧南市" & vbCrLf
                strTemp &= "刈谷市" & vbCrLf
                strTemp &= "豊田市" & vbCrLf
                strTemp &= "安城市" & vbCrLf
                strTemp &= "西尾市" & vbCrLf
                strTemp &= "蒲郡市" & vbCrLf
                strTemp &= "犬山市" & vbCrLf
                strTemp &= "常滑市" & vbCrLf
                strTemp &= "江南市" & vbCrLf
                strTemp &= "小牧市" & vbCrLf
                strTemp &= "稲沢市" & vbCrLf
                strTemp &= "新城市" & vbCrLf
                strTemp &= "東海市" & vbCrLf
                strTemp &= "大府市" & vbCrLf
                strTemp &= "知多市" & vbCrLf
                strTemp &= "知立市" & vbCrLf
                strTemp &= "尾張旭市" & vbCrLf
                strTemp &= "高浜市" & vbCrLf
                strTemp &= "岩倉市" & vbCrLf
                strTemp &= "豊明市" & vbCrLf
                strTemp &= "日進市" & vbCrLf
                strTemp &= "田原市" & vbCrLf
                strTemp &= "愛西市" & vbCrLf
                strTemp &= "清須市" & vbCrLf
                strTemp &= "北名古屋市" & vbCrLf
                strTemp &= "弥富市" & vbCrLf
                strTemp &= "愛知郡" & vbCrLf
                strTemp &= "東郷町" & vbCrLf
                strTemp &= "長久手町" & vbCrLf
                strTemp &= "西春日井郡" & vbCrLf
                strTemp &= "豊山町" & vbCrLf
                strTemp &= "春日町" & vbCrLf
                strTemp &= "丹羽郡" & vbCrLf
                strTemp &= "大口町" & vbCrLf
                strTemp &= "扶桑町" & vbCrLf
                strTemp &= "海部郡" & vbCrLf
                strTemp &= "七宝町" & vbCrLf
                strTemp &= "美和町" & vbCrLf
                strTemp &= "甚目寺町" & vbCrLf
                strTemp &= "大治町" & vbCrLf
                strTemp &= "蟹江町" & vbCrLf
                strTemp &= "飛島村" & vbCrLf
                strTemp &= "知多郡" & vbCrLf
                strTemp &= "阿久比町" & vbCrLf
                strTemp &= "東浦町" & vbCrLf
                strTemp &= "南知多町" & vbCrLf
                ' 美浜町 occurs three times in this block: in 福井県, here, and in 和歌山県.
                strTemp &= "美浜町" & vbCrLf
                strTemp &= "武豊町" & vbCrLf
                strTemp &= "幡豆郡" & vbCrLf
                strTemp &= "一色町" & vbCrLf
                strTemp &= "吉良町" & vbCrLf
                strTemp &= "幡豆町" & vbCrLf
                strTemp &= "額田郡" & vbCrLf
                strTemp &= "幸田町" & vbCrLf
                strTemp &= "西加茂郡" & vbCrLf
                strTemp &= "三好町" & vbCrLf
                strTemp &= "北設楽郡" & vbCrLf
                strTemp &= "設楽町" & vbCrLf
                strTemp &= "東栄町" & vbCrLf
                strTemp &= "豊根村" & vbCrLf
                strTemp &= "宝飯郡" & vbCrLf
                strTemp &= "音羽町" & vbCrLf
                strTemp &= "小坂井町" & vbCrLf
                strTemp &= "御津町" & vbCrLf
                ' 近畿地方 heading. The prefecture parts after it run through 和歌山県.
                strTemp &= "近畿地方" & vbCrLf
                ' 三重県 part: 37 entries.
                strTemp &= "三重県" & vbCrLf
                strTemp &= "津市" & vbCrLf
                strTemp &= "四日市市" & vbCrLf
                strTemp &= "伊勢市" & vbCrLf
                strTemp &= "松阪市" & vbCrLf
                strTemp &= "桑名市" & vbCrLf
                strTemp &= "鈴鹿市" & vbCrLf
                strTemp &= "名張市" & vbCrLf
                strTemp &= "尾鷲市" & vbCrLf
                strTemp &= "亀山市" & vbCrLf
                strTemp &= "鳥羽市" & vbCrLf
                strTemp &= "熊野市" & vbCrLf
                strTemp &= "いなべ市" & vbCrLf
                strTemp &= "志摩市" & vbCrLf
                strTemp &= "伊賀市" & vbCrLf
                strTemp &= "桑名郡" & vbCrLf
                strTemp &= "木曽岬町" & vbCrLf
                strTemp &= "員弁郡" & vbCrLf
                strTemp &= "東員町" & vbCrLf
                strTemp &= "三重郡" & vbCrLf
                strTemp &= "菰野町" & vbCrLf
                strTemp &= "朝日町" & vbCrLf
                strTemp &= "川越町" & vbCrLf
                strTemp &= "多気郡" & vbCrLf
                strTemp &= "多気町" & vbCrLf
                strTemp &= "明和町" & vbCrLf
                strTemp &= "大台町" & vbCrLf
                strTemp &= "度会郡" & vbCrLf
                strTemp &= "玉城町" & vbCrLf
                strTemp &= "度会町" & vbCrLf
                strTemp &= "大紀町" & vbCrLf
                strTemp &= "南伊勢町" & vbCrLf
                strTemp &= "北牟婁郡" & vbCrLf
                strTemp &= "紀北町" & vbCrLf
                strTemp &= "南牟婁郡" & vbCrLf
                strTemp &= "御浜町" & vbCrLf
                strTemp &= "紀宝町" & vbCrLf
                ' 滋賀県 part: 32 entries. 日野町 in it appears again in 鳥取県.
                strTemp &= "滋賀県" & vbCrLf
                strTemp &= "大津市" & vbCrLf
                strTemp &= "彦根市" & vbCrLf
                strTemp &= "長浜市" & vbCrLf
                strTemp &= "近江八幡市" & vbCrLf
                strTemp &= "草津市" & vbCrLf
                strTemp &= "守山市" & vbCrLf
                strTemp &= "栗東市" & vbCrLf
                strTemp &= "甲賀市" & vbCrLf
                strTemp &= "野洲市" & vbCrLf
                strTemp &= "湖南市" & vbCrLf
                strTemp &= "高島市" & vbCrLf
                strTemp &= "東近江市" & vbCrLf
                strTemp &= "米原市" & vbCrLf
                strTemp &= "蒲生郡" & vbCrLf
                strTemp &= "安土町" & vbCrLf
                strTemp &= "日野町" & vbCrLf
                strTemp &= "竜王町" & vbCrLf
                strTemp &= "愛知郡" & vbCrLf
                strTemp &= "愛荘町" & vbCrLf
                strTemp &= "犬上郡" & vbCrLf
                strTemp &= "豊郷町" & vbCrLf
                strTemp &= "甲良町" & vbCrLf
                strTemp &= "多賀町" & vbCrLf
                strTemp &= "東浅井郡" & vbCrLf
                strTemp &= "虎姫町" & vbCrLf
                strTemp &= "湖北町" & vbCrLf
                strTemp &= "伊香郡" & vbCrLf
                strTemp &= "高月町" & vbCrLf
                strTemp &= "木之本町" & vbCrLf
                strTemp &= "余呉町" & vbCrLf
                strTemp &= "西浅井町" & vbCrLf
                ' 京都府 part: 46 entries, with 11 ward entries after 京都市.
                strTemp &= "京都府" & vbCrLf
                strTemp &= "京都市" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "上京区" & vbCrLf
                strTemp &= "左京区" & vbCrLf
                strTemp &= "中京区" & vbCrLf
                strTemp &= "東山区" & vbCrLf
                strTemp &= "下京区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "右京区" & vbCrLf
                strTemp &= "伏見区" & vbCrLf
                strTemp &= "山科区" & vbCrLf
                strTemp &= "西京区" & vbCrLf
                strTemp &= "福知山市" & vbCrLf
                strTemp &= "舞鶴市" & vbCrLf
                strTemp &= "綾部市" & vbCrLf
                strTemp &= "宇治市" & vbCrLf
                strTemp &= "宮津市" & vbCrLf
                strTemp &= "亀岡市" & vbCrLf
                strTemp &= "城陽市" & vbCrLf
                strTemp &= "向日市" & vbCrLf
                strTemp &= "長岡京市" & vbCrLf
                strTemp &= "八幡市" & vbCrLf
                strTemp &= "京田辺市" & vbCrLf
                strTemp &= "京丹後市" & vbCrLf
                strTemp &= "南丹市" & vbCrLf
                strTemp &= "乙訓郡" & vbCrLf
                strTemp &= "大山崎町" & vbCrLf
                strTemp &= "久世郡" & vbCrLf
                strTemp &= "久御山町" & vbCrLf
                strTemp &= "綴喜郡" & vbCrLf
                strTemp &= "井手町" & vbCrLf
                strTemp &= "宇治田原町" & vbCrLf
                strTemp &= "相楽郡" & vbCrLf
                strTemp &= "山城町" & vbCrLf
                strTemp &= "木津町" & vbCrLf
                strTemp &= "加茂町" & vbCrLf
                strTemp &= "笠置町" & vbCrLf
                strTemp &= "和束町" & vbCrLf
                strTemp &= "精華町" & vbCrLf
                strTemp &= "南山城村" & vbCrLf
                strTemp &= "船井郡" & vbCrLf
                strTemp &= "京丹波町" & vbCrLf
                strTemp &= "与謝郡" & vbCrLf
                strTemp &= "伊根町" & vbCrLf
                strTemp &= "与謝野町" & vbCrLf
                ' 大阪府 part: 80 entries. 大阪市 contributes 24 ward entries and 堺市 7. 北区 appears in
                ' both runs, so the string occurs twice within this prefecture alone.
                strTemp &= "大阪府" & vbCrLf
                strTemp &= "大阪市" & vbCrLf
                strTemp &= "都島区" & vbCrLf
                strTemp &= "福島区" & vbCrLf
                strTemp &= "此花区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "港区" & vbCrLf
                strTemp &= "大正区" & vbCrLf
                strTemp &= "天王寺区" & vbCrLf
                strTemp &= "浪速区" & vbCrLf
                strTemp &= "西淀川区" & vbCrLf
                strTemp &= "東淀川区" & vbCrLf
                strTemp &= "東成区" & vbCrLf
                strTemp &= "生野区" & vbCrLf
                strTemp &= "旭区" & vbCrLf
                strTemp &= "城東区" & vbCrLf
                strTemp &= "阿倍野区" & vbCrLf
                strTemp &= "住吉区" & vbCrLf
                strTemp &= "東住吉区" & vbCrLf
                strTemp &= "西成区" & vbCrLf
                strTemp &= "淀川区" & vbCrLf
                strTemp &= "鶴見区" & vbCrLf
                strTemp &= "住之江区" & vbCrLf
                strTemp &= "平野区" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "中央区" & vbCrLf
                strTemp &= "堺市" & vbCrLf
                strTemp &= "堺区" & vbCrLf
                strTemp &= "中区" & vbCrLf
                strTemp &= "東区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "美原区" & vbCrLf
                strTemp &= "岸和田市" & vbCrLf
                strTemp &= "豊中市" & vbCrLf
                strTemp &= "池田市" & vbCrLf
                strTemp &= "吹田市" & vbCrLf
                strTemp &= "泉大津市" & vbCrLf
                strTemp &= "高槻市" & vbCrLf
                strTemp &= "貝塚市" & vbCrLf
                strTemp &= "守口市" & vbCrLf
                strTemp &= "枚方市" & vbCrLf
                strTemp &= "茨木市" & vbCrLf
                strTemp &= "八尾市" & vbCrLf
                strTemp &= "泉佐野市" & vbCrLf
                strTemp &= "富田林市" & vbCrLf
                strTemp &= "寝屋川市" & vbCrLf
                strTemp &= "河内長野市" & vbCrLf
                strTemp &= "松原市" & vbCrLf
                strTemp &= "大東市" & vbCrLf
                strTemp &= "和泉市" & vbCrLf
                strTemp &= "箕面市" & vbCrLf
                strTemp &= "柏原市" & vbCrLf
                strTemp &= "羽曳野市" & vbCrLf
                strTemp &= "門真市" & vbCrLf
                strTemp &= "摂津市" & vbCrLf
                strTemp &= "高石市" & vbCrLf
                strTemp &= "藤井寺市" & vbCrLf
                strTemp &= "東大阪市" & vbCrLf
                strTemp &= "泉南市" & vbCrLf
                strTemp &= "四條畷市" & vbCrLf
                strTemp &= "交野市" & vbCrLf
                strTemp &= "大阪狭山市" & vbCrLf
                strTemp &= "阪南市" & vbCrLf
                ' 三島郡 here also appears in the 新潟県 part.
                strTemp &= "三島郡" & vbCrLf
                strTemp &= "島本町" & vbCrLf
                strTemp &= "豊能郡" & vbCrLf
                strTemp &= "豊能町" & vbCrLf
                strTemp &= "能勢町" & vbCrLf
                strTemp &= "泉北郡" & vbCrLf
                strTemp &= "忠岡町" & vbCrLf
                strTemp &= "泉南郡" & vbCrLf
                strTemp &= "熊取町" & vbCrLf
                strTemp &= "田尻町" & vbCrLf
                strTemp &= "岬町" & vbCrLf
                strTemp &= "南河内郡" & vbCrLf
                ' 太子町 appears again in the 兵庫県 part, after 揖保郡.
                strTemp &= "太子町" & vbCrLf
                strTemp &= "河南町" & vbCrLf
                strTemp &= "千早赤阪村" & vbCrLf
                ' 兵庫県 part: 59 entries, with 9 ward entries after 神戸市. 川辺郡 in it is listed again
                ' in 鹿児島県.
                strTemp &= "兵庫県" & vbCrLf
                strTemp &= "神戸市" & vbCrLf
                strTemp &= "東灘区" & vbCrLf
                strTemp &= "灘区" & vbCrLf
                strTemp &= "兵庫区" & vbCrLf
                strTemp &= "長田区" & vbCrLf
                strTemp &= "須磨区" & vbCrLf
                strTemp &= "垂水区" & vbCrLf
                strTemp &= "北区" & vbCrLf
                strTemp &= "中央区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "姫路市" & vbCrLf
                strTemp &= "尼崎市" & vbCrLf
                strTemp &= "明石市" & vbCrLf
                strTemp &= "西宮市" & vbCrLf
                strTemp &= "洲本市" & vbCrLf
                strTemp &= "芦屋市" & vbCrLf
                strTemp &= "伊丹市" & vbCrLf
                strTemp &= "相生市" & vbCrLf
                strTemp &= "豊岡市" & vbCrLf
                strTemp &= "加古川市" & vbCrLf
                strTemp &= "赤穂市" & vbCrLf
                strTemp &= "西脇市" & vbCrLf
                strTemp &= "宝塚市" & vbCrLf
                strTemp &= "三木市" & vbCrLf
                strTemp &= "高砂市" & vbCrLf
                strTemp &= "川西市" & vbCrLf
                strTemp &= "小野市" & vbCrLf
                strTemp &= "三田市" & vbCrLf
                strTemp &= "加西市" & vbCrLf
                strTemp &= "篠山市" & vbCrLf
                strTemp &= "養父市" & vbCrLf
                strTemp &= "丹波市" & vbCrLf
                strTemp &= "南あわじ市" & vbCrLf
                strTemp &= "朝来市" & vbCrLf
                strTemp &= "淡路市" & vbCrLf
                strTemp &= "宍粟市" & vbCrLf
                strTemp &= "加東市" & vbCrLf
                strTemp &= "たつの市" & vbCrLf
                strTemp &= "川辺郡" & vbCrLf
                strTemp &= "猪名川町" & vbCrLf
                strTemp &= "多可郡" & vbCrLf
                strTemp &= "多可町" & vbCrLf
                strTemp &= "加古郡" & vbCrLf
                strTemp &= "稲美町" & vbCrLf
                strTemp &= "播磨町" & vbCrLf
                strTemp &= "神崎郡" & vbCrLf
                strTemp &= "市川町" & vbCrLf
                strTemp &= "福崎町" & vbCrLf
                strTemp &= "神河町" & vbCrLf
                strTemp &= "揖保郡" & vbCrLf
                strTemp &= "太子町" & vbCrLf
                strTemp &= "赤穂郡" & vbCrLf
                strTemp &= "上郡町" & vbCrLf
                strTemp &= "佐用郡" & vbCrLf
                strTemp &= "佐用町" & vbCrLf
                strTemp &= "美方郡" & vbCrLf
                strTemp &= "香美町" & vbCrLf
                strTemp &= "新温泉町" & vbCrLf
                ' 奈良県 part: 47 entries.
                strTemp &= "奈良県" & vbCrLf
                strTemp &= "奈良市" & vbCrLf
                strTemp &= "大和高田市" & vbCrLf
                strTemp &= "大和郡山市" & vbCrLf
                strTemp &= "天理市" & vbCrLf
                strTemp &= "橿原市" & vbCrLf
                strTemp &= "桜井市" & vbCrLf
                strTemp &= "五條市" & vbCrLf
                strTemp &= "御所市" & vbCrLf
                strTemp &= "生駒市" & vbCrLf
                strTemp &= "香芝市" & vbCrLf
                strTemp &= "葛城市" & vbCrLf
                strTemp &= "宇陀市" & vbCrLf
                strTemp &= "山辺郡" & vbCrLf
                strTemp &= "山添村" & vbCrLf
                strTemp &= "生駒郡" & vbCrLf
                strTemp &= "平群町" & vbCrLf
                strTemp &= "三郷町" & vbCrLf
                strTemp &= "斑鳩町" & vbCrLf
                strTemp &= "安堵町" & vbCrLf
                strTemp &= "磯城郡" & vbCrLf
                strTemp &= "川西町" & vbCrLf
                strTemp &= "三宅町" & vbCrLf
                strTemp &= "田原本町" & vbCrLf
                strTemp &= "宇陀郡" & vbCrLf
                strTemp &= "曽爾村" & vbCrLf
                strTemp &= "御杖村" & vbCrLf
                strTemp &= "高市郡" & vbCrLf
                strTemp &= "高取町" & vbCrLf
                strTemp &= "明日香村" & vbCrLf
                strTemp &= "北葛城郡" & vbCrLf
                strTemp &= "上牧町" & vbCrLf
                strTemp &= "王寺町" & vbCrLf
                strTemp &= "広陵町" & vbCrLf
                strTemp &= "河合町" & vbCrLf
                strTemp &= "吉野郡" & vbCrLf
                strTemp &= "吉野町" & vbCrLf
                strTemp &= "大淀町" & vbCrLf
                strTemp &= "下市町" & vbCrLf
                strTemp &= "黒滝村" & vbCrLf
                strTemp &= "天川村" & vbCrLf
                strTemp &= "野迫川村" & vbCrLf
                strTemp &= "十津川村" & vbCrLf
                strTemp &= "下北山村" & vbCrLf
                strTemp &= "上北山村" & vbCrLf
                strTemp &= "川上村" & vbCrLf
                strTemp &= "東吉野村" & vbCrLf
                ' 和歌山県 part: 37 entries.
                strTemp &= "和歌山県" & vbCrLf
                strTemp &= "和歌山市" & vbCrLf
                strTemp &= "海南市" & vbCrLf
                strTemp &= "橋本市" & vbCrLf
                strTemp &= "有田市" & vbCrLf
                strTemp &= "御坊市" & vbCrLf
                strTemp &= "田辺市" & vbCrLf
                strTemp &= "新宮市" & vbCrLf
                strTemp &= "紀の川市" & vbCrLf
                strTemp &= "岩出市" & vbCrLf
                strTemp &= "海草郡" & vbCrLf
                strTemp &= "紀美野町" & vbCrLf
                strTemp &= "伊都郡" & vbCrLf
                strTemp &= "かつらぎ町" & vbCrLf
                strTemp &= "九度山町" & vbCrLf
                strTemp &= "高野町" & vbCrLf
                strTemp &= "有田郡" & vbCrLf
                strTemp &= "湯浅町" & vbCrLf
                strTemp &= "広川町" & vbCrLf
                strTemp &= "有田川町" & vbCrLf
                strTemp &= "日高郡" & vbCrLf
                strTemp &= "美浜町" & vbCrLf
                strTemp &= "日高町" & vbCrLf
                strTemp &= "由良町" & vbCrLf
                strTemp &= "みなべ町" & vbCrLf
                strTemp &= "印南町" & vbCrLf
                strTemp &= "日高川町" & vbCrLf
                strTemp &= "西牟婁郡" & vbCrLf
                strTemp &= "白浜町" & vbCrLf
                strTemp &= "上富田町" & vbCrLf
                strTemp &= "すさみ町" & vbCrLf
                strTemp &= "東牟婁郡" & vbCrLf
                strTemp &= "串本町" & vbCrLf
                strTemp &= "那智勝浦町" & vbCrLf
                strTemp &= "太地町" & vbCrLf
                strTemp &= "古座川町" & vbCrLf
                strTemp &= "北山村" & vbCrLf
                ' 中国地方 heading.
                strTemp &= "中国地方" & vbCrLf
                ' 鳥取県 part: 25 entries.
                strTemp &= "鳥取県" & vbCrLf
                strTemp &= "鳥取市" & vbCrLf
                strTemp &= "米子市" & vbCrLf
                strTemp &= "倉吉市" & vbCrLf
                strTemp &= "境港市" & vbCrLf
                strTemp &= "岩美郡" & vbCrLf
                strTemp &= "岩美町" & vbCrLf
                strTemp &= "八頭郡" & vbCrLf
                strTemp &= "若桜町" & vbCrLf
                strTemp &= "智頭町" & vbCrLf
                strTemp &= "八頭町" & vbCrLf
                strTemp &= "東伯郡" & vbCrLf
                strTemp &= "湯梨浜町" & vbCrLf
                strTemp &= "三朝町" & vbCrLf
                strTemp &= "琴浦町" & vbCrLf
                strTemp &= "北栄町" & vbCrLf
                strTemp &= "西伯郡" & vbCrLf
                strTemp &= "南部町" & vbCrLf
                strTemp &= "伯耆町" & vbCrLf
                strTemp &= "日吉津村" & vbCrLf
                strTemp &= "大山町" & vbCrLf
                strTemp &= "日野郡" & vbCrLf
                strTemp &= "日南町" & vbCrLf
                strTemp &= "日野町" & vbCrLf
                strTemp &= "江府町" & vbCrLf
                ' 島根県 part: 29 entries.
                strTemp &= "島根県" & vbCrLf
                strTemp &= "松江市" & vbCrLf
                strTemp &= "浜田市" & vbCrLf
                strTemp &= "出雲市" & vbCrLf
                strTemp &= "益田市" & vbCrLf
                strTemp &= "大田市" & vbCrLf
                strTemp &= "安来市" & vbCrLf
                strTemp &= "江津市" & vbCrLf
                strTemp &= "雲南市" & vbCrLf
                strTemp &= "八束郡" & vbCrLf
                strTemp &= "東出雲町" & vbCrLf
                strTemp &= "仁多郡" & vbCrLf
                strTemp &= "奥出雲町" & vbCrLf
                strTemp &= "飯石郡" & vbCrLf
                strTemp &= "飯南町" & vbCrLf
                strTemp &= "簸川郡" & vbCrLf
                strTemp &= "斐川町" & vbCrLf
                strTemp &= "邑智郡" & vbCrLf
                strTemp &= "川本町" & vbCrLf
                strTemp &= "美郷町" & vbCrLf
                strTemp &= "邑南町" & vbCrLf
                strTemp &= "鹿足郡" & vbCrLf
                strTemp &= "津和野町" & vbCrLf
                strTemp &= "吉賀町" & vbCrLf
                strTemp &= "隠岐郡" & vbCrLf
                strTemp &= "海士町" & vbCrLf
                strTemp &= "西ノ島町" & vbCrLf
                strTemp &= "知夫村" & vbCrLf
                strTemp &= "隠岐の島町" & vbCrLf
                ' 岡山県 part: 38 entries.
                strTemp &= "岡山県" & vbCrLf
                strTemp &= "岡山市" & vbCrLf
                strTemp &= "倉敷市" & vbCrLf
                strTemp &= "津山市" & vbCrLf
                strTemp &= "玉野市" & vbCrLf
                strTemp &= "笠岡市" & vbCrLf
                strTemp &= "井原市" & vbCrLf
                strTemp &= "総社市" & vbCrLf
                strTemp &= "高梁市" & vbCrLf
                strTemp &= "新見市" & vbCrLf
                strTemp &= "備前市" & vbCrLf
                strTemp &= "瀬戸内市" & vbCrLf
                strTemp &= "赤磐市" & vbCrLf
                strTemp &= "真庭市" & vbCrLf
                strTemp &= "美作市" & vbCrLf
                strTemp &= "浅口市" & vbCrLf
                strTemp &= "和気郡" & vbCrLf
                strTemp &= "和気町" & vbCrLf
                strTemp &= "都窪郡" & vbCrLf
                strTemp &= "早島町" & vbCrLf
                strTemp &= "浅口郡" & vbCrLf
                strTemp &= "里庄町" & vbCrLf
                strTemp &= "小田郡" & vbCrLf
                strTemp &= "矢掛町" & vbCrLf
                strTemp &= "真庭郡" & vbCrLf
                strTemp &= "新庄村" & vbCrLf
                strTemp &= "苫田郡" & vbCrLf
                strTemp &= "鏡野町" & vbCrLf
                strTemp &= "勝田郡" & vbCrLf
                strTemp &= "勝央町" & vbCrLf
                strTemp &= "奈義町" & vbCrLf
                strTemp &= "英田郡" & vbCrLf
                strTemp &= "西粟倉村" & vbCrLf
                strTemp &= "久米郡" & vbCrLf
                strTemp &= "久米南町" & vbCrLf
                strTemp &= "美咲町" & vbCrLf
                strTemp &= "加賀郡" & vbCrLf
                strTemp &= "吉備中央町" & vbCrLf
                ' 広島県 part: 37 entries, with 8 ward entries after 広島市. 安芸郡 in it recurs in 高知県.
                strTemp &= "広島県" & vbCrLf
                strTemp &= "広島市" & vbCrLf
                strTemp &= "中区" & vbCrLf
                strTemp &= "東区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "安佐南区" & vbCrLf
                strTemp &= "安佐北区" & vbCrLf
                strTemp &= "安芸区" & vbCrLf
                strTemp &= "佐伯区" & vbCrLf
                strTemp &= "呉市" & vbCrLf
                strTemp &= "竹原市" & vbCrLf
                strTemp &= "三原市" & vbCrLf
                strTemp &= "尾道市" & vbCrLf
                strTemp &= "福山市" & vbCrLf
                strTemp &= "府中市" & vbCrLf
                strTemp &= "三次市" & vbCrLf
                strTemp &= "庄原市" & vbCrLf
                strTemp &= "大竹市" & vbCrLf
                strTemp &= "東広島市" & vbCrLf
                strTemp &= "廿日市市" & vbCrLf
                strTemp &= "安芸高田市" & vbCrLf
                strTemp &= "江田島市" & vbCrLf
                strTemp &= "安芸郡" & vbCrLf
                strTemp &= "府中町" & vbCrLf
                strTemp &= "海田町" & vbCrLf
                strTemp &= "熊野町" & vbCrLf
                strTemp &= "坂町" & vbCrLf
                strTemp &= "山県郡" & vbCrLf
                strTemp &= "安芸太田町" & vbCrLf
                strTemp &= "北広島町" & vbCrLf
                strTemp &= "豊田郡" & vbCrLf
                strTemp &= "大崎上島町" & vbCrLf
                strTemp &= "世羅郡" & vbCrLf
                strTemp &= "世羅町" & vbCrLf
                strTemp &= "神石郡" & vbCrLf
                strTemp &= "神石高原町" & vbCrLf
                ' 山口県 part: 28 entries. 大島郡 and 熊毛郡 in it recur in 鹿児島県.
                strTemp &= "山口県" & vbCrLf
                strTemp &= "下関市" & vbCrLf
                strTemp &= "宇部市" & vbCrLf
                strTemp &= "山口市" & vbCrLf
                strTemp &= "萩市" & vbCrLf
                strTemp &= "防府市" & vbCrLf
                strTemp &= "下松市" & vbCrLf
                strTemp &= "岩国市" & vbCrLf
                strTemp &= "光市" & vbCrLf
                strTemp &= "長門市" & vbCrLf
                strTemp &= "柳井市" & vbCrLf
                strTemp &= "美祢市" & vbCrLf
                strTemp &= "周南市" & vbCrLf
                strTemp &= "山陽小野田市" & vbCrLf
                strTemp &= "大島郡" & vbCrLf
                strTemp &= "周防大島町" & vbCrLf
                strTemp &= "玖珂郡" & vbCrLf
                strTemp &= "和木町" & vbCrLf
                strTemp &= "熊毛郡" & vbCrLf
                strTemp &= "上関町" & vbCrLf
                strTemp &= "田布施町" & vbCrLf
                strTemp &= "平生町" & vbCrLf
                strTemp &= "美祢郡" & vbCrLf
                strTemp &= "美東町" & vbCrLf
                strTemp &= "秋芳町" & vbCrLf
                strTemp &= "阿武郡" & vbCrLf
                strTemp &= "阿武町" & vbCrLf
                strTemp &= "阿東町" & vbCrLf
                ' 四国地方 heading.
                strTemp &= "四国地方" & vbCrLf
                ' 徳島県 part: 33 entries.
                strTemp &= "徳島県" & vbCrLf
                strTemp &= "徳島市" & vbCrLf
                strTemp &= "鳴門市" & vbCrLf
                strTemp &= "小松島市" & vbCrLf
                strTemp &= "阿南市" & vbCrLf
                strTemp &= "吉野川市" & vbCrLf
                strTemp &= "阿波市" & vbCrLf
                strTemp &= "美馬市" & vbCrLf
                strTemp &= "三好市" & vbCrLf
                strTemp &= "勝浦郡" & vbCrLf
                strTemp &= "勝浦町" & vbCrLf
                strTemp &= "上勝町" & vbCrLf
                strTemp &= "名東郡" & vbCrLf
                strTemp &= "佐那河内村" & vbCrLf
                strTemp &= "名西郡" & vbCrLf
                strTemp &= "石井町" & vbCrLf
                strTemp &= "神山町" & vbCrLf
                strTemp &= "那賀郡" & vbCrLf
                strTemp &= "那賀町" & vbCrLf
                strTemp &= "海部郡" & vbCrLf
                strTemp &= "牟岐町" & vbCrLf
                strTemp &= "美波町" & vbCrLf
                strTemp &= "海陽町" & vbCrLf
                strTemp &= "板野郡" & vbCrLf
                strTemp &= "松茂町" & vbCrLf
                strTemp &= "北島町" & vbCrLf
                strTemp &= "藍住町" & vbCrLf
                strTemp &= "板野町" & vbCrLf
                strTemp &= "上板町" & vbCrLf
                strTemp &= "美馬郡" & vbCrLf
                strTemp &= "つるぎ町" & vbCrLf
                strTemp &= "三好郡" & vbCrLf
                strTemp &= "東みよし町" & vbCrLf
                ' 香川県 part: 23 entries.
                strTemp &= "香川県" & vbCrLf
                strTemp &= "高松市" & vbCrLf
                strTemp &= "丸亀市" & vbCrLf
                strTemp &= "坂出市" & vbCrLf
                strTemp &= "善通寺市" & vbCrLf
                strTemp &= "観音寺市" & vbCrLf
                strTemp &= "さぬき市" & vbCrLf
                strTemp &= "東かがわ市" & vbCrLf
                strTemp &= "三豊市" & vbCrLf
                strTemp &= "小豆郡" & vbCrLf
                strTemp &= "土庄町" & vbCrLf
                strTemp &= "小豆島町" & vbCrLf
                strTemp &= "木田郡" & vbCrLf
                strTemp &= "三木町" & vbCrLf
                strTemp &= "香川郡" & vbCrLf
                strTemp &= "直島町" & vbCrLf
                strTemp &= "綾歌郡" & vbCrLf
                strTemp &= "宇多津町" & vbCrLf
                strTemp &= "綾川町" & vbCrLf
                strTemp &= "仲多度郡" & vbCrLf
                strTemp &= "琴平町" & vbCrLf
                strTemp &= "多度津町" & vbCrLf
                strTemp &= "まんのう町" & vbCrLf
                ' 愛媛県 part: 28 entries. 松前町 in it is the same string as the 松前町 in 北海道.
                strTemp &= "愛媛県" & vbCrLf
                strTemp &= "松山市" & vbCrLf
                strTemp &= "今治市" & vbCrLf
                strTemp &= "宇和島市" & vbCrLf
                strTemp &= "八幡浜市" & vbCrLf
                strTemp &= "新居浜市" & vbCrLf
                strTemp &= "西条市" & vbCrLf
                strTemp &= "大洲市" & vbCrLf
                strTemp &= "伊予市" & vbCrLf
                strTemp &= "四国中央市" & vbCrLf
                strTemp &= "西予市" & vbCrLf
                strTemp &= "東温市" & vbCrLf
                strTemp &= "越智郡" & vbCrLf
                strTemp &= "上島町" & vbCrLf
                strTemp &= "上浮穴郡" & vbCrLf
                strTemp &= "久万高原町" & vbCrLf
                strTemp &= "伊予郡" & vbCrLf
                strTemp &= "松前町" & vbCrLf
                strTemp &= "砥部町" & vbCrLf
                strTemp &= "喜多郡" & vbCrLf
                strTemp &= "内子町" & vbCrLf
                strTemp &= "西宇和郡" & vbCrLf
                strTemp &= "伊方町" & vbCrLf
                strTemp &= "北宇和郡" & vbCrLf
                strTemp &= "松野町" & vbCrLf
                strTemp &= "鬼北町" & vbCrLf
                strTemp &= "南宇和郡" & vbCrLf
                strTemp &= "愛南町" & vbCrLf
                ' 高知県 part: 42 entries.
                strTemp &= "高知県" & vbCrLf
                strTemp &= "高知市" & vbCrLf
                strTemp &= "室戸市" & vbCrLf
                strTemp &= "安芸市" & vbCrLf
                strTemp &= "南国市" & vbCrLf
                strTemp &= "土佐市" & vbCrLf
                strTemp &= "須崎市" & vbCrLf
                strTemp &= "宿毛市" & vbCrLf
                strTemp &= "土佐清水市" & vbCrLf
                strTemp &= "四万十市" & vbCrLf
                strTemp &= "香南市" & vbCrLf
                strTemp &= "香美市" & vbCrLf
                strTemp &= "安芸郡" & vbCrLf
                strTemp &= "東洋町" & vbCrLf
                strTemp &= "奈半利町" & vbCrLf
                strTemp &= "田野町" & vbCrLf
                strTemp &= "安田町" & vbCrLf
                strTemp &= "北川村" & vbCrLf
                strTemp &= "馬路村" & vbCrLf
                strTemp &= "芸西村" & vbCrLf
                strTemp &= "長岡郡" & vbCrLf
                strTemp &= "本山町" & vbCrLf
                strTemp &= "大豊町" & vbCrLf
                strTemp &= "土佐郡" & vbCrLf
                strTemp &= "土佐町" & vbCrLf
                strTemp &= "大川村" & vbCrLf
                strTemp &= "吾川郡" & vbCrLf
                strTemp &= "いの町" & vbCrLf
                strTemp &= "春野町" & vbCrLf
                strTemp &= "仁淀川町" & vbCrLf
                strTemp &= "高岡郡" & vbCrLf
                strTemp &= "中土佐町" & vbCrLf
                strTemp &= "佐川町" & vbCrLf
                strTemp &= "越知町" & vbCrLf
                strTemp &= "檮原町" & vbCrLf
                strTemp &= "日高村" & vbCrLf
                strTemp &= "津野町" & vbCrLf
                strTemp &= "四万十町" & vbCrLf
                strTemp &= "幡多郡" & vbCrLf
                strTemp &= "大月町" & vbCrLf
                strTemp &= "三原村" & vbCrLf
                strTemp &= "黒潮町" & vbCrLf
                ' 九州地方 heading. The 沖縄県 part that closes the block has no heading of its own and
                ' follows the 九州地方 parts.
                strTemp &= "九州地方" & vbCrLf
                ' 福岡県 part: 98 entries, the largest prefecture part. 北九州市 and 福岡市 each bring 7
                ' ward entries.
                strTemp &= "福岡県" & vbCrLf
                strTemp &= "北九州市" & vbCrLf
                strTemp &= "門司区" & vbCrLf
                strTemp &= "若松区" & vbCrLf
                strTemp &= "戸畑区" & vbCrLf
                strTemp &= "小倉北区" & vbCrLf
                strTemp &= "小倉南区" & vbCrLf
                strTemp &= "八幡東区" & vbCrLf
                strTemp &= "八幡西区" & vbCrLf
                strTemp &= "福岡市" & vbCrLf
                strTemp &= "東区" & vbCrLf
                strTemp &= "博多区" & vbCrLf
                strTemp &= "中央区" & vbCrLf
                strTemp &= "南区" & vbCrLf
                strTemp &= "西区" & vbCrLf
                strTemp &= "城南区" & vbCrLf
                strTemp &= "早良区" & vbCrLf
                strTemp &= "大牟田市" & vbCrLf
                strTemp &= "久留米市" & vbCrLf
                strTemp &= "直方市" & vbCrLf
                strTemp &= "飯塚市" & vbCrLf
                strTemp &= "田川市" & vbCrLf
                strTemp &= "柳川市" & vbCrLf
                strTemp &= "八女市" & vbCrLf
                strTemp &= "筑後市" & vbCrLf
                strTemp &= "大川市" & vbCrLf
                strTemp &= "行橋市" & vbCrLf
                strTemp &= "豊前市" & vbCrLf
                strTemp &= "中間市" & vbCrLf
                strTemp &= "小郡市" & vbCrLf
                strTemp &= "筑紫野市" & vbCrLf
                strTemp &= "春日市" & vbCrLf
                strTemp &= "大野城市" & vbCrLf
                strTemp &= "宗像市" & vbCrLf
                strTemp &= "太宰府市" & vbCrLf
                strTemp &= "前原市" & vbCrLf
                strTemp &= "古賀市" & vbCrLf
                strTemp &= "福津市" & vbCrLf
                strTemp &= "うきは市" & vbCrLf
                strTemp &= "宮若市" & vbCrLf
                strTemp &= "嘉麻市" & vbCrLf
                strTemp &= "朝倉市" & vbCrLf
                strTemp &= "筑紫郡" & vbCrLf
                strTemp &= "那珂川町" & vbCrLf
                strTemp &= "糟屋郡" & vbCrLf
                strTemp &= "宇美町" & vbCrLf
                strTemp &= "篠栗町" & vbCrLf
                strTemp &= "志免町" & vbCrLf
                strTemp &= "須恵町" & vbCrLf
                strTemp &= "新宮町" & vbCrLf
                strTemp &= "久山町" & vbCrLf
                strTemp &= "粕屋町" & vbCrLf
                strTemp &= "遠賀郡" & vbCrLf
                strTemp &= "芦屋町" & vbCrLf
                strTemp &= "水巻町" & vbCrLf
                strTemp &= "岡垣町" & vbCrLf
                strTemp &= "遠賀町" & vbCrLf
                strTemp &= "鞍手郡" & vbCrLf
                strTemp &= "小竹町" & vbCrLf
                strTemp &= "鞍手町" & vbCrLf
                strTemp &= "嘉穂郡" & vbCrLf
                strTemp &= "桂川町" & vbCrLf
                strTemp &= "朝倉郡" & vbCrLf
                strTemp &= "筑前町" & vbCrLf
                strTemp &= "東峰村" & vbCrLf
                strTemp &= "糸島郡" & vbCrLf
                strTemp &= "二丈町" & vbCrLf
                strTemp &= "志摩町" & vbCrLf
                strTemp &= "三井郡" & vbCrLf
                strTemp &= "大刀洗町" & vbCrLf
                strTemp &= "三潴郡" & vbCrLf
                strTemp &= "大木町" & vbCrLf
                strTemp &= "八女郡" & vbCrLf
                strTemp &= "黒木町" & vbCrLf
                strTemp &= "立花町" & vbCrLf
                ' 広川町 appears here and in 和歌山県.
                strTemp &= "広川町" & vbCrLf
                strTemp &= "矢部村" & vbCrLf
                strTemp &= "星野村" & vbCrLf
                strTemp &= "山門郡" & vbCrLf
                strTemp &= "瀬高町" & vbCrLf
                strTemp &= "山川町" & vbCrLf
                strTemp &= "三池郡" & vbCrLf
                strTemp &= "高田町" & vbCrLf
                strTemp &= "田川郡" & vbCrLf
                strTemp &= "香春町" & vbCrLf
                strTemp &= "添田町" & vbCrLf
                strTemp &= "糸田町" & vbCrLf
                strTemp &= "川崎町" & vbCrLf
                strTemp &= "大任町" & vbCrLf
                strTemp &= "赤村" & vbCrLf
                strTemp &= "福智町" & vbCrLf
                strTemp &= "京都郡" & vbCrLf
                strTemp &= "苅田町" & vbCrLf
                strTemp &= "みやこ町" & vbCrLf
                strTemp &= "築上郡" & vbCrLf
                strTemp &= "吉富町" & vbCrLf
                strTemp &= "上毛町" & vbCrLf
                strTemp &= "築上町" & vbCrLf
                ' 佐賀県 part: 31 entries.
                strTemp &= "佐賀県" & vbCrLf
                strTemp &= "佐賀市" & vbCrLf
                strTemp &= "唐津市" & vbCrLf
                strTemp &= "鳥栖市" & vbCrLf
                strTemp &= "多久市" & vbCrLf
                strTemp &= "伊万里市" & vbCrLf
                strTemp &= "武雄市" & vbCrLf
                strTemp &= "鹿島市" & vbCrLf
                strTemp &= "小城市" & vbCrLf
                strTemp &= "嬉野市" & vbCrLf
                strTemp &= "神埼市" & vbCrLf
                strTemp &= "佐賀郡" & vbCrLf
                strTemp &= "川副町" & vbCrLf
                strTemp &= "東与賀町" & vbCrLf
                strTemp &= "久保田町" & vbCrLf
                strTemp &= "神埼郡" & vbCrLf
                strTemp &= "吉野ヶ里町" & vbCrLf
                strTemp &= "三養基郡" & vbCrLf
                strTemp &= "基山町" & vbCrLf
                strTemp &= "上峰町" & vbCrLf
                strTemp &= "みやき町" & vbCrLf
                strTemp &= "東松浦郡" & vbCrLf
                strTemp &= "玄海町" & vbCrLf
                strTemp &= "西松浦郡" & vbCrLf
                strTemp &= "有田町" & vbCrLf
                strTemp &= "杵島郡" & vbCrLf
                strTemp &= "大町町" & vbCrLf
                strTemp &= "江北町" & vbCrLf
                strTemp &= "白石町" & vbCrLf
                strTemp &= "藤津郡" & vbCrLf
                strTemp &= "太良町" & vbCrLf
                ' 長崎県 part: 28 entries.
                strTemp &= "長崎県" & vbCrLf
                strTemp &= "長崎市" & vbCrLf
                strTemp &= "佐世保市" & vbCrLf
                strTemp &= "島原市" & vbCrLf
                strTemp &= "諫早市" & vbCrLf
                strTemp &= "大村市" & vbCrLf
                strTemp &= "平戸市" & vbCrLf
                strTemp &= "松浦市" & vbCrLf
                strTemp &= "対馬市" & vbCrLf
                strTemp &= "壱岐市" & vbCrLf
                strTemp &= "五島市" & vbCrLf
                strTemp &= "西海市" & vbCrLf
                strTemp &= "雲仙市" & vbCrLf
                strTemp &= "南島原市" & vbCrLf
                strTemp &= "西彼杵郡" & vbCrLf
                strTemp &= "長与町" & vbCrLf
                strTemp &= "時津町" & vbCrLf
                strTemp &= "東彼杵郡" & vbCrLf
                strTemp &= "東彼杵町" & vbCrLf
                strTemp &= "川棚町" & vbCrLf
                strTemp &= "波佐見町" & vbCrLf
                strTemp &= "北松浦郡" & vbCrLf
                strTemp &= "小値賀町" & vbCrLf
                strTemp &= "江迎町" & vbCrLf
                strTemp &= "鹿町町" & vbCrLf
                strTemp &= "佐々町" & vbCrLf
                strTemp &= "南松浦郡" & vbCrLf
                strTemp &= "新上五島町" & vbCrLf
                ' 熊本県 part: 59 entries. 高森町 and 小国町 in it repeat names listed in 長野県 and 山形県.
                strTemp &= "熊本県" & vbCrLf
                strTemp &= "熊本市" & vbCrLf
                strTemp &= "八代市" & vbCrLf
                strTemp &= "人吉市" & vbCrLf
                strTemp &= "荒尾市" & vbCrLf
                strTemp &= "水俣市" & vbCrLf
                strTemp &= "玉名市" & vbCrLf
                strTemp &= "山鹿市" & vbCrLf
                strTemp &= "菊池市" & vbCrLf
                strTemp &= "宇土市" & vbCrLf
                strTemp &= "上天草市" & vbCrLf
                strTemp &= "宇城市" & vbCrLf
                strTemp &= "阿蘇市" & vbCrLf
                strTemp &= "天草市" & vbCrLf
                strTemp &= "合志市" & vbCrLf
                strTemp &= "下益城郡" & vbCrLf
                strTemp &= "城南町" & vbCrLf
                strTemp &= "富合町" & vbCrLf
                strTemp &= "美里町" & vbCrLf
                strTemp &= "玉名郡" & vbCrLf
                strTemp &= "玉東町" & vbCrLf
                strTemp &= "南関町" & vbCrLf
                strTemp &= "長洲町" & vbCrLf
                strTemp &= "和水町" & vbCrLf
                strTemp &= "鹿本郡" & vbCrLf
                strTemp &= "植木町" & vbCrLf
                strTemp &= "菊池郡" & vbCrLf
                strTemp &= "大津町" & vbCrLf
                strTemp &= "菊陽町" & vbCrLf
                strTemp &= "阿蘇郡" & vbCrLf
                strTemp &= "南小国町" & vbCrLf
                strTemp &= "小国町" & vbCrLf
                strTemp &= "産山村" & vbCrLf
                strTemp &= "高森町" & vbCrLf
                strTemp &= "西原村" & vbCrLf
                strTemp &= "南阿蘇村" & vbCrLf
                strTemp &= "上益城郡" & vbCrLf
                strTemp &= "御船町" & vbCrLf
                strTemp &= "嘉島町" & vbCrLf
                strTemp &= "益城町" & vbCrLf
                strTemp &= "甲佐町" & vbCrLf
                strTemp &= "山都町" & vbCrLf
                strTemp &= "八代郡" & vbCrLf
                strTemp &= "氷川町" & vbCrLf
                strTemp &= "葦北郡" & vbCrLf
                strTemp &= "芦北町" & vbCrLf
                strTemp &= "津奈木町" & vbCrLf
                strTemp &= "球磨郡" & vbCrLf
                strTemp &= "錦町" & vbCrLf
                strTemp &= "多良木町" & vbCrLf
                strTemp &= "湯前町" & vbCrLf
                strTemp &= "水上村" & vbCrLf
                strTemp &= "相良村" & vbCrLf
                strTemp &= "五木村" & vbCrLf
                strTemp &= "山江村" & vbCrLf
                strTemp &= "球磨村" & vbCrLf
                strTemp &= "あさぎり町" & vbCrLf
                strTemp &= "天草郡" & vbCrLf
                strTemp &= "苓北町" & vbCrLf
                ' 大分県 part: 22 entries.
                strTemp &= "大分県" & vbCrLf
                strTemp &= "大分市" & vbCrLf
                strTemp &= "別府市" & vbCrLf
                strTemp &= "中津市" & vbCrLf
                strTemp &= "日田市" & vbCrLf
                strTemp &= "佐伯市" & vbCrLf
                strTemp &= "臼杵市" & vbCrLf
                strTemp &= "津久見市" & vbCrLf
                strTemp &= "竹田市" & vbCrLf
                strTemp &= "豊後高田市" & vbCrLf
                strTemp &= "杵築市" & vbCrLf
                strTemp &= "宇佐市" & vbCrLf
                strTemp &= "豊後大野市" & vbCrLf
                strTemp &= "由布市" & vbCrLf
                strTemp &= "国東市" & vbCrLf
                strTemp &= "東国東郡" & vbCrLf
                strTemp &= "姫島村" & vbCrLf
                strTemp &= "速見郡" & vbCrLf
                strTemp &= "日出町" & vbCrLf
                strTemp &= "玖珠郡" & vbCrLf
                strTemp &= "九重町" & vbCrLf
                strTemp &= "玖珠町" & vbCrLf
                ' 宮崎県 part: 40 entries.
                strTemp &= "宮崎県" & vbCrLf
                strTemp &= "宮崎市" & vbCrLf
                strTemp &= "都城市" & vbCrLf
                strTemp &= "延岡市" & vbCrLf
                strTemp &= "日南市" & vbCrLf
                strTemp &= "小林市" & vbCrLf
                strTemp &= "日向市" & vbCrLf
                strTemp &= "串間市" & vbCrLf
                strTemp &= "西都市" & vbCrLf
                strTemp &= "えびの市" & vbCrLf
                strTemp &= "宮崎郡" & vbCrLf
                strTemp &= "清武町" & vbCrLf
                strTemp &= "南那珂郡" & vbCrLf
                strTemp &= "北郷町" & vbCrLf
                strTemp &= "南郷町" & vbCrLf
                strTemp &= "北諸県郡" & vbCrLf
                strTemp &= "三股町" & vbCrLf
                strTemp &= "西諸県郡" & vbCrLf
                strTemp &= "高原町" & vbCrLf
                strTemp &= "野尻町" & vbCrLf
                strTemp &= "東諸県郡" & vbCrLf
                strTemp &= "国富町" & vbCrLf
                strTemp &= "綾町" & vbCrLf
                strTemp &= "児湯郡" & vbCrLf
                strTemp &= "高鍋町" & vbCrLf
                strTemp &= "新富町" & vbCrLf
                strTemp &= "西米良村" & vbCrLf
                strTemp &= "木城町" & vbCrLf
                strTemp &= "川南町" & vbCrLf
                strTemp &= "都農町" & vbCrLf
                strTemp &= "東臼杵郡" & vbCrLf
                strTemp &= "門川町" & vbCrLf
                strTemp &= "北川町" & vbCrLf
                strTemp &= "諸塚村" & vbCrLf
                strTemp &= "椎葉村" & vbCrLf
                strTemp &= "美郷町" & vbCrLf
                strTemp &= "西臼杵郡" & vbCrLf
                strTemp &= "高千穂町" & vbCrLf
                strTemp &= "日之影町" & vbCrLf
                strTemp &= "五ヶ瀬町" & vbCrLf
                ' 鹿児島県 part: 61 entries.
                strTemp &= "鹿児島県" & vbCrLf
                strTemp &= "鹿児島市" & vbCrLf
                strTemp &= "鹿屋市" & vbCrLf
                strTemp &= "枕崎市" & vbCrLf
                strTemp &= "阿久根市" & vbCrLf
                strTemp &= "出水市" & vbCrLf
                strTemp &= "大口市" & vbCrLf
                strTemp &= "指宿市" & vbCrLf
                strTemp &= "西之表市" & vbCrLf
                strTemp &= "垂水市" & vbCrLf
                strTemp &= "薩摩川内市" & vbCrLf
                strTemp &= "日置市" & vbCrLf
                strTemp &= "曽於市" & vbCrLf
                strTemp &= "霧島市" & vbCrLf
                strTemp &= "いちき串木野市" & vbCrLf
                strTemp &= "南さつま市" & vbCrLf
                strTemp &= "志布志市" & vbCrLf
                strTemp &= "奄美市" & vbCrLf
                strTemp &= "鹿児島郡" & vbCrLf
                strTemp &= "三島村" & vbCrLf
                strTemp &= "十島村" & vbCrLf
                strTemp &= "揖宿郡" & vbCrLf
                strTemp &= "頴娃町" & vbCrLf
                strTemp &= "川辺郡" & vbCrLf
                strTemp &= "知覧町" & vbCrLf
                strTemp &= "川辺町" & vbCrLf
                strTemp &= "薩摩郡" & vbCrLf
                strTemp &= "さつま町" & vbCrLf
                strTemp &= "出水郡" & vbCrLf
                strTemp &= "長島町" & vbCrLf
                strTemp &= "伊佐郡" & vbCrLf
                strTemp &= "菱刈町" & vbCrLf
                strTemp &= "姶良郡" & vbCrLf
                strTemp &= "加治木町" & vbCrLf
                strTemp &= "姶良町" & vbCrLf
                strTemp &= "蒲生町" & vbCrLf
                strTemp &= "湧水町" & vbCrLf
                strTemp &= "曽於郡" & vbCrLf
                strTemp &= "大崎町" & vbCrLf
                strTemp &= "肝属郡" & vbCrLf
                strTemp &= "東串良町" & vbCrLf
                strTemp &= "錦江町" & vbCrLf
                strTemp &= "南大隅町" & vbCrLf
                strTemp &= "肝付町" & vbCrLf
                strTemp &= "熊毛郡" & vbCrLf
                strTemp &= "中種子町" & vbCrLf
                strTemp &= "南種子町" & vbCrLf
                strTemp &= "上屋久町" & vbCrLf
                strTemp &= "屋久町" & vbCrLf
                strTemp &= "大島郡" & vbCrLf
                strTemp &= "大和村" & vbCrLf
                strTemp &= "宇検村" & vbCrLf
                strTemp &= "瀬戸内町" & vbCrLf
                strTemp &= "龍郷町" & vbCrLf
                strTemp &= "喜界町" & vbCrLf
                strTemp &= "徳之島町" & vbCrLf
                strTemp &= "天城町" & vbCrLf
                strTemp &= "伊仙町" & vbCrLf
                strTemp &= "和泊町" & vbCrLf
                strTemp &= "知名町" & vbCrLf
                strTemp &= "与論町" & vbCrLf
                ' 沖縄県 part: 47 entries, the last part of the block.
                strTemp &= "沖縄県" & vbCrLf
                strTemp &= "那覇市" & vbCrLf
                strTemp &= "宜野湾市" & vbCrLf
                strTemp &= "石垣市" & vbCrLf
                strTemp &= "浦添市" & vbCrLf
                strTemp &= "名護市" & vbCrLf
                strTemp &= "糸満市" & vbCrLf
                strTemp &= "沖縄市" & vbCrLf
                strTemp &= "豊見城市" & vbCrLf
                strTemp &= "うるま市" & vbCrLf
                strTemp &= "宮古島市" & vbCrLf
                strTemp &= "南城市" & vbCrLf
                strTemp &= "国頭郡" & vbCrLf
                strTemp &= "国頭村" & vbCrLf
                strTemp &= "大宜味村" & vbCrLf
                strTemp &= "東村" & vbCrLf
                strTemp &= "今帰仁村" & vbCrLf
                strTemp &= "本部町" & vbCrLf
                strTemp &= "恩納村" & vbCrLf
                strTemp &= "宜野座村" & vbCrLf
                strTemp &= "金武町" & vbCrLf
                strTemp &= "伊江村" & vbCrLf
                strTemp &= "中頭郡" & vbCrLf
                strTemp &= "読谷村" & vbCrLf
                strTemp &= "嘉手納町" & vbCrLf
                strTemp &= "北谷町" & vbCrLf
                strTemp &= "北中城村" & vbCrLf
                strTemp &= "中城村" & vbCrLf
                strTemp &= "西原町" & vbCrLf
                strTemp &= "島尻郡" & vbCrLf
                strTemp &= "与那原町" & vbCrLf
                strTemp &= "南風原町" & vbCrLf
                strTemp &= "渡嘉敷村" & vbCrLf
                strTemp &= "座間味村" & vbCrLf
                strTemp &= "粟国村" & vbCrLf
                strTemp &= "渡名喜村" & vbCrLf
                strTemp &= "南大東村" & vbCrLf
                strTemp &= "北大東村" & vbCrLf
                strTemp &= "伊平屋村" & vbCrLf
                strTemp &= "伊是名村" & vbCrLf
                strTemp &= "久米島町" & vbCrLf
                strTemp &= "八重瀬町" & vbCrLf
                strTemp &= "宮古郡" & vbCrLf
                strTemp &= "多良間村" & vbCrLf
                strTemp &= "八重山郡" & vbCrLf
                strTemp &= "竹富町" & vbCrLf
                ' Last entry. Its vbCrLf is the final character of the block, so the 地名 text
                ' handed to Form2 ends with a line break, like every other genre.
                strTemp &= "与那国町" & vbCrLf
        End Select
        ' Holds the block until the next selection or until Button2 copies it out. Nothing else
        ' clears it.
        strSupport = strTemp
    End Sub

    ''' <summary>
    ''' Shows the selected sub-keyword block in Form2, but only when the stored-key check passed. In
    ''' free mode, both answers to the prompt end the handler without opening Form2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' False both in free mode and whenever fuc_ninsyo returned before setting it.
        If blnNincho = False Then
            ' The question asks whether to continue without viewing the product page. "No" opens
            ' the page and "Yes" skips it, and neither answer goes on to Form2.
            If MsgBox("無料版では利用できません。" & vbCrLf & vbCrLf & "正規版の案内を見ずに、処理を継続しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                ' The "No" answer opens the product page through the shell. The handler then ends,
                ' so Form2 is not shown in this branch.
                System.Diagnostics.Process.Start("http://tool.vendor.example/url/biz.cgi?ii")

                ' Leaves before the Form2 lines below, which must stay unreachable while blnNincho
                ' is False.
                Exit Sub
            Else
                ' Moves focus back to the genre list. The user is not told anything more in this
                ' branch.
                ComboBox1.Focus()
                ' Same early exit as the "No" branch. Without it, control would fall out of the If
                ' and reach Form2.ShowDialog, opening the sub-keyword dialog in free mode.
                Exit Sub
            End If
        End If

        ' If no genre has been chosen, strSupport is still Nothing. Assigning Nothing to a
        ' TextBox's Text leaves it empty.
        Form2.TextBox1.Text = strSupport
        ' Modal. Form1 waits here until Form2 closes.
        Form2.ShowDialog()
    End Sub
End Class
