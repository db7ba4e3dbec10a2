''' <summary>
''' Helpers for WinForms screens that turn possibly DBNull values into strings or integers, read
''' trimmed TextBox text and measure text in code page 932 (Shift_JIS) bytes. checkTextBoxTextLen
''' combines them: it gets a box's byte length through getTextBoxTextLen and LenB, adjusts it for a
''' ● placeholder, writes the count into a second box and colors the first box by the limit. Most
''' methods catch exceptions and return a default (empty string, 0, -1 or the caller's default)
''' instead of throwing.
''' </summary>
Public Class clsCommon

    ''' <summary>
    ''' バイト数を返すメソッド
    ''' </summary>
    Public Function LenB(ByVal str As String) As Integer

        Try
            ' Code page 932 counts half-width characters as 1 byte and full-width ones as 2, so
            ' "Aあ" gives 3; a null string makes GetByteCount throw, which returns 0.
            Return System.Text.Encoding.GetEncoding(932).GetByteCount(str)
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' dbnull 対応 文字列チェック
    ''' </summary>
    ''' <returns>文字列を返す</returns>
    Public Function nullCheck(ByVal src As Object) As String
        Try
            ' A Nothing src makes ToString throw, so it also returns an empty string through the
            ' Catch.
            If Not IsDBNull(src) AndAlso src.ToString.Length > 0 Then
                Return src.ToString
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' 数値に変換して返す
    ''' </summary>
    ''' <returns>変換できない場合は0</returns>
    Public Function nullToIntZero(ByVal src As Object) As Integer
        Try
            If Not IsDBNull(src) AndAlso src.ToString.Length > 0 Then
                ' Text that is not numeric or is outside the Integer range makes Parse throw,
                ' which returns 0.
                Return Integer.Parse(src.ToString.Trim)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' 文字列を数値に変換して返す（変換できない場合は-1）
    ''' </summary>
    Public Function textToMinus(ByVal src As Object) As Integer
        Try
            ' An Object argument is converted to String before parsing, so empty or non-numeric
            ' input returns -1.
            Return Integer.Parse(src)
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' テキストボックスの入力チェック
    ''' </summary>
    Public Function inputCheckTB(ByVal oTbx As TextBox) As String
        Try
            If Not IsDBNull(oTbx.Text) Then
                Return oTbx.Text.Trim
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' テキストボックスの長さ
    ''' </summary>
    Public Function getTextBoxTextLen(ByVal oTbox As TextBox) As Integer

        Try
            Return LenB(oTbox.Text)
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' 文字列|| -> [|]
    ''' </summary>
    Public Function addRepChars(ByVal src As String) As String

        Try

            Return "[" + src + "]"

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' 住所入力チェック
    ''' </summary>
    ''' <param name="sDefault">初期値</param>
    Public Function checkAds(ByRef oSrc As TextBox, ByVal sDefault As String) As String

        Try

            Dim sDest As String = inputCheckTB(oSrc)
            ' Whitespace-only input counts as empty, because inputCheckTB trims it.
            If sDest.Equals(String.Empty) Then Return sDefault Else Return sDest

        Catch ex As Exception
            Return sDefault
        End Try

    End Function

    ''' <summary>
    '''  テキストボックスの長を制限する サブルーチン
    ''' </summary>
    ''' <param name="iMaxLen">入力最大長</param>
    Public Sub checkTextBoxTextLen(ByVal iMaxLen As Integer,
                                   ByVal iRepLen As Integer,
                                   ByRef oDest As TextBox,
                                   ByRef oDestCnt As TextBox)

        Try

            Dim iRet As Integer = 0
            Dim iTemp As Integer = Me.getTextBoxTextLen(oDest)

            If iTemp > 0 Then
                If oDest.Text.IndexOf("●") < 0 Then
                    iRet = iTemp
                Else
                    ' Removes 2 bytes for one ● and adds 2 bytes per replacement character, so
                    ' "AB●" (4 bytes) with iRepLen 5 gives 2 + 10 = 12.
                    Dim iLen As Integer = iTemp - 2
                    Dim iCnt As Integer = iRepLen * 2
                    iRet = iLen + iCnt
                End If
            End If

            oDestCnt.Text = iRet.ToString

            ' A count equal to iMaxLen still shows white; only counts above it show red.
            If iRet > iMaxLen Then
                oDest.BackColor = Color.Red
            Else
                oDest.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try

    End Sub

End Class
