''' <summary>
''' Fills a 5×5 grid of buttons with a random draw of 25 from 31 phrases in the chosen language, and
''' lets each button be toggled green to mark it. The Load handler builds the ordered button list
''' and wires each button's click once. The create button reshuffles the texts, and the reset button
''' only clears the marks. buttonsArray and buttonClickedStates share the same 0–24 indexing, so
''' each button's position in the array is also the index of its state flag.
''' </summary>
Public Class Form1
    Public Enum Language
        Japanese
        English
        Chinese
    End Enum

    ''' <summary>
    ''' Phrase list for Japanese; 31 entries, one more than fits in the grid. The English and
    ''' Chinese lists hold the same number of entries in the same order, though each is shuffled
    ''' independently.
    ''' </summary>
    Public ReadOnly texts_JPN As String() = {
         "おじさん笑顔",
         "おじさん巨大化",
         "おじさん早足",
         "おじさん顔バグ",
         "おじさんこっち見る",
         "2人組",
         "壁に人",
         "通路奥が階段",
         "赤い水",
         "停電",
         "蛍光灯チカチカ",
         "蛍光灯バラバラ",
         "ポスター巨大化",
         "パート募集ポスターの顔",
         "ライブポスターの異変",
         "防犯カメラポスター移動",
         "防犯カメラポスターの目",
         "看板逆さま",
         "引き返せ引き返せ引き返せ",
         "天井にシミ",
         "点字ブロックが顔",
         "点字ブロック増殖",
         "換気口から黒い液体",
         "防犯カメラが赤く点灯",
         "清掃員詰所ドアが開く",
         "分電盤室ドアが消失",
         "清掃員詰所のドアノブが中央",
         "分電盤室ドアが叩かれる",
         "従業員専用ドア半開き",
         "ポスター統一",
         "禁煙ポスター増殖"
     }
    Public ReadOnly texts_ENG As String() = {
         "Uncle with a Smile",
         "Uncle Enlarged",
         "Uncle Walking Quickly",
         "Uncle Face Glitch",
         "Uncle Looking This Way",
         "Pair of People",
         "Person on the Wall",
         "Stairs at the End of the Aisle",
         "Red Water",
         "Power Outage",
         "Flickering Fluorescent Lights",
         "Disjointed Fluorescent Lights",
         "Enlarged Poster",
         "Face on the Job Recruitment Poster",
         "Anomaly in the Live Concert Poster",
         "Moving Security Camera Poster",
         "Eyes on the Security Camera Poster",
         "Upside-down Signboard",
         "Turn Back, Turn Back, Turn Back",
         "Ceiling Stain",
         "Face on Tactile Blocks",
         "Multiplying Tactile Blocks",
         "Black Liquid from Ventilation Opening",
         "Red Illumination on Security Camera",
         "Janitorial Closet Door Opening",
         "Electrical Room Door Disappearing",
         "Janitorial Closet Door Knob at the Center",
         "Knocking on Electrical Room Door",
         "Employee Only Door Ajar",
         "Unified Posters",
         "Multiplying No Smoking Posters"
     }
    Public ReadOnly texts_CN As String() = {
        "微笑大叔",
        "巨人化大叔",
        "走超快大叔",
        "破圖臉大叔",
        "大叔一直看你",
        "雙人組",
        "牆壁隱形人",
        "假出口",
        "紅水",
        "停電",
        "閃爍的日光燈",
        "錯位的日光燈",
        "變大的海報",
        "招聘海報變蠟筆人",
        "演唱會海報異變",
        "監視器海報移動",
        "監視器海報視線看你",
        "8號出口看板顛倒",
        "回頭回頭回頭回頭",
        "天花板人臉",
        "人臉盲人磚",
        "盲人磚變多",
        "通風口流出黑水",
        "監視器紅燈",
        "清潔人員辦公室門開著",
        "消失的配電盤室",
        "清潔人員辦公室門把在中央",
        "配電盤室敲門聲",
        "員工專用門半開著",
        "同一張海報",
        "禁菸海報增殖"
    }

    ''' <summary>
    ''' The 25 grid buttons in row-major order (row 1 columns 1–5, then row 2, and so on). A
    ''' button's index here is its key into buttonClickedStates.
    ''' </summary>
    Public buttonsArray As Button()
    ''' <summary>
    ''' An upper bound of 24 in Visual Basic gives 25 flags, one per grid button; True means the
    ''' button is currently marked green.
    ''' </summary>
    Public buttonClickedStates(24) As Boolean

    ''' <summary>
    ''' Language used the next time texts are generated. Changing it does not retranslate the
    ''' buttons already shown.
    ''' </summary>
    Public selectedLanguage As Language = Language.Japanese

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ページを開いたら、初期言語設定は日本語に
        Rdbtn_JPN.Checked = True
        Rdbtn_ENG.Checked = False
        selectedLanguage = Language.Japanese

        ' Must be built before the loop below, which attaches handlers through this array.
        buttonsArray = New Button() {Btn_1_1, Btn_1_2, Btn_1_3, Btn_1_4, Btn_1_5, Btn_2_1, Btn_2_2, Btn_2_3, Btn_2_4, Btn_2_5, Btn_3_1, Btn_3_2, Btn_3_3, Btn_3_4, Btn_3_5, Btn_4_1, Btn_4_2, Btn_4_3, Btn_4_4, Btn_4_5, Btn_5_1, Btn_5_2, Btn_5_3, Btn_5_4, Btn_5_5}

        ' デフォルト言語は日本語; 初期化時にテキストをランダムに設定
        Dim randomizedTexts As String() = {}
        ' Passed ByRef, so the empty array is replaced by a full shuffled copy of the selected
        ' list.
        GenerateRandomTexts(selectedLanguage, randomizedTexts)

        ' Min(24, 30) = 24, so all 25 buttons get a text and the last 6 shuffled phrases go
        ' unused.
        For i As Integer = 0 To Math.Min(buttonsArray.Length - 1, randomizedTexts.Length - 1)
            buttonsArray(i).Text = randomizedTexts(i)
            ' Handlers are attached only here, once per button, so later reshuffles must not add
            ' them again or each click would toggle twice.
            AddHandler buttonsArray(i).Click, AddressOf Button_Click
            ' ボタンの状態を初期化 (未クリック)
            buttonClickedStates(i) = False
        Next

        For Each btn_n As Button In buttonsArray
            btn_n.BackColor = SystemColors.Control
        Next

    End Sub

    ''' <summary>
    ''' Deals a new random card in the current language and clears every mark and background.
    ''' </summary>
    Private Sub Btn_create_Click(sender As Object, e As EventArgs) Handles Btn_create.Click

        buttonsArray = New Button() {Btn_1_1, Btn_1_2, Btn_1_3, Btn_1_4, Btn_1_5, Btn_2_1, Btn_2_2, Btn_2_3, Btn_2_4, Btn_2_5, Btn_3_1, Btn_3_2, Btn_3_3, Btn_3_4, Btn_3_5, Btn_4_1, Btn_4_2, Btn_4_3, Btn_4_4, Btn_4_5, Btn_5_1, Btn_5_2, Btn_5_3, Btn_5_4, Btn_5_5}

        ' 選択された言語に応じてテキストをランダムに設定
        Dim randomizedTexts As String() = {}
        GenerateRandomTexts(selectedLanguage, randomizedTexts)

        ' Same bounds as on load. Texts and flags are reset together, so no stale mark survives
        ' onto a new phrase.
        For i As Integer = 0 To Math.Min(buttonsArray.Length - 1, randomizedTexts.Length - 1)
            buttonsArray(i).Text = randomizedTexts(i)
            ' ボタンの状態を初期化 (未クリック)
            buttonClickedStates(i) = False
        Next


        For Each btn_n As Button In buttonsArray
            btn_n.BackColor = SystemColors.Control
        Next

    End Sub

    ''' <summary>
    ''' Clears marks and colours but keeps the current texts, so the same card can be replayed.
    ''' </summary>
    Private Sub Btn_reset_Click(sender As Object, e As EventArgs) Handles Btn_reset.Click
        buttonsArray = New Button() {Btn_1_1, Btn_1_2, Btn_1_3, Btn_1_4, Btn_1_5, Btn_2_1, Btn_2_2, Btn_2_3, Btn_2_4, Btn_2_5, Btn_3_1, Btn_3_2, Btn_3_3, Btn_3_4, Btn_3_5, Btn_4_1, Btn_4_2, Btn_4_3, Btn_4_4, Btn_4_5, Btn_5_1, Btn_5_2, Btn_5_3, Btn_5_4, Btn_5_5}

        For Each btn_n As Button In buttonsArray
            btn_n.BackColor = SystemColors.Control
        Next

        ' ボタンの状態を初期化 (未クリック)
        For i As Integer = 0 To buttonsArray.Length - 1
            buttonClickedStates(i) = False
        Next
    End Sub

    ''' <summary>
    ''' Shared click handler for all 25 grid buttons. It finds the button's slot with Array.IndexOf,
    ''' which works because buttonsArray always holds these same controls.
    ''' </summary>
    Private Sub Button_Click(sender As Object, e As EventArgs)
        ' クリックされたボタンを特定
        Dim clickedButton As Button = CType(sender, Button)

        ' クリックされたボタンのインデックスを取得
        Dim index As Integer = Array.IndexOf(buttonsArray, clickedButton)

        ' ボタンの背景色をトグル（切り替え）
        If buttonClickedStates(index) Then
            ' Marked buttons return to the default colour, and unmarked ones turn light green. The
            ' flag is flipped after the colour so the colour matches the new state.
            clickedButton.BackColor = SystemColors.Control
        Else
            clickedButton.BackColor = Color.LightGreen
        End If

        ' ボタンの状態をトグル
        buttonClickedStates(index) = Not buttonClickedStates(index)
    End Sub

    ''' <summary>
    ''' Fires for both the newly checked and the newly unchecked radio button. Reading every Checked
    ''' value gives the final choice either way; if neither Japanese nor English is checked, Chinese
    ''' is chosen.
    ''' </summary>
    Private Sub Rdbtn_Lang_CheckedChanged(sender As Object, e As EventArgs) Handles Rdbtn_JPN.CheckedChanged, Rdbtn_ENG.CheckedChanged, Rdbtn_CN.CheckedChanged
        ' Checkされたボタンに応じて言語を変更
        If Rdbtn_JPN.Checked Then
            selectedLanguage = Language.Japanese
        ElseIf Rdbtn_ENG.Checked Then
            selectedLanguage = Language.English
        Else
            selectedLanguage = Language.Chinese
        End If
    End Sub

    Private Sub GenerateRandomTexts(ByVal lang As Language, ByRef texts As String())
        If lang = Language.Japanese Then
            ' Ordering by a fresh Guid per element gives a random permutation, and ToArray leaves
            ' the source list unchanged.
            texts = texts_JPN.OrderBy(Function(a) Guid.NewGuid()).ToArray()
        ElseIf lang = Language.English Then
            texts = texts_ENG.OrderBy(Function(a) Guid.NewGuid()).ToArray()
        Else
            texts = texts_CN.OrderBy(Function(a) Guid.NewGuid()).ToArray()
        End If
    End Sub

End Class
