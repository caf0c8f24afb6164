''' <summary>
''' Shared helpers for the tool. The registry wrappers keep the last file used, MdirSet prepares the
''' working folders, and Save and Load read and write one assessment as tagged text lines.
''' </summary>
Module Module2
    '＋＋＋＋＋＋レジストリー用＋＋＋＋＋＋＋
    Public Sub MRegKeySet(ByVal St As String, ByVal Sdata As String)
        ' Any exception from opening or writing the key is caught and shown in a message box. The
        ' caller then carries on as though the value had been stored.
        Try
            ' In VB, comparing a String to Nothing with = is also true for "". An empty name or
            ' value is therefore never written, and the value already stored is kept.
            If St = Nothing Or Sdata = Nothing Then Exit Sub
            ' CreateSubKey opens the subkey named by MRegkey under HKEY_CURRENT_USER and creates
            ' it when absent, so the first write on a new user profile needs no setup step.
            Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(MRegkey)
            ' SetValue with a String writes a string value. Writing the same name again replaces
            ' the earlier value, so only the latest entry is kept.
            regkey.SetValue(St, Sdata)
            ' Closing releases the key handle at once instead of leaving it to the garbage
            ' collector.
            regkey.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Err:RegKeyLoad")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the stored value as text. It returns "" when the subkey is missing and the literal
    ''' text "Nothing" when only the value is missing, so callers must test for both.
    ''' </summary>
    Public Function MRegKeyLoad(ByVal Sdata As String)
        ' With no As clause the function's return type is Object. Every path below returns a
        ' String inside it.
        Dim str As String = ""
        Try
            Dim regkey As Microsoft.Win32.RegistryKey
            ' Opened with write access although this routine only reads.
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(MRegkey, True)
            ' OpenSubKey gives Nothing when the subkey has never been created, for example before
            ' the first MRegKeySet call on this user profile. That is how the "" result arises.
            If regkey Is Nothing Then
                Return ""
            End If
            ' The default "Nothing" is returned as ordinary text, not as a null reference.
            str = regkey.GetValue(Sdata, "Nothing")
            ' Assigning to the function name sets the result without leaving the function, so the
            ' key is still closed on the next line.
            MRegKeyLoad = str
            regkey.Close()
        Catch ex As Exception
            ' On failure the caller gets whatever str held at that moment, normally "".
            MRegKeyLoad = str
            ' The caption is the same one MRegKeySet uses, so the message alone does not show
            ' whether a read or a write failed.
            MessageBox.Show(ex.Message, "Err:RegKeyLoad")
        End Try
    End Function
    '----------------------------------------------
    '--- E-mail format Check
    Public Function MailInChck(ByVal TM As String) As String
        Dim Rt As String = "No"
        '正しい？
        If System.Text.RegularExpressions.Regex.IsMatch(TM, "^[A-Z0-9._%+-]+@[A-Z0-9.-]+\.[A-Z]{2,}$", System.Text.RegularExpressions.RegexOptions.IgnoreCase) Then
            '正しい
            Rt = "Ok"
        Else
            '正しくない
        End If
        ' Callers receive the text "Ok" or "No" rather than a Boolean and must compare against
        ' exactly that spelling and capitalisation.
        Return Rt
    End Function
    ''２＞Wait・指定変数（単位mS・入力変数）（戻り値なし）
    Public Sub SreepTime(ByVal Mt As Long)
        ' CInt throws OverflowException when Mt is above Integer.MaxValue. Thread.Sleep waits
        ' forever on -1 and throws on other negative values.
        System.Threading.Thread.Sleep(CInt(Mt))  'ウエイト入れる
    End Sub
    ''' <summary>
    ''' Makes sure MDirectory and its data, picture and work subfolders exist, with one notice per
    ''' created folder. It then switches the process's current directory into data.
    ''' </summary>
    Public Sub MdirSet()
        ' A failure at any step skips every later step, including the change of current directory,
        ' and is only reported.
        Try
            ' Only the Else branch does work, so an existing folder is left as it is and produces
            ' no notice.
            If System.IO.Directory.Exists(MDirectory) Then
            Else
                ' CreateDirectory also creates any missing parent folders in MDirectory's path, so
                ' a nested path works on a fresh machine.
                System.IO.Directory.CreateDirectory(MDirectory)
                ' The notice is modal, so startup pauses until the user presses OK. On a first run
                ' up to four such notices appear one after another.
                System.Windows.Forms.MessageBox.Show(MDirectory + "　フォルダーを作成しました。",
        "確認",
        System.Windows.Forms.MessageBoxButtons.OK,
        System.Windows.Forms.MessageBoxIcon.Information)
            End If
            ' Windows accepts both "/" and "\" as separators, so these paths match the "\data"
            ' used below.
            If System.IO.Directory.Exists(MDirectory + "/data") Then
            Else
                ' data is handled before picture and work, so the notices always come in this
                ' order. An exception here means picture and work are not attempted.
                System.IO.Directory.CreateDirectory(MDirectory + "/data")
                System.Windows.Forms.MessageBox.Show(MDirectory + "/data　フォルダーを作成しました。",
        "確認",
        System.Windows.Forms.MessageBoxButtons.OK,
        System.Windows.Forms.MessageBoxIcon.Information)
                ' Only creating the data folder sets this flag. Creating the other folders leaves
                ' it unchanged.
                MDirectoryFg = "新規作成"
            End If
            ' picture is checked on its own, so if only this folder has been removed it is
            ' recreated with its own notice while the others stay silent.
            If System.IO.Directory.Exists(MDirectory + "/picture") Then
            Else
                System.IO.Directory.CreateDirectory(MDirectory + "/picture")
                System.Windows.Forms.MessageBox.Show(MDirectory + "/picture　フォルダーを作成しました。",
    "確認",
    System.Windows.Forms.MessageBoxButtons.OK,
    System.Windows.Forms.MessageBoxIcon.Information)
            End If
            ' work follows the same pattern. If creating MDirectory threw, none of the three
            ' subfolders is created.
            If System.IO.Directory.Exists(MDirectory + "/work") Then
            Else
                System.IO.Directory.CreateDirectory(MDirectory + "/work")
                System.Windows.Forms.MessageBox.Show(MDirectory + "/work　フォルダーを作成しました。",
    "確認",
    System.Windows.Forms.MessageBoxButtons.OK,
    System.Windows.Forms.MessageBoxIcon.Information)
            End If
            ' After this call, relative file names used by Save and Load resolve inside the data
            ' folder. The setting is process-wide.
            System.IO.Directory.SetCurrentDirectory(MDirectory & "\data")
        Catch ex As Exception
            ' After this message the process keeps the current directory it had before, so
            ' relative names in Save and Load resolve there and not in data.
            MessageBox.Show(ex.Message, "Err:DirectorySet")
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then saves the current file and records its name so the next start
    ''' can reopen it.
    ''' </summary>
    Public Sub AppEnd()
        ' Ret holds the button the user pressed; only Yes leads to any action.
        Dim Ret As DialogResult
        ' The current file name is shown above the question, so with an empty name the first line
        ' of the message is blank.
        Ret = MessageBox.Show(MHyoukaFName & vbCrLf & "終了しますか？", "確認", MessageBoxButtons.YesNo)
        ' Choosing No returns without saving or exiting, and every form stays as it was.
        If Ret = DialogResult.Yes Then
            ' Application.Exit returns to the caller, so with an empty name the routine ends here
            ' and nothing is saved or recorded.
            If MHyoukaFName = "" Then
                Application.Exit()
                Exit Sub
            End If
            ' The save runs before the name is recorded, so the recorded name points at the file
            ' just written.
            ManagementCDataSave()
            ' ManagementCDataSave catches its own errors, so this line runs and records the name
            ' even when the save failed. MRegKeyLoad reads it back under the same value name.
            MRegKeySet("継続ファイル", MHyoukaFName)
            ' The save and the registry write above have both finished before Exit asks the forms
            ' to close.
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the whole file named by MHyoukaFName, one "[tag]value" per line, in the fixed order
    ''' the loader expects.
    ''' </summary>
    Public Sub ManagementCDataSave()
        ' Errors such as a locked file or an invalid path are caught below and only reported.
        ' Saving reads the module fields but never changes them.
        Try
            ' Without a name there is no file to write, so the user is told and the file system is
            ' left unchanged.
            If MHyoukaFName = "" Then
                MessageBox.Show("ファイル名が不明です。", "エラー")
                Exit Sub
            End If
            '＋＋＋＋＋保存＋＋＋＋＋＋＋
            '戦略性を採点表として表示するファイル
            Dim sw = New System.IO.StreamWriter(MHyoukaFName)
            ' Dash lines contain no "]", so the loader skips them. The headings shown after
            ' loading are produced by the loader itself.
            sw.WriteLine("--法人--------------------------------------------------------")
            ' Header fields are written as they are, without the "#" replacement used for section
            ' texts, so they are expected to hold no line breaks.
            sw.WriteLine("[法人]" & HoujinName)
            sw.WriteLine("[法人読み]" & HoujinNameYomi)
            sw.WriteLine("[法人代表理事]" & DaihyoName)
            sw.WriteLine("[法人TEL]" & HoujinTEL)
            sw.WriteLine("[法人HP]" & HoujinHP)
            ' Each header tag maps to one field in the loader's chain. Adding a new header tag
            ' here also needs a matching branch there, or the value is only listed and never
            ' stored.
            sw.WriteLine("[担当者名]" & TantouName)
            ' This must stay the last tag of the header block, because the loader adds the section
            ' 1 heading right after reading it.
            sw.WriteLine("[担当者役職]" & TantouYaku)
            ' St is reused for every multi-line text below and is overwritten before each use.
            Dim St As String
            sw.WriteLine("--１．法人使命--------------------------------------------------------")
            ' A Nothing string also equals "" in VB, so this test also keeps Nothing away from
            ' Replace.
            If HoujinShimei = "" Then
                ' An empty text still writes its tag. Loading then sets the field to "" instead of
                ' keeping a value left over from an earlier file.
                sw.WriteLine("[法人使命]")
            Else
                ' Line breaks become "#" so that each field stays on one line. A "#" typed by the
                ' user comes back as a line break after loading.
                St = HoujinShimei.Replace(vbCrLf, "#").Replace(vbLf, "#")
                ' vbCrLf is replaced before vbLf. "a" & vbCrLf & "b" becomes "a#b", whereas
                ' replacing vbLf first would leave a stray carriage return before the "#".
                sw.WriteLine("[法人使命]" & St)
            End If
            ' ToString writes the integer as plain digits, for example 15, which Integer.Parse in
            ' the loader reads back.
            sw.WriteLine("[法人使命評価]" & HoujinShimeiHiyouka.ToString)
            ' Smono builds one list line and must be emptied again before each section's list.
            Dim Smono As String = ""
            ' Slots 1 to 20 are written in order, each followed by a comma, e.g. "1,0,2,...,0,".
            ' Slot 0 is never written. The loader keeps a value only if a comma follows it, so the
            ' trailing comma must stay.
            For i As Integer = 1 To 20
                ' & turns each number into text, so twenty values give a line with exactly twenty
                ' commas.
                Smono = Smono & Mhyouka(i) & ","
            Next
            sw.WriteLine("[法人使命リスト]" & Smono)
            ' The self-assessment closes each section. The loader adds the next section's heading
            ' after it, so each section's last tag must stay last.
            sw.WriteLine("[使命自己評価]" & ShimeiJikoHiyouka.ToString)
            '目的
            sw.WriteLine("--２．法人目的--------------------------------------------------------")
            ' Same pattern as section 1: an empty text still writes a bare tag.
            If HoujinMokuteki = "" Then
                sw.WriteLine("[法人目的]")
            Else
                St = HoujinMokuteki.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[法人目的]" & St)
            End If
            '定款目的
            If TeikanMokuteki = "" Then
                ' 定款目的 has its own tag and line. It is written after 法人目的 with the same "#"
                ' replacement.
                sw.WriteLine("[定款目的]")
            Else
                St = TeikanMokuteki.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[定款目的]" & St)
            End If
            ' The loader assigns each field by its tag whatever the line order. Only the headings
            ' it inserts into the list depend on the order written here.
            sw.WriteLine("[法人目的評価]" & MokutekiHiyouka.ToString)
            ' This reset is needed. Without it this line would repeat section 1's twenty values
            ' ahead of the new ones, and the loader would fill Mokuteki from the wrong values.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & Mokuteki(i) & ","
            Next
            ' 法人目的評価リスト is the tag the loader uses to fill Mokuteki.
            sw.WriteLine("[法人目的評価リスト]" & Smono)
            sw.WriteLine("[目的自己評価]" & MokutekiJikoHiyouka.ToString)
            '事業組立（戦略性組立）
            sw.WriteLine("--３．事業組立--------------------------------------------------------")
            '活動種類
            If 活動種類s = "" Then
                ' 活動種類 and 実施事業 are two separate texts for section 3, each on its own line.
                sw.WriteLine("[活動種類]")
            Else
                St = 活動種類s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[活動種類]" & St)
            End If
            '実施事業
            If 実施事業s = "" Then
                sw.WriteLine("[実施事業]")
            Else
                St = 実施事業s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[実施事業]" & St)
            End If
            ' The score comes before the list. The self score follows the list and closes the
            ' section.
            sw.WriteLine("[事業組立評価点]" & 事業組立評価点i.ToString)
            ' Reset again so this section's list holds only 事業組立評価 values.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & 事業組立評価(i) & ","
            Next
            sw.WriteLine("[事業組立評価リスト]" & Smono)
            ' 事業組立自己評価点 is the tag after which the loader inserts the section 4 heading.
            sw.WriteLine("[事業組立自己評価点]" & 事業組立自己評価点i.ToString)
            '組織
            sw.WriteLine("--４．組織--------------------------------------------------------")
            '組織構成
            If 組織構成s = "" Then
                ' Section 4 holds a single text, 組織構成s, unlike sections 2 and 3, which hold two
                ' each.
                sw.WriteLine("[組織構成]")
            Else
                St = 組織構成s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[組織構成]" & St)
            End If
            sw.WriteLine("[組織構成評価点]" & 組織構成評価点i.ToString)
            ' 組織構成 here is the integer array, while 組織構成s above is the text. Both are written,
            ' each under its own tag.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & 組織構成(i) & ","
            Next
            sw.WriteLine("[組織構成評価リスト]" & Smono)
            ' Closing tag of section 4. The loader adds the section 5 heading after it.
            sw.WriteLine("[組織構成自己評価点]" & 組織構成自己評価点i.ToString)
            '組織組立
            sw.WriteLine("--５．組織組立--------------------------------------------------------")
            ' Section 5 has one text like section 4, but its two scores are written in the swapped
            ' order described below.
            If 組織組立s = "" Then
                sw.WriteLine("[組織組立]")
            Else
                St = 組織組立s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[組織組立]" & St)
            End If
            ' In this section the self-assessment comes before the list and 組織組立評価点 comes last.
            ' The loader adds the section 6 heading after 組織組立評価点, so this order must be kept.
            sw.WriteLine("[組織組立自己評価点]" & 組織組立自己評価点i.ToString)
            ' Reset before building the 組織組立 list.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & 組織組立(i) & ","
            Next
            ' The tag 組織組立評価リスト fills the 組織組立 array on load.
            sw.WriteLine("[組織組立評価リスト]" & Smono)
            ' This must remain the last tag of section 5, for the reason given above.
            sw.WriteLine("[組織組立評価点]" & 組織組立評価点i.ToString)
            'マネジメント
            sw.WriteLine("--６．マネジメント--------------------------------------------------------")
            ' Sections 6 to 12 all follow the section 4 layout: text, score, list, then self score
            ' last.
            If マネジメントs = "" Then
                sw.WriteLine("[マネジメント]")
            Else
                St = マネジメントs.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[マネジメント]" & St)
            End If
            sw.WriteLine("[マネジメント評価点]" & マネジメント評価点i.ToString)
            ' Reset so the マネジメント list starts empty.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & マネジメント(i) & ","
            Next
            sw.WriteLine("[マネジメント評価リスト]" & Smono)
            ' マネジメント自己評価点 triggers the section 7 heading in the loader.
            sw.WriteLine("[マネジメント自己評価点]" & マネジメント自己評価点i.ToString)
            'ロジックモデル
            sw.WriteLine("--７．ロジックモデル--------------------------------------------------------")
            ' The text is written with the same "#" replacement as in the earlier sections.
            If ロジックモデルs = "" Then
                sw.WriteLine("[ロジックモデル]")
            Else
                St = ロジックモデルs.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[ロジックモデル]" & St)
            End If
            sw.WriteLine("[ロジックモデル評価点]" & ロジックモデル評価点i.ToString)
            ' Reset before the ロジックモデル list.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & ロジックモデル(i) & ","
            Next
            sw.WriteLine("[ロジックモデル評価リスト]" & Smono)
            ' ロジックモデル自己評価点 closes section 7 and triggers the section 8 heading.
            sw.WriteLine("[ロジックモデル自己評価点]" & ロジックモデル自己評価点i.ToString)
            'ビジネスモデル
            sw.WriteLine("--８．ビジネスモデル--------------------------------------------------------")
            ' Same layout as section 6, using the ビジネスモデル fields.
            If ビジネスモデルs = "" Then
                sw.WriteLine("[ビジネスモデル]")
            Else
                St = ビジネスモデルs.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[ビジネスモデル]" & St)
            End If
            sw.WriteLine("[ビジネスモデル評価点]" & ビジネスモデル評価点i.ToString)
            ' Reset before the ビジネスモデル list.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & ビジネスモデル(i) & ","
            Next
            sw.WriteLine("[ビジネスモデル評価リスト]" & Smono)
            ' Closes section 8. The loader adds the section 9 heading after it.
            sw.WriteLine("[ビジネスモデル自己評価点]" & ビジネスモデル自己評価点i.ToString)
            '監査情報
            sw.WriteLine("--９．監査・情報--------------------------------------------------------")
            ' The dashed heading above joins two words with ・, but every tag in this section uses
            ' 監査情報 without it.
            If 監査情報s = "" Then
                sw.WriteLine("[監査情報]")
            Else
                St = 監査情報s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[監査情報]" & St)
            End If
            sw.WriteLine("[監査情報評価点]" & 監査情報評価点i.ToString)
            ' Reset before the 監査情報 list.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & 監査情報(i) & ","
            Next
            sw.WriteLine("[監査情報評価リスト]" & Smono)
            ' Closes section 9 and triggers the section 10 heading on load.
            sw.WriteLine("[監査情報自己評価点]" & 監査情報自己評価点i.ToString)
            '改善改革
            sw.WriteLine("--１０．改善改革--------------------------------------------------------")
            ' Same layout again, using the 改善改革 fields.
            If 改善改革s = "" Then
                sw.WriteLine("[改善改革]")
            Else
                St = 改善改革s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[改善改革]" & St)
            End If
            sw.WriteLine("[改善改革評価点]" & 改善改革評価点i.ToString)
            ' Reset before the 改善改革 list.
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & 改善改革(i) & ","
            Next
            sw.WriteLine("[改善改革評価リスト]" & Smono)
            ' Closes section 10. The loader adds the section 11 heading after it.
            sw.WriteLine("[改善改革自己評価点]" & 改善改革自己評価点i.ToString)
            '内部外部評価
            sw.WriteLine("--１１．内部外部評価--------------------------------------------------------")
            ' The loader compares whole tags, so the text tag 内部外部評価 does not clash with 内部外部評価点
            ' or 内部外部評価リスト.
            If 内部外部評価s = "" Then
                sw.WriteLine("[内部外部評価]")
            Else
                St = 内部外部評価s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[内部外部評価]" & St)
            End If
            sw.WriteLine("[内部外部評価点]" & 内部外部評価点i.ToString)
            Smono = ""
            For i As Integer = 1 To 20
                Smono = Smono & 内部外部評価(i) & ","
            Next
            sw.WriteLine("[内部外部評価リスト]" & Smono)
            ' This self-score tag is 内部外部自己評価点, shorter than the other tags of the section. The
            ' loader compares this exact text, so renaming it on one side alone stops this field
            ' from loading.
            sw.WriteLine("[内部外部自己評価点]" & 内部外部自己評価点i.ToString)
            '評価
            sw.WriteLine("--１２．評価--------------------------------------------------------")
            ' Section 12 has the shortest tags: 評価, 評価点, 評価リスト and 自己評価点. Whole-tag comparison
            ' keeps them apart.
            If 評価s = "" Then
                sw.WriteLine("[評価]")
            Else
                St = 評価s.Replace(vbCrLf, "#").Replace(vbLf, "#")
                sw.WriteLine("[評価]" & St)
            End If
            sw.WriteLine("[評価点]" & 評価点i.ToString)
            Smono = ""
            ' Reset before the 評価 list, which is the last list in the file.
            For i As Integer = 1 To 20
                Smono = Smono & 評価(i) & ","
            Next
            sw.WriteLine("[評価リスト]" & Smono)
            ' This is the last data line. The loader adds its END entry after reading it.
            sw.WriteLine("[自己評価点]" & 自己評価点i.ToString)
            ' The loader matches no tag here, so this line only marks the end for a reader of the
            ' file.
            sw.WriteLine("--END--------------------------------------------------------")
            ' Close flushes the buffered lines to disk and releases the file so that later loads
            ' can open it.
            sw.Close()
        Catch ex As Exception
            ' Caption Err:DataSave. The caller gets no return value showing whether anything was
            ' written.
            MessageBox.Show(ex.Message, "Err:DataSave")
        End Try
    End Sub
    ''' <summary>
    ''' Resets every field the file format holds to "" or 0, slots 1 to 20 of each list included.
    ''' ManagementCDataLoad does not do this itself.
    ''' </summary>
    Public Sub ManagementCDataClear()
        ' Only module fields change here; no form control is touched.
        HoujinName = ""
        HoujinNameYomi = ""
        TantouName = ""
        DaihyoName = ""
        TantouYaku = ""
        HoujinTEL = ""
        HoujinHP = ""
        HoujinShimei = ""
        ' Slots 1 to 20 are cleared, matching what Save writes and Load fills. Slot 0 is left as
        ' it is.
        For i As Integer = 1 To 20
            Mhyouka(i) = 0
        Next
        HoujinShimeiHiyouka = 0
        ShimeiJikoHiyouka = 0
        HoujinMokuteki = ""
        TeikanMokuteki = ""
        For i As Integer = 1 To 20
            Mokuteki(i) = 0
        Next
        MokutekiHiyouka = 0
        MokutekiJikoHiyouka = 0
        '＋＋＋(戦略性）組立て＋＋＋＋＋
        活動種類s = ""
        実施事業s = ""
        ' Every list below is cleared over the same 1 to 20 range.
        For i As Integer = 1 To 20
            事業組立評価(i) = 0
        Next
        事業組立評価点i = 0
        事業組立自己評価点i = 0
        '＋＋＋組織（構成）＋＋＋＋＋
        組織構成s = ""
        For i As Integer = 1 To 20
            組織構成(i) = 0
        Next
        組織構成評価点i = 0
        組織構成自己評価点i = 0
        '＋＋＋組織　組立て＋＋＋＋＋
        組織組立s = ""
        組織組立自己評価点i = 0
        ' In section 5 the self score is cleared before the list, following the order Save uses.
        ' The order has no effect on the result.
        For i As Integer = 1 To 20
            組織組立(i) = 0
        Next
        組織組立評価点i = 0
        'マネジメント
        マネジメントs = ""
        For i As Integer = 1 To 20
            マネジメント(i) = 0
        Next
        マネジメント評価点i = 0
        マネジメント自己評価点i = 0
        'ロジックモデル
        ロジックモデルs = ""
        For i As Integer = 1 To 20
            ロジックモデル(i) = 0
        Next
        ロジックモデル評価点i = 0
        ロジックモデル自己評価点i = 0
        'ビジネスモデル
        ビジネスモデルs = ""
        For i As Integer = 1 To 20
            ビジネスモデル(i) = 0
        Next
        ビジネスモデル評価点i = 0
        ビジネスモデル自己評価点i = 0
        '監査情報
        監査情報s = ""
        For i As Integer = 1 To 20
            監査情報(i) = 0
        Next
        監査情報評価点i = 0
        監査情報自己評価点i = 0
        '改善改革
        改善改革s = ""
        For i As Integer = 1 To 20
            改善改革(i) = 0
        Next
        改善改革評価点i = 0
        改善改革自己評価点i = 0
        '内部外部評価
        内部外部評価s = ""
        For i As Integer = 1 To 20
            内部外部評価(i) = 0
        Next
        内部外部評価点i = 0
        内部外部自己評価点i = 0
        '評価
        評価s = ""
        ' After this routine every value Save writes is "" or 0. Saving right away gives a file of
        ' bare tags, zero scores and lists of twenty "0," entries.
        For i As Integer = 1 To 20
            評価(i) = 0
        Next
        評価点i = 0
        自己評価点i = 0
    End Sub
    ''' <summary>
    ''' Reads a file written by ManagementCDataSave into the module fields and mirrors it into
    ''' Form6.ListBox2. Fields whose tags are absent from the file keep their previous values.
    ''' </summary>
    Public Sub ManagementCDataLoad(ByVal MHFName As String)
        '-------チェック・リストで読込--------------
        '継続ファイルを読み込む♪
        If 管理モード = "On" Then
            ' TopMost keeps the result window above other windows while the list fills.
            Form6.TopMost = True
            ' Show is non-modal, so loading continues at once while the window is visible.
            Form6.Show()
        Else
            ' With the mode off the window is closed. The accesses below still go through the
            ' Form6 default instance, filling controls on a form that is not shown.
            Form6.Close()
        End If
        ' Label1 shows the name passed in, even when the file turns out to be missing.
        Form6.Label1.Text = MHFName
        ' Declared outside the Try so the catch block can close it.
        Dim sr As System.IO.StreamReader = Nothing
        Try
            ' A missing file only gives a notice here. Opening it below then throws, so the catch
            ' block shows a second message and nothing is loaded.
            If Not System.IO.File.Exists(MHFName) Then
                System.Windows.Forms.MessageBox.Show("ファイルが見つかりません。" & vbCrLf & MHFName, "通知")
            End If
            ' Read as UTF-8 to match the writer's default encoding.
            sr = New System.IO.StreamReader(MHFName, System.Text.Encoding.UTF8)
            ' The first line is read before the loop so that the While test can see it. An empty
            ' file gives Nothing, and the loop body never runs.
            Dim str As String = sr.ReadLine()
            ' The list is cleared only after the file has opened, so a failed open leaves the
            ' previous list on screen.
            Form6.ListBox2.Items.Clear()
            ' VB treats "" as equal to Nothing here, so an empty line stops reading just like end
            ' of file. Every line the saver writes begins with a tag or with dashes.
            While str <> Nothing
                ' Sl is the length of the whole line and is used to cut out the value after the
                ' "]".
                Dim Sl As Integer = str.Length
                ' Starting at -1 makes the first IndexOf search begin at index 0.
                Dim Ksp As Integer = -1
                Dim Sspan As String
                Dim Sdata As String
                ' Each "]" in the line starts one more pass. Only the first pass can name a known
                ' tag. Any later "]" from the value text only adds an extra bracketed entry to the
                ' list.
                Do
                    ' Each pass searches from one character after the previous "]".
                    Ksp = str.IndexOf("]", Ksp + 1)
                    ' Dash lines and any other line without "]" end here on the first pass and add
                    ' nothing to the list.
                    If Ksp = -1 Then Exit Do
                    ' Assumes the line starts with "[". For "[法人TEL]123", Ksp is 6, the tag is
                    ' Substring(1, 5) = "法人TEL", and with Sl = 10 the value is Substring(7, 3) =
                    ' "123".
                    Sspan = str.Substring(1, Ksp - 1)
                    ' This heading is placed before the first tag because no earlier tag exists to
                    ' trigger it.
                    If Sspan = "法人" Then Form6.ListBox2.Items.Add("--法人------------------------------------------------------------")
                    ' Every pass lists its bracketed text, including tags the chain below does not
                    ' know.
                    Form6.ListBox2.Items.Add("[" & Sspan & "]")
                    ' The value is everything after the "]", so it may itself contain "]" or be
                    ' empty.
                    Sdata = str.Substring(Ksp + 1, Sl - Ksp - 1)
                    ' Tags are compared for exact equality, so similar tags such as 評価 and 評価点
                    ' never match each other. An unknown tag matches no branch and sets no field.
                    If Sspan = "法人" Then '項目名法人＝一般　項目
                        HoujinName = Sdata
                        ' The raw value is shown, since header fields carry no "#" to convert.
                        Form6.ListBox2.Items.Add(Sdata)
                    ElseIf Sspan = "法人読み" Then '項目名法人読みの時
                        HoujinNameYomi = Sdata
                        Form6.ListBox2.Items.Add(Sdata)
                    ElseIf Sspan = "法人代表理事" Then
                        DaihyoName = Sdata
                        Form6.ListBox2.Items.Add(Sdata)
                    ElseIf Sspan = "法人TEL" Then
                        HoujinTEL = Sdata
                        Form6.ListBox2.Items.Add(Sdata)
                    ElseIf Sspan = "法人HP" Then
                        HoujinHP = Sdata
                        Form6.ListBox2.Items.Add(Sdata)
                    ElseIf Sspan = "担当者名" Then
                        TantouName = Sdata
                        Form6.ListBox2.Items.Add(Sdata)
                    ElseIf Sspan = "担当者役職" Then
                        TantouYaku = Sdata
                        Form6.ListBox2.Items.Add(Sdata)
                        ' The heading of the next section follows the tag that closes this one in
                        ' the saved order.
                        Form6.ListBox2.Items.Add("--１．法人使命------------------------------------------------------------")
                    ElseIf Sspan = "法人使命" Then
                        ' "#" is turned back into a line break for the field. The list shows ", "
                        ' instead so that each entry stays on one row.
                        HoujinShimei = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "法人使命評価" Then
                        ' Integer.Parse throws on empty or non-numeric text. The rest of the file
                        ' is then skipped, and fields already read keep their new values.
                        HoujinShimeiHiyouka = Integer.Parse(Sdata)
                        ' The Integer is added as an object, and the list shows its ToString form.
                        Form6.ListBox2.Items.Add(HoujinShimeiHiyouka)
                    ElseIf Sspan = "法人使命リスト" Then
                        ' Sl1 is the length of the list text and serves only as the upper guard
                        ' for ko.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        ' pkt is the 1-based start of the current value and ko the 1-based slot
                        ' number. Both start at the first value.
                        pkt = 1
                        ko = 1
                        Do
                            ' Finds the comma that ends the current value.
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            ' ko counts values. Each value needs at least one comma, so ko cannot
                            ' exceed the string length before IndexOf runs out of commas.
                            If ko > Sl1 Then Exit Do
                            ' For "3,0,1,": the first pass takes Substring(0, 1) = "3", pkt
                            ' becomes 3, and the next pass takes Substring(2, 1) = "0".
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            ' Value ko belongs to CheckBox ko on Form4. Reordering those check
                            ' boxes changes what already saved files mean.
                            Mhyouka(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            ' Reading a check box label through the form's default instance
                            ' creates that form if needed, without showing it. Entries beyond 20
                            ' get no label.
                            If ko = 1 Then Hyo = Form4.CheckBox1.Text
                            If ko = 2 Then Hyo = Form4.CheckBox2.Text
                            If ko = 3 Then Hyo = Form4.CheckBox3.Text
                            If ko = 4 Then Hyo = Form4.CheckBox4.Text
                            If ko = 5 Then Hyo = Form4.CheckBox5.Text
                            If ko = 6 Then Hyo = Form4.CheckBox6.Text
                            If ko = 7 Then Hyo = Form4.CheckBox7.Text
                            If ko = 8 Then Hyo = Form4.CheckBox8.Text
                            If ko = 9 Then Hyo = Form4.CheckBox9.Text
                            If ko = 10 Then Hyo = Form4.CheckBox10.Text
                            If ko = 11 Then Hyo = Form4.CheckBox11.Text
                            If ko = 12 Then Hyo = Form4.CheckBox12.Text
                            If ko = 13 Then Hyo = Form4.CheckBox13.Text
                            If ko = 14 Then Hyo = Form4.CheckBox14.Text
                            If ko = 15 Then Hyo = Form4.CheckBox15.Text
                            If ko = 16 Then Hyo = Form4.CheckBox16.Text
                            If ko = 17 Then Hyo = Form4.CheckBox17.Text
                            If ko = 18 Then Hyo = Form4.CheckBox18.Text
                            If ko = 19 Then Hyo = Form4.CheckBox19.Text
                            If ko = 20 Then Hyo = Form4.CheckBox20.Text
                            ' A slot holding 2 with ko = 1 gives the entry "2 " followed by
                            ' CheckBox1's text.
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ' Slots are filled in file order, so the first value goes to slot 1,
                            ' matching Save's loop that starts at 1.
                            ko = ko + 1
                            ' Skips past the comma. pkt is 1-based, so the next value starts at
                            ' index Ksp1 + 1.
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "使命自己評価" Then
                        ' The self score is parsed before the heading is added, so a parse failure
                        ' here leaves out the section 2 heading as well.
                        ShimeiJikoHiyouka = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(ShimeiJikoHiyouka)
                        ' The section 2 heading follows the tag that closes section 1 in the saved
                        ' order.
                        Form6.ListBox2.Items.Add("--２．法人目的-------------------------------------------------------------")
                    ElseIf Sspan = "法人目的" Then
                        HoujinMokuteki = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "定款目的" Then
                        ' 定款目的 is restored the same way as 法人目的: "#" becomes a line break in the
                        ' field.
                        TeikanMokuteki = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "法人目的評価" Then
                        MokutekiHiyouka = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(MokutekiHiyouka)
                    ElseIf Sspan = "法人目的評価リスト" Then
                        ' Same parsing as the 法人使命リスト branch, but it fills Mokuteki and takes its
                        ' labels from Form7's check boxes.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            Mokuteki(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form7.CheckBox1.Text
                            If ko = 2 Then Hyo = Form7.CheckBox2.Text
                            If ko = 3 Then Hyo = Form7.CheckBox3.Text
                            If ko = 4 Then Hyo = Form7.CheckBox4.Text
                            If ko = 5 Then Hyo = Form7.CheckBox5.Text
                            If ko = 6 Then Hyo = Form7.CheckBox6.Text
                            If ko = 7 Then Hyo = Form7.CheckBox7.Text
                            If ko = 8 Then Hyo = Form7.CheckBox8.Text
                            If ko = 9 Then Hyo = Form7.CheckBox9.Text
                            If ko = 10 Then Hyo = Form7.CheckBox10.Text
                            If ko = 11 Then Hyo = Form7.CheckBox11.Text
                            If ko = 12 Then Hyo = Form7.CheckBox12.Text
                            If ko = 13 Then Hyo = Form7.CheckBox13.Text
                            If ko = 14 Then Hyo = Form7.CheckBox14.Text
                            If ko = 15 Then Hyo = Form7.CheckBox15.Text
                            If ko = 16 Then Hyo = Form7.CheckBox16.Text
                            If ko = 17 Then Hyo = Form7.CheckBox17.Text
                            If ko = 18 Then Hyo = Form7.CheckBox18.Text
                            If ko = 19 Then Hyo = Form7.CheckBox19.Text
                            If ko = 20 Then Hyo = Form7.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "目的自己評価" Then
                        MokutekiJikoHiyouka = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(MokutekiJikoHiyouka)
                        ' Heading for section 3, added after the tag that closes section 2.
                        Form6.ListBox2.Items.Add("--３．事業組立-------------------------------------------------------------")
                    ElseIf Sspan = "活動種類" Then
                        活動種類s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "実施事業" Then
                        実施事業s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "事業組立評価点" Then
                        事業組立評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(事業組立評価点i)
                    ElseIf Sspan = "事業組立評価リスト" Then
                        ' Same parsing, filling 事業組立評価 with labels from Form8.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            事業組立評価(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form8.CheckBox1.Text
                            If ko = 2 Then Hyo = Form8.CheckBox2.Text
                            If ko = 3 Then Hyo = Form8.CheckBox3.Text
                            If ko = 4 Then Hyo = Form8.CheckBox4.Text
                            If ko = 5 Then Hyo = Form8.CheckBox5.Text
                            If ko = 6 Then Hyo = Form8.CheckBox6.Text
                            If ko = 7 Then Hyo = Form8.CheckBox7.Text
                            If ko = 8 Then Hyo = Form8.CheckBox8.Text
                            If ko = 9 Then Hyo = Form8.CheckBox9.Text
                            If ko = 10 Then Hyo = Form8.CheckBox10.Text
                            If ko = 11 Then Hyo = Form8.CheckBox11.Text
                            If ko = 12 Then Hyo = Form8.CheckBox12.Text
                            If ko = 13 Then Hyo = Form8.CheckBox13.Text
                            If ko = 14 Then Hyo = Form8.CheckBox14.Text
                            If ko = 15 Then Hyo = Form8.CheckBox15.Text
                            If ko = 16 Then Hyo = Form8.CheckBox16.Text
                            If ko = 17 Then Hyo = Form8.CheckBox17.Text
                            If ko = 18 Then Hyo = Form8.CheckBox18.Text
                            If ko = 19 Then Hyo = Form8.CheckBox19.Text
                            If ko = 20 Then Hyo = Form8.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "事業組立自己評価点" Then
                        事業組立自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(事業組立自己評価点i)
                        ' Heading for section 4, added after 事業組立自己評価点.
                        Form6.ListBox2.Items.Add("--４．組織-------------------------------------------------------------")
                    ElseIf Sspan = "組織構成" Then
                        組織構成s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "組織構成評価点" Then
                        組織構成評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(組織構成評価点i)
                    ElseIf Sspan = "組織構成評価リスト" Then
                        ' Same parsing, filling the 組織構成 array with labels from Form9.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        ' ko and pkt are set in the opposite order to the other branches. Both
                        ' start at 1, so the result is the same.
                        ko = 1
                        pkt = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            組織構成(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form9.CheckBox1.Text
                            If ko = 2 Then Hyo = Form9.CheckBox2.Text
                            If ko = 3 Then Hyo = Form9.CheckBox3.Text
                            If ko = 4 Then Hyo = Form9.CheckBox4.Text
                            If ko = 5 Then Hyo = Form9.CheckBox5.Text
                            If ko = 6 Then Hyo = Form9.CheckBox6.Text
                            If ko = 7 Then Hyo = Form9.CheckBox7.Text
                            If ko = 8 Then Hyo = Form9.CheckBox8.Text
                            If ko = 9 Then Hyo = Form9.CheckBox9.Text
                            If ko = 10 Then Hyo = Form9.CheckBox10.Text
                            If ko = 11 Then Hyo = Form9.CheckBox11.Text
                            If ko = 12 Then Hyo = Form9.CheckBox12.Text
                            If ko = 13 Then Hyo = Form9.CheckBox13.Text
                            If ko = 14 Then Hyo = Form9.CheckBox14.Text
                            If ko = 15 Then Hyo = Form9.CheckBox15.Text
                            If ko = 16 Then Hyo = Form9.CheckBox16.Text
                            If ko = 17 Then Hyo = Form9.CheckBox17.Text
                            If ko = 18 Then Hyo = Form9.CheckBox18.Text
                            If ko = 19 Then Hyo = Form9.CheckBox19.Text
                            If ko = 20 Then Hyo = Form9.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "組織構成自己評価点" Then
                        組織構成自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(組織構成自己評価点i)
                        ' Heading for section 5, added after 組織構成自己評価点.
                        Form6.ListBox2.Items.Add("--５．組織組立-------------------------------------------------------------")
                    ElseIf Sspan = "組織組立" Then
                        組織組立s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "組織組立自己評価点" Then
                        組織組立自己評価点i = Integer.Parse(Sdata)
                        ' No heading here. In section 5 the self score is not the last tag, so the
                        ' section 6 heading waits for 組織組立評価点.
                        Form6.ListBox2.Items.Add(組織組立自己評価点i)
                    ElseIf Sspan = "組織組立評価リスト" Then
                        ' Same parsing, filling the 組織組立 array with labels from Form11.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            組織組立(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form11.CheckBox1.Text
                            If ko = 2 Then Hyo = Form11.CheckBox2.Text
                            If ko = 3 Then Hyo = Form11.CheckBox3.Text
                            If ko = 4 Then Hyo = Form11.CheckBox4.Text
                            If ko = 5 Then Hyo = Form11.CheckBox5.Text
                            If ko = 6 Then Hyo = Form11.CheckBox6.Text
                            If ko = 7 Then Hyo = Form11.CheckBox7.Text
                            If ko = 8 Then Hyo = Form11.CheckBox8.Text
                            If ko = 9 Then Hyo = Form11.CheckBox9.Text
                            If ko = 10 Then Hyo = Form11.CheckBox10.Text
                            If ko = 11 Then Hyo = Form11.CheckBox11.Text
                            If ko = 12 Then Hyo = Form11.CheckBox12.Text
                            If ko = 13 Then Hyo = Form11.CheckBox13.Text
                            If ko = 14 Then Hyo = Form11.CheckBox14.Text
                            If ko = 15 Then Hyo = Form11.CheckBox15.Text
                            If ko = 16 Then Hyo = Form11.CheckBox16.Text
                            If ko = 17 Then Hyo = Form11.CheckBox17.Text
                            If ko = 18 Then Hyo = Form11.CheckBox18.Text
                            If ko = 19 Then Hyo = Form11.CheckBox19.Text
                            If ko = 20 Then Hyo = Form11.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "組織組立評価点" Then
                        組織組立評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(組織組立評価点i)
                        ' Heading for section 6, added after the last tag that section 5 writes.
                        Form6.ListBox2.Items.Add("--６．マネジメント---------------------------------------------------------")
                    ElseIf Sspan = "マネジメント" Then
                        マネジメントs = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "マネジメント評価点" Then
                        マネジメント評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(マネジメント評価点i)
                    ElseIf Sspan = "マネジメント評価リスト" Then
                        ' Same parsing, filling the マネジメント array with labels from Form12.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            マネジメント(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form12.CheckBox1.Text
                            If ko = 2 Then Hyo = Form12.CheckBox2.Text
                            If ko = 3 Then Hyo = Form12.CheckBox3.Text
                            If ko = 4 Then Hyo = Form12.CheckBox4.Text
                            If ko = 5 Then Hyo = Form12.CheckBox5.Text
                            If ko = 6 Then Hyo = Form12.CheckBox6.Text
                            If ko = 7 Then Hyo = Form12.CheckBox7.Text
                            If ko = 8 Then Hyo = Form12.CheckBox8.Text
                            If ko = 9 Then Hyo = Form12.CheckBox9.Text
                            If ko = 10 Then Hyo = Form12.CheckBox10.Text
                            If ko = 11 Then Hyo = Form12.CheckBox11.Text
                            If ko = 12 Then Hyo = Form12.CheckBox12.Text
                            If ko = 13 Then Hyo = Form12.CheckBox13.Text
                            If ko = 14 Then Hyo = Form12.CheckBox14.Text
                            If ko = 15 Then Hyo = Form12.CheckBox15.Text
                            If ko = 16 Then Hyo = Form12.CheckBox16.Text
                            If ko = 17 Then Hyo = Form12.CheckBox17.Text
                            If ko = 18 Then Hyo = Form12.CheckBox18.Text
                            If ko = 19 Then Hyo = Form12.CheckBox19.Text
                            If ko = 20 Then Hyo = Form12.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "マネジメント自己評価点" Then
                        マネジメント自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(マネジメント自己評価点i)
                        ' Heading for section 7, added after the self score as in most sections.
                        Form6.ListBox2.Items.Add("--７．ロジックモデル-------------------------------------------------------")
                    ElseIf Sspan = "ロジックモデル" Then
                        ロジックモデルs = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "ロジックモデル評価点" Then
                        ロジックモデル評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(ロジックモデル評価点i)
                    ElseIf Sspan = "ロジックモデル評価リスト" Then
                        ' Same parsing, filling the ロジックモデル array with labels from Form13.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            ロジックモデル(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form13.CheckBox1.Text
                            If ko = 2 Then Hyo = Form13.CheckBox2.Text
                            If ko = 3 Then Hyo = Form13.CheckBox3.Text
                            If ko = 4 Then Hyo = Form13.CheckBox4.Text
                            If ko = 5 Then Hyo = Form13.CheckBox5.Text
                            If ko = 6 Then Hyo = Form13.CheckBox6.Text
                            If ko = 7 Then Hyo = Form13.CheckBox7.Text
                            If ko = 8 Then Hyo = Form13.CheckBox8.Text
                            If ko = 9 Then Hyo = Form13.CheckBox9.Text
                            If ko = 10 Then Hyo = Form13.CheckBox10.Text
                            If ko = 11 Then Hyo = Form13.CheckBox11.Text
                            If ko = 12 Then Hyo = Form13.CheckBox12.Text
                            If ko = 13 Then Hyo = Form13.CheckBox13.Text
                            If ko = 14 Then Hyo = Form13.CheckBox14.Text
                            If ko = 15 Then Hyo = Form13.CheckBox15.Text
                            If ko = 16 Then Hyo = Form13.CheckBox16.Text
                            If ko = 17 Then Hyo = Form13.CheckBox17.Text
                            If ko = 18 Then Hyo = Form13.CheckBox18.Text
                            If ko = 19 Then Hyo = Form13.CheckBox19.Text
                            If ko = 20 Then Hyo = Form13.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "ロジックモデル自己評価点" Then
                        ロジックモデル自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(ロジックモデル自己評価点i)
                        ' Heading for section 8, added after ロジックモデル自己評価点.
                        Form6.ListBox2.Items.Add("--８．ビジネスモデル--------------------------------------------------------")
                    ElseIf Sspan = "ビジネスモデル" Then
                        ビジネスモデルs = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "ビジネスモデル評価点" Then
                        ビジネスモデル評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(ビジネスモデル評価点i)
                    ElseIf Sspan = "ビジネスモデル評価リスト" Then
                        ' Same parsing, filling the ビジネスモデル array with labels from Form14.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            ビジネスモデル(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form14.CheckBox1.Text
                            If ko = 2 Then Hyo = Form14.CheckBox2.Text
                            If ko = 3 Then Hyo = Form14.CheckBox3.Text
                            If ko = 4 Then Hyo = Form14.CheckBox4.Text
                            If ko = 5 Then Hyo = Form14.CheckBox5.Text
                            If ko = 6 Then Hyo = Form14.CheckBox6.Text
                            If ko = 7 Then Hyo = Form14.CheckBox7.Text
                            If ko = 8 Then Hyo = Form14.CheckBox8.Text
                            If ko = 9 Then Hyo = Form14.CheckBox9.Text
                            If ko = 10 Then Hyo = Form14.CheckBox10.Text
                            If ko = 11 Then Hyo = Form14.CheckBox11.Text
                            If ko = 12 Then Hyo = Form14.CheckBox12.Text
                            If ko = 13 Then Hyo = Form14.CheckBox13.Text
                            If ko = 14 Then Hyo = Form14.CheckBox14.Text
                            If ko = 15 Then Hyo = Form14.CheckBox15.Text
                            If ko = 16 Then Hyo = Form14.CheckBox16.Text
                            If ko = 17 Then Hyo = Form14.CheckBox17.Text
                            If ko = 18 Then Hyo = Form14.CheckBox18.Text
                            If ko = 19 Then Hyo = Form14.CheckBox19.Text
                            If ko = 20 Then Hyo = Form14.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "ビジネスモデル自己評価点" Then
                        ビジネスモデル自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(ビジネスモデル自己評価点i)
                        ' Heading for section 9, added after ビジネスモデル自己評価点.
                        Form6.ListBox2.Items.Add("--９．監査・情報------------------------------------------------------------")
                    ElseIf Sspan = "監査情報" Then
                        監査情報s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "監査情報評価点" Then
                        監査情報評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(監査情報評価点i)
                    ElseIf Sspan = "監査情報評価リスト" Then
                        ' Same parsing, filling the 監査情報 array with labels from Form15.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            監査情報(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form15.CheckBox1.Text
                            If ko = 2 Then Hyo = Form15.CheckBox2.Text
                            If ko = 3 Then Hyo = Form15.CheckBox3.Text
                            If ko = 4 Then Hyo = Form15.CheckBox4.Text
                            If ko = 5 Then Hyo = Form15.CheckBox5.Text
                            If ko = 6 Then Hyo = Form15.CheckBox6.Text
                            If ko = 7 Then Hyo = Form15.CheckBox7.Text
                            If ko = 8 Then Hyo = Form15.CheckBox8.Text
                            If ko = 9 Then Hyo = Form15.CheckBox9.Text
                            If ko = 10 Then Hyo = Form15.CheckBox10.Text
                            If ko = 11 Then Hyo = Form15.CheckBox11.Text
                            If ko = 12 Then Hyo = Form15.CheckBox12.Text
                            If ko = 13 Then Hyo = Form15.CheckBox13.Text
                            If ko = 14 Then Hyo = Form15.CheckBox14.Text
                            If ko = 15 Then Hyo = Form15.CheckBox15.Text
                            If ko = 16 Then Hyo = Form15.CheckBox16.Text
                            If ko = 17 Then Hyo = Form15.CheckBox17.Text
                            If ko = 18 Then Hyo = Form15.CheckBox18.Text
                            If ko = 19 Then Hyo = Form15.CheckBox19.Text
                            If ko = 20 Then Hyo = Form15.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "監査情報自己評価点" Then
                        監査情報自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(監査情報自己評価点i)
                        ' Heading for section 10, added after 監査情報自己評価点.
                        Form6.ListBox2.Items.Add("--１０．改善改革--------------------------------------------------------------")
                    ElseIf Sspan = "改善改革" Then
                        改善改革s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "改善改革評価点" Then
                        改善改革評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(改善改革評価点i)
                    ElseIf Sspan = "改善改革評価リスト" Then
                        ' Same parsing, filling the 改善改革 array with labels from Form16.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            改善改革(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form16.CheckBox1.Text
                            If ko = 2 Then Hyo = Form16.CheckBox2.Text
                            If ko = 3 Then Hyo = Form16.CheckBox3.Text
                            If ko = 4 Then Hyo = Form16.CheckBox4.Text
                            If ko = 5 Then Hyo = Form16.CheckBox5.Text
                            If ko = 6 Then Hyo = Form16.CheckBox6.Text
                            If ko = 7 Then Hyo = Form16.CheckBox7.Text
                            If ko = 8 Then Hyo = Form16.CheckBox8.Text
                            If ko = 9 Then Hyo = Form16.CheckBox9.Text
                            If ko = 10 Then Hyo = Form16.CheckBox10.Text
                            If ko = 11 Then Hyo = Form16.CheckBox11.Text
                            If ko = 12 Then Hyo = Form16.CheckBox12.Text
                            If ko = 13 Then Hyo = Form16.CheckBox13.Text
                            If ko = 14 Then Hyo = Form16.CheckBox14.Text
                            If ko = 15 Then Hyo = Form16.CheckBox15.Text
                            If ko = 16 Then Hyo = Form16.CheckBox16.Text
                            If ko = 17 Then Hyo = Form16.CheckBox17.Text
                            If ko = 18 Then Hyo = Form16.CheckBox18.Text
                            If ko = 19 Then Hyo = Form16.CheckBox19.Text
                            If ko = 20 Then Hyo = Form16.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "改善改革自己評価点" Then
                        改善改革自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(改善改革自己評価点i)
                        ' Heading for section 11, added after 改善改革自己評価点.
                        Form6.ListBox2.Items.Add("--１１．内部外部評価----------------------------------------------------------")
                    ElseIf Sspan = "内部外部評価" Then
                        内部外部評価s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "内部外部評価点" Then
                        内部外部評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(内部外部評価点i)
                    ElseIf Sspan = "内部外部評価リスト" Then
                        ' Same parsing, filling the 内部外部評価 array with labels from Form17.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            内部外部評価(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form17.CheckBox1.Text
                            If ko = 2 Then Hyo = Form17.CheckBox2.Text
                            If ko = 3 Then Hyo = Form17.CheckBox3.Text
                            If ko = 4 Then Hyo = Form17.CheckBox4.Text
                            If ko = 5 Then Hyo = Form17.CheckBox5.Text
                            If ko = 6 Then Hyo = Form17.CheckBox6.Text
                            If ko = 7 Then Hyo = Form17.CheckBox7.Text
                            If ko = 8 Then Hyo = Form17.CheckBox8.Text
                            If ko = 9 Then Hyo = Form17.CheckBox9.Text
                            If ko = 10 Then Hyo = Form17.CheckBox10.Text
                            If ko = 11 Then Hyo = Form17.CheckBox11.Text
                            If ko = 12 Then Hyo = Form17.CheckBox12.Text
                            If ko = 13 Then Hyo = Form17.CheckBox13.Text
                            If ko = 14 Then Hyo = Form17.CheckBox14.Text
                            If ko = 15 Then Hyo = Form17.CheckBox15.Text
                            If ko = 16 Then Hyo = Form17.CheckBox16.Text
                            If ko = 17 Then Hyo = Form17.CheckBox17.Text
                            If ko = 18 Then Hyo = Form17.CheckBox18.Text
                            If ko = 19 Then Hyo = Form17.CheckBox19.Text
                            If ko = 20 Then Hyo = Form17.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "内部外部自己評価点" Then
                        内部外部自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(内部外部自己評価点i)
                        ' Heading for section 12, added after the shorter self-score tag of
                        ' section 11.
                        Form6.ListBox2.Items.Add("--１２．評価------------------------------------------------------------------")
                    ElseIf Sspan = "評価" Then
                        評価s = Sdata.Replace("#", vbCrLf)
                        Form6.ListBox2.Items.Add(Sdata.Replace("#", ", "))
                    ElseIf Sspan = "評価点" Then
                        評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(評価点i)
                    ElseIf Sspan = "評価リスト" Then
                        ' Same parsing, filling the 評価 array with labels from Form18.
                        Dim Sl1 As Integer = Sdata.Length
                        Dim Ksp1 As Integer = -1
                        Dim Sspan1, Hyo As String
                        Dim ko, pkt As Integer
                        pkt = 1
                        ko = 1
                        Do
                            Ksp1 = Sdata.IndexOf(",", Ksp1 + 1)
                            If Ksp1 = -1 Then Exit Do
                            If ko > Sl1 Then Exit Do
                            Sspan1 = Sdata.Substring(pkt - 1, Ksp1 - pkt + 1)
                            評価(ko) = Integer.Parse(Sspan1)
                            Hyo = ""
                            If ko = 1 Then Hyo = Form18.CheckBox1.Text
                            If ko = 2 Then Hyo = Form18.CheckBox2.Text
                            If ko = 3 Then Hyo = Form18.CheckBox3.Text
                            If ko = 4 Then Hyo = Form18.CheckBox4.Text
                            If ko = 5 Then Hyo = Form18.CheckBox5.Text
                            If ko = 6 Then Hyo = Form18.CheckBox6.Text
                            If ko = 7 Then Hyo = Form18.CheckBox7.Text
                            If ko = 8 Then Hyo = Form18.CheckBox8.Text
                            If ko = 9 Then Hyo = Form18.CheckBox9.Text
                            If ko = 10 Then Hyo = Form18.CheckBox10.Text
                            If ko = 11 Then Hyo = Form18.CheckBox11.Text
                            If ko = 12 Then Hyo = Form18.CheckBox12.Text
                            If ko = 13 Then Hyo = Form18.CheckBox13.Text
                            If ko = 14 Then Hyo = Form18.CheckBox14.Text
                            If ko = 15 Then Hyo = Form18.CheckBox15.Text
                            If ko = 16 Then Hyo = Form18.CheckBox16.Text
                            If ko = 17 Then Hyo = Form18.CheckBox17.Text
                            If ko = 18 Then Hyo = Form18.CheckBox18.Text
                            If ko = 19 Then Hyo = Form18.CheckBox19.Text
                            If ko = 20 Then Hyo = Form18.CheckBox20.Text
                            Form6.ListBox2.Items.Add(Sspan1 & " " & Hyo)
                            ko = ko + 1
                            pkt = Ksp1 + 2
                        Loop
                    ElseIf Sspan = "自己評価点" Then
                        自己評価点i = Integer.Parse(Sdata)
                        Form6.ListBox2.Items.Add(自己評価点i)
                        ' 自己評価点 is the last tag the saver writes, so the end marker is added here
                        ' rather than at end of file.
                        Form6.ListBox2.Items.Add("--END-------------------------------------------------------------------")
                    End If
                Loop
                ' The next line is read only after all "]" passes over the current line are done.
                str = sr.ReadLine()
            End While
            ' On the normal path the reader is closed once ReadLine returns Nothing or an empty
            ' line.
            sr.Close()
        Catch ex As Exception
            ' A field that fails to parse ends the load here; the file is closed all the same.
            If sr IsNot Nothing Then sr.Close()
            ' The message shows the exception text, for example a format error from Integer.Parse
            ' or a file-not-found error after the earlier notice.
            MessageBox.Show(ex.Message, "Err:DataLoad")
        End Try
    End Sub
    ''' <summary>
    ''' Converts degrees to radians. For example, 180 gives π and 90 gives about 1.5708.
    ''' </summary>
    Public Function GetRadian(ByVal angle As Double) As Double
        ' No wrap-around is applied: 360 gives about 6.2832 and -90 gives about -1.5708.
        Return angle * (Math.PI / 180.0)
    End Function
End Module
