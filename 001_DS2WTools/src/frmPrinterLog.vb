' Windows Forms form class that owns a designer component container, two labels, and public and
' private state for log records and monitoring parameters. The constructor builds the controls
' through InitializeComponent before anything else runs. Dispose releases the container and then
' the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrinterLog
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit dispose and only if the designer
            ' created one; finalizer-driven calls skip it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label

    '----------------------------------------------------------------------------------
    '   定数
    '----------------------------------------------------------------------------------
    Private Const REQ_CURRENT_LOG As Integer = -1

    Private Const BUFFER_SIZE As Integer = 512
    Private Const LOG_MSG_HEAD_SIZE As Integer = 32

    '----------------------------------------------------------------------------------
    '   変数
    '----------------------------------------------------------------------------------
    Public stLogInfoData As New CX2WProtocol.LogInfoStruct
    Public sCurRecPos As Integer = 0
    Public sbErrLogMode As Boolean = True

    ''' <summary>
    ''' One CSVFileIO instance is created with the form and lives as long as it does.
    ''' </summary>
    Private csvMonLogFile As New CSVFileIO

    Private sMonPrmInterval As Integer                      '監視間隔 (単位: ms)
    Private sMonPrmRepeatType As DlgMonitorConfig.MonRepeatType     '繰り返しタイプ
    Private sMonPrmRepeatTime As Integer                        '繰り返し回数
    Private sMonPrmFilepath As String                           '出力ファイルパス
    Private sMonPrmFilename As String                           '出力ファイル名
    Private sMonMeasCount As Integer                            '計測回数
    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned; calling it before that raises a
    ''' NullReferenceException.
    ''' </summary>
    Private sMonStopWatch As System.Diagnostics.Stopwatch       '計測用ストップウォッチ

    '----------------------------------------------------------------------------------
    '   コンストラクタ
    '----------------------------------------------------------------------------------
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
