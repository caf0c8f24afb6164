''' <summary>
''' The values shared by all forms and by Module2: the working folders, the registry subkey, the
''' current file, the modes, the corporation's details and, for each of the twelve sections, its
''' text, its twenty ticks (slots 1 to 20), its score and its self-rating.
''' </summary>
Module Module1
    '＋＋＋＋＋＋フォルダー・ファイル＋＋＋＋＋＋
    ' 継続ファイル is kept under this subkey of the current user.
    Public MRegkey As String = "Software\ManagementC"
    ' MdirSet changes the current directory, so the working folder must be absolute.
    Public MDirectory As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/npo"
    Public MdataDirectory As String = MDirectory & "/data"
    ' "新規作成" or "継続作成".
    Public MDirectoryFg As String = ""
    Public MHyoukaFName As String = ""
    Public MHFName As String = ""
    ' "On" shows the scores and Form6.
    Public 管理モード As String = ""
    Public DataDisp As Boolean
    '＋＋＋＋＋＋法人＋＋＋＋＋＋
    Public HoujinName As String = ""
    Public HoujinNameYomi As String = ""
    Public DaihyoName As String = ""
    Public TantouName As String = ""
    Public TantouYaku As String = ""
    Public HoujinTEL As String = ""
    Public HoujinHP As String = ""
    '＋＋＋＋＋＋１．法人使命＋＋＋＋＋＋
    Public HoujinShimei As String = ""
    Public Mhyouka(20) As Integer
    Public HoujinShimeiHiyouka As Integer
    Public ShimeiJikoHiyouka As Integer
    '＋＋＋＋＋＋２．法人目的＋＋＋＋＋＋
    Public HoujinMokuteki As String = ""
    Public TeikanMokuteki As String = ""
    Public Mokuteki(20) As Integer
    Public MokutekiHiyouka As Integer
    Public MokutekiJikoHiyouka As Integer
    '＋＋＋＋＋＋３．事業組立＋＋＋＋＋＋
    Public 活動種類s As String = ""
    Public 実施事業s As String = ""
    Public 事業組立評価(20) As Integer
    Public 事業組立評価点i As Integer
    Public 事業組立自己評価点i As Integer
    '＋＋＋＋＋＋４．組織＋＋＋＋＋＋
    Public 組織構成s As String = ""
    Public 組織構成(20) As Integer
    Public 組織構成評価点i As Integer
    Public 組織構成自己評価点i As Integer
    '＋＋＋＋＋＋５．組織組立＋＋＋＋＋＋
    Public 組織組立s As String = ""
    Public 組織組立(20) As Integer
    Public 組織組立評価点i As Integer
    Public 組織組立自己評価点i As Integer
    '＋＋＋＋＋＋６．マネジメント＋＋＋＋＋＋
    Public マネジメントs As String = ""
    Public マネジメント(20) As Integer
    Public マネジメント評価点i As Integer
    Public マネジメント自己評価点i As Integer
    '＋＋＋＋＋＋７．ロジックモデル＋＋＋＋＋＋
    Public ロジックモデルs As String = ""
    Public ロジックモデル(20) As Integer
    Public ロジックモデル評価点i As Integer
    Public ロジックモデル自己評価点i As Integer
    '＋＋＋＋＋＋８．ビジネスモデル＋＋＋＋＋＋
    Public ビジネスモデルs As String = ""
    Public ビジネスモデル(20) As Integer
    Public ビジネスモデル評価点i As Integer
    Public ビジネスモデル自己評価点i As Integer
    '＋＋＋＋＋＋９．監査・情報＋＋＋＋＋＋
    Public 監査情報s As String = ""
    Public 監査情報(20) As Integer
    Public 監査情報評価点i As Integer
    Public 監査情報自己評価点i As Integer
    '＋＋＋＋＋＋１０．改善改革＋＋＋＋＋＋
    Public 改善改革s As String = ""
    Public 改善改革(20) As Integer
    Public 改善改革評価点i As Integer
    Public 改善改革自己評価点i As Integer
    '＋＋＋＋＋＋１１．内部外部評価＋＋＋＋＋＋
    Public 内部外部評価s As String = ""
    Public 内部外部評価(20) As Integer
    Public 内部外部評価点i As Integer
    Public 内部外部自己評価点i As Integer
    '＋＋＋＋＋＋１２．評価＋＋＋＋＋＋
    Public 評価s As String = ""
    Public 評価(20) As Integer
    Public 評価点i As Integer
    Public 自己評価点i As Integer
End Module
