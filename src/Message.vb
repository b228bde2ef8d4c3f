''' <summary>
''' Holds fixed Japanese user-facing message strings for the ECS5 connection, log fetching,
''' analysis, printing, saving and file loading, grouped by prefix into Info notices, Err errors and
''' Warn warnings.
''' </summary>
Public Class Message
    Public Const InfoConnected As String = "ECS5と接続しました。"
    Public Const InfoDisconnected As String = "ECS5との接続を切断しました。"
    Public Const InfoTripLogFetched As String = "トリップログ取得が完了しました。"
    Public Const InfoLogFetched As String = "ログ取得が完了しました。"
    Public Const InfoAnalysisDone As String = "データ分析が完了しました。"
    Public Const InfoPrintDone As String = "印刷が完了しました。"
    Public Const InfoSaveDone As String = "保存が完了しました。"
    Public Const InfoFileLoaded As String = "ファイルの読込が完了しました。"
    Public Const InfoNoTripInfo As String = "取得可能なトリップ情報がありません。"
    Public Const InfoNoLogInfo As String = "取得可能なログ情報がありません。"

    ''' <summary>
    ''' Err messages report rejected or failed operations, such as connecting twice or a failed log
    ''' fetch.
    ''' </summary>
    Public Const ErrAlreadyConnected As String = "既に接続が行われています。"
    Public Const ErrNotConnected As String = "ECS5との接続がされていません。"
    Public Const ErrInvalidFile As String = "選択されたファイルが不正です。"
    Public Const ErrMonthLogFetched As String = "該当月のログ情報は取得済です。"
    Public Const ErrConnectFailed As String = "接続に失敗しました。再度接続して下さい。"
    Public Const ErrTripLogFailed As String = "トリップログ取得に失敗しました。"
    Public Const ErrLogFailed As String = "ログ取得に失敗しました。"

    ''' <summary>
    ''' WarnDataLost is phrased as a yes/no question.
    ''' </summary>
    Public Const WarnDataLost As String = "取得済のデータは失われます。よろしいですか？"
    Public Const WarnLogNotFetched As String = "対象のログ情報が取得されていません。"
End Class
