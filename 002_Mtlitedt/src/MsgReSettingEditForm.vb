''' <summary>
''' A modal editor for three message texts and three voice file paths that belong to one event code.
''' The caller fills Msg and VoiceFilePath at indexes 0 to 2 before showing the form, and Load
''' copies those values into three matching groups of text boxes and buttons. Each voice button
''' opens a SoundSetForm and writes its path straight back into the stored paths. OK copies the
''' texts back only if none contains a forbidden sequence, then sets OkBtnClickFlag for the caller
''' to read after the form closes.
''' </summary>
Public Class MsgReSettingEditForm
    Private _Msg(2) As String                       'メッセージテキスト情報
    Private _VoiceFilePath(2) As String                 '音声ファイル情報
    Private _OkBtnClickFlag As Boolean
    Private EventCode As String
    Public MsgTxt As TextBox()
    Public VoiceTxt As TextBox()
    Public VoiceSetBtn As Button()

    ''' <summary>
    ''' This is the default property, so form(i) reads and writes the same slot as form.Msg(i). Any
    ''' index outside 0 to 2 throws IndexOutOfRangeException.
    ''' </summary>
    Default Public Property Msg(ByVal i As Integer) As String
        Get
            Msg = Me._Msg(i)
        End Get
        Set(ByVal Value As String)
            Me._Msg(i) = Value
        End Set
    End Property

    Public Property VoiceFilePath(ByVal i As Integer) As String
        Get
            Return Me._VoiceFilePath(i)
        End Get
        Set(ByVal Value As String)
            Me._VoiceFilePath(i) = Value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return Me._OkBtnClickFlag
        End Get
    End Property

    '* *****************************************************************
    '*   コンストラクタ
    '* *****************************************************************
    Public Sub New(ByVal _EventCode As String)
        InitializeComponent()
        Me.EventCode = _EventCode

    End Sub
    '* *****************************************************************
    '*   フォームロード
    '* *****************************************************************
    Private Sub MsgReSettingEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Together with the next line, this drops the first and last characters, so a
        ' five-character code becomes three. A code shorter than two characters makes one of the
        ' two calls throw.
        EventCode = EventCode.Substring(1)
        EventCode = EventCode.Remove(EventCode.Length - 1)
        Me.Text = EventCode & "設定"

        'クリックフラグ初期化
        _OkBtnClickFlag = False
        'コントロール配列初期化
        MsgTxt = New TextBox() {Msg1Txt, Msg2Txt, Msg3Txt}
        VoiceTxt = New TextBox() {Voice1Txt, Voice2Txt, Voice3Txt}
        VoiceSetBtn = New Button() {Voice1SetBtn, Voice2SetBtn, Voice3SetBtn}

        '追加イベント関連付け
        For i As Integer = 0 To 2
            ' All three buttons share one handler, and each button's Tag selects its slot.
            AddHandler VoiceSetBtn(i).Click, AddressOf VoiceSetBtn_Click
        Next

        'テキスト・音声セット
        For i As Integer = 0 To 2
            MsgTxt(i).Text = _Msg(i)
            ' The box shows only what MainForm.GetFileName returns, while the full path stays in
            ' _VoiceFilePath.
            VoiceTxt(i).Text = MainForm.GetFileName(_VoiceFilePath(i), False)
        Next

        '音声設定が無効な時、音声項目をグレー表示にする
        If MainForm.VoiceOptCheck.Checked = False Then
            ' This has no visible effect at present, because the next block always hides the voice
            ' group.
            VoiceEditField.Enabled = False
        End If
        'デザイン画面非表示、本当のサイズでデザイン作るの面倒。
        VoiceEditField.Visible = False
        MsgEditField.Height = 115
        OkBtn.Top = 130
        CancelBtn.Top = 130
        Me.Height = 193

    End Sub
    '* *****************************************************************
    '*   音声設定ボタンイベント
    '* *****************************************************************
    Private Sub VoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' The Tag must convert to 0, 1 or 2. Any other value makes CShort throw or indexes outside
        ' the arrays.
        Dim btnTag As Short = CShort(CType(sender, Button).Tag)
        '---ボイスファイルオープン
        _VoiceFilePath(btnTag) = SoundFileOpen(VoiceTxt(btnTag), _VoiceFilePath(btnTag))


    End Sub
    '* *****************************************************************
    '*   音声ファイルオープン
    '* *****************************************************************
    Private Function SoundFileOpen(ByVal tName As TextBox, ByVal FilePath As String) As String
        Dim entryForm As SoundSetForm = New SoundSetForm(0, "ボイス設定", _
       "WAV(*.wav)|*.wav|MP3(*.mp3)|*.mp3|すべてのファイル|*.wav;*.mp3")
        entryForm.FilePath = FilePath
        entryForm.ShowDialog()
        If entryForm.OkBtnClickFlag = True Then
            'ダイアログの情報を取得する
            tName.Text = MainForm.GetFileName(entryForm.FilePath, False)
        End If
        ' The dialog's FilePath is returned even when OK was not clicked. The text box, however,
        ' is only refreshed on OK.
        Return entryForm.FilePath
    End Function
    '* *****************************************************************
    '*   OKボタンイベント
    '* *****************************************************************
    Private Sub OkBtn_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles OkBtn.Click
        'チェック用リテラル確保
        Dim boolCheck(2) As Boolean
        Dim message As String
        Dim i As Integer
        boolCheck(0) = False
        boolCheck(1) = False
        boolCheck(2) = False
        message = ""
        '入力文字チェック
        For i = 0 To 2
            ' All three boxes are scanned before reporting, so each forbidden pattern is listed
            ' once, however many boxes contain it.
            If MsgTxt(i).Text.IndexOf("$$") > -1 Then
                boolCheck(0) = True
            End If
            If MsgTxt(i).Text.IndexOf(">,<") > -1 Then
                boolCheck(1) = True
            End If
            ' Chr(34) is a double quote, so this finds a quote followed directly by a colon.
            If MsgTxt(i).Text.IndexOf(Chr(34) & ":") > -1 Then
                boolCheck(2) = True
            End If
        Next
        If boolCheck(0) Then
            message = message & "【$$】"
        End If
        If boolCheck(1) Then
            message = message & "【>,<】"
        End If
        If boolCheck(2) Then
            message = message & "【" & Chr(34) & ":" & "】"
        End If
        If message <> "" Then
            'メッセージの有無で処理判断
            MessageBox.Show("メッセージテキストに使用不可の並び文字" & message _
            & "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Returning here keeps the form open and leaves _Msg unchanged.
            Exit Sub
        End If
        '全ての項目が条件を満たす時
        For i = 0 To 2
            ' Only the texts are copied here, because the voice paths were already stored by
            ' VoiceSetBtn_Click.
            _Msg(i) = MsgTxt(i).Text
        Next
        'クリックフラグ設定
        _OkBtnClickFlag = True
        Me.Close()

    End Sub
    '* *****************************************************************
    '*   キャンセルボタンイベント
    '* *****************************************************************
    Private Sub CancelBtn_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles CancelBtn.Click

        ' Closing here leaves OkBtnClickFlag False, but any voice paths chosen in this session
        ' stay stored.
        Me.Close()
    End Sub

End Class
