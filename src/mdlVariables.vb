Module mdlVariables

    Public Const cSettingFolderName As String = "RenvirenSedoriTools"
    Public Const cSettingFileName As String = "setting.csv"

    ''' <summary>
    ''' This is a value type, so assigning it or passing it ByVal copies the string and flag fields.
    ''' </summary>
    Public Structure stSettings
        Dim sFirst As String                'ファイル出力先
        Dim bHaifun1 As Boolean             '日付ハイフン区切り
        Dim sDateStyle As String            '日付出力スタイル
        Dim bHaifun2 As Boolean             'コンディション変換時小数点区切り
        Dim sCond0 As String                'コンディションナンバー0
        Dim sCond1 As String                'コンディションナンバー1
        Dim sCond2 As String                'コンディションナンバー2
        Dim sCond3 As String                'コンディションナンバー3
        Dim sCond4 As String                'コンディションナンバー4
        Dim sCond5 As String                'コンディションナンバー5
        Dim sCond6 As String                'コンディションナンバー6
        Dim sCond7 As String                'コンディションナンバー7
        Dim sCond8 As String                'コンディションナンバー8
        Dim sCond9 As String                'コンディションナンバー9
        Dim bHaifun3 As Boolean             '時刻コロン区切り
        Dim sKeta As String                 '時刻２桁表示
        Dim bHaifun4 As Boolean             '郵便番号ハイフン区切り
        Dim sFree As String                 'フリーで使えるところ
        ''' <summary>
        ''' Array fields are Nothing in a new stSettings value. Copying the structure copies only
        ''' the array references, so changing an entry through one copy also changes it in the
        ''' other.
        ''' </summary>
        Dim sJiToFbaFrom() As String        '自己発送→FBA納品　置換前の文字 複数行分
        Dim sJiToFbaTo() As String          '自己発送→FBA納品　置換後の文字 複数行分
        Dim sFbaToJiFrom() As String        'FBA納品→自己発送　置換前の文字 複数行分
        Dim sFbaToJiTo() As String          'FBA納品→自己発送　置換後の文字 複数行分
        Dim iDefaultTab As Integer          '起動時初期表示モード
    End Structure

    Public Const cRepCount As Integer = 8   '置換行数

    'タブ
    Public Const cTabSku As String = "SKU"
    Public Const cTabDesc As String = "DESCRIPTION"

    ''' <summary>
    ''' Both paths are Nothing until assigned.
    ''' </summary>
    Public _sSettingFolderFullPath As String    '設定ファイル格納フォルダのフルパス
    Public _sSettingFileFullPath As String      '設定ファイルのフルパス

End Module
