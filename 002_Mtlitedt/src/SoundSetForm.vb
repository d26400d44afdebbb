''' <summary>
''' A modal dialog for choosing one sound file. The caller sets FilePath before showing it, and Load
''' copies that path into the text box. The browse button can replace the text through an
''' OpenFileDialog that uses the filter given to the constructor. OK writes the text back to
''' FilePath and raises OkBtnClickFlag before closing, while Cancel closes without touching either.
''' Callers should therefore read FilePath only when the flag is true.
''' </summary>
Public Class SoundSetForm
    Private _FilePath As String                     '音声ファイル情報
    ''' <summary>
    ''' Read by the caller after the dialog closes; Load resets it, so a reused instance starts each
    ''' showing at False.
    ''' </summary>
    Private _OkBtnClickFlag As Boolean
    ''' <summary>
    ''' Kept from the constructor for RefBtn_Click and handed to OpenFileDialog.Filter unchanged, so
    ''' it must follow that property's "description|pattern" format.
    ''' </summary>
    Private FileFilter As String

    Public Property FilePath() As String
        Get
            Return Me._FilePath
        End Get
        Set(ByVal Value As String)
            Me._FilePath = Value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return Me._OkBtnClickFlag
        End Get
    End Property

    '* *****************************************************************
    '*   コンストラクタ（第一引数は呼び出し元が渡すだけで、使われない）
    '* *****************************************************************
    Public Sub New(ByVal _Mode As Integer, ByVal _Title As String, ByVal _Filter As String)
        InitializeComponent()
        Me.Text = _Title
        Me.FileFilter = _Filter

    End Sub
    '* *****************************************************************
    '*   フォームロード
    '* *****************************************************************
    Private Sub SoundSetForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'クリックフラグ初期化
        _OkBtnClickFlag = False
        ' Shows the caller's path; if FilePath was never set, the Nothing value leaves the box
        ' empty.
        FileTxt.Text = _FilePath

    End Sub
    '* *****************************************************************
    '*   参照ボタンイベント
    '* *****************************************************************
    Private Sub RefBtn_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles RefBtn.Click
        Using openDialog As New OpenFileDialog()
            openDialog.Filter = FileFilter
            ' Seeds the dialog with whatever is in the box, so browsing starts from the current
            ' choice.
            openDialog.FileName = FileTxt.Text
            ' Passing Me as owner keeps the file dialog modal over this form; on Cancel the box
            ' keeps its old text.
            If openDialog.ShowDialog(Me) = DialogResult.OK Then
                FileTxt.Text = openDialog.FileName
            End If
        End Using

    End Sub
    '* *****************************************************************
    '*   OKボタンイベント
    '* *****************************************************************
    Private Sub OkBtn_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles OkBtn.Click
        ' The box's text is taken as it stands, whether it was browsed or typed by hand.
        _FilePath = FileTxt.Text
        'クリックフラグ設定
        _OkBtnClickFlag = True
        Me.Close()

    End Sub
    '* *****************************************************************
    '*   キャンセルボタンイベント
    '* *****************************************************************
    Private Sub CancelBtn_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles CancelBtn.Click

        ' The flag stays at the False that Load set, so the caller discards any edits.
        Me.Close()
    End Sub

End Class
