' Builds product SKU strings and rewrites description text for a main window. Both are driven by a
' settings file in Shift-JIS with one value per line. On load, setVariables fixes the file paths
' and writes a default file if none exists, readSettings loads it into _oSettings, and initForm
' copies those values into the controls and the condition list. The SKU button joins prefix,
' timestamp, condition code, zero-padded purchase price and free text, then copies the result to
' the clipboard. The exchange button takes clipboard text, applies the replacement pairs of the
' chosen direction, and puts the result back on the clipboard.
Imports System.IO

Public Class frmMain

    ''' <summary>
    ''' Current settings shared by the methods here: readSettings fills it, and genSKU,
    ''' descExchange, setCbxCond and initForm read it.
    ''' </summary>
    Private _oSettings As mdlVariables.stSettings

    ''' <summary>
    ''' Created in setVariables, so every helper call through it needs setVariables to have run
    ''' first.
    ''' </summary>
    Dim clsCm As clsCommon

#Region " 設定関連 "

    ''' <summary>
    ''' Fixes the settings folder and file paths and creates both when missing. A failure to create
    ''' the file is reported, while any other exception is swallowed and may leave the paths unset.
    ''' </summary>
    Private Sub setVariables()

        Try

            clsCm = New clsCommon

            ' The settings file is setting.csv in a RenvirenSedoriTools folder under the user's
            ' Documents folder.
            _sSettingFolderFullPath = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\" + cSettingFolderName
            _sSettingFileFullPath = _sSettingFolderFullPath + "\" + cSettingFileName

            If Not Directory.Exists(_sSettingFolderFullPath) Then
                Call Directory.CreateDirectory(_sSettingFolderFullPath)
            End If

            ' A fresh default file lets the following readSettings succeed on first run.
            If Not File.Exists(_sSettingFileFullPath) Then
                If Not makeSettingFile() Then
                    Call MessageBox.Show("設定ファイル作成失敗！", "エラー",
                                         MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reads the file in exactly the order makeSettingFile writes it, so a line's position alone
    ''' decides which setting it fills and the two methods must change together. Returns False on
    ''' any exception. Boolean.Parse rejects anything but True or False, including Nothing from
    ''' ReadLine, so a truncated file fails once it reaches a boolean line.
    ''' </summary>
    Private Function readSettings() As Boolean

        Dim bRet As Boolean

        Dim sr As StreamReader = Nothing
        Dim i As Integer
        Dim j As Integer
        ' Kept so that a failed read leaves the settings in use as they were.
        Dim oSettingsOld As mdlVariables.stSettings = _oSettings

        Try

            ' 設定ファイル
            sr = New StreamReader(_sSettingFileFullPath, System.Text.Encoding.GetEncoding("shift-jis"))

            ' Arrays are resized to cRepCount before filling, so the loop bounds below always fit.
            ReDim _oSettings.sJiToFbaFrom(cRepCount - 1)
            ReDim _oSettings.sJiToFbaTo(cRepCount - 1)
            ReDim _oSettings.sFbaToJiFrom(cRepCount - 1)
            ReDim _oSettings.sFbaToJiTo(cRepCount - 1)

            _oSettings.sFirst = clsCm.nullCheck(sr.ReadLine) '先頭文字
            _oSettings.bHaifun1 = Boolean.Parse(sr.ReadLine) '先頭文字後ハイフン有無
            _oSettings.sDateStyle = clsCm.nullCheck(sr.ReadLine) '日時形式
            _oSettings.bHaifun2 = Boolean.Parse(sr.ReadLine) '日時形式後ハイフン有無
            _oSettings.sCond0 = clsCm.nullCheck(sr.ReadLine) 'コンディション0
            _oSettings.sCond1 = clsCm.nullCheck(sr.ReadLine) 'コンディション1
            _oSettings.sCond2 = clsCm.nullCheck(sr.ReadLine) 'コンディション2
            _oSettings.sCond3 = clsCm.nullCheck(sr.ReadLine) 'コンディション3
            _oSettings.sCond4 = clsCm.nullCheck(sr.ReadLine) 'コンディション4
            _oSettings.sCond5 = clsCm.nullCheck(sr.ReadLine) 'コンディション5
            _oSettings.sCond6 = clsCm.nullCheck(sr.ReadLine) 'コンディション6
            _oSettings.sCond7 = clsCm.nullCheck(sr.ReadLine) 'コンディション7
            _oSettings.sCond8 = clsCm.nullCheck(sr.ReadLine) 'コンディション8
            _oSettings.sCond9 = clsCm.nullCheck(sr.ReadLine) 'コンディション9
            _oSettings.bHaifun3 = Boolean.Parse(sr.ReadLine) 'コンディション後ハイフン有無
            _oSettings.sKeta = clsCm.nullCheck(sr.ReadLine) '仕入れ値桁数
            _oSettings.bHaifun4 = Boolean.Parse(sr.ReadLine) '仕入れ値後ハイフン有無
            _oSettings.sFree = clsCm.nullCheck(sr.ReadLine) '自由項目

            For i = 0 To cRepCount - 1
                _oSettings.sJiToFbaFrom(i) = clsCm.nullCheck(sr.ReadLine) '自己→FBA置換前
                _oSettings.sJiToFbaTo(i) = clsCm.nullCheck(sr.ReadLine) '自己→FBA置換後
            Next

            For j = 0 To cRepCount - 1
                _oSettings.sFbaToJiFrom(j) = clsCm.nullCheck(sr.ReadLine) 'FBA→自己置換前
                _oSettings.sFbaToJiTo(j) = clsCm.nullCheck(sr.ReadLine) 'FBA→自己置換後
            Next

            ' The final line names the starting tab: the cTabSku value selects the SKU tab, and
            ' anything else selects the description-replacement tab.
            Dim sLast As String = clsCm.nullCheck(sr.ReadLine)

            If sLast.Equals(cTabSku) Then
                objTab.SelectedTab = objTbSKUGen
            Else
                objTab.SelectedTab = objTbRepDesc
            End If

            Call sr.Close()
            Call sr.Dispose()
            sr = Nothing
            bRet = True

        Catch ex As Exception
            If sr IsNot Nothing Then Call sr.Close()
            _oSettings = oSettingsOld
            bRet = False
        End Try

        Return bRet

    End Function

    ''' <summary>
    ''' Writes a default settings file, overwriting any existing one since append is False. It holds
    ''' 18 fixed lines, then cRepCount empty from/to pairs for each direction, then the starting
    ''' tab: 19 + 4 × cRepCount lines in all.
    ''' </summary>
    Private Function makeSettingFile() As Boolean

        Dim bRet As Boolean

        Dim sw As StreamWriter
        Dim i As Integer
        Dim j As Integer

        Try

            ' 設定ファイル
            sw = New StreamWriter(_sSettingFileFullPath, False, System.Text.Encoding.GetEncoding("shift-jis"))

            sw.WriteLine("A")               '先頭文字
            sw.WriteLine("True")            '先頭文字後ハイフン有無
            ' "14" makes genSKU use a 14-digit timestamp to the second.
            sw.WriteLine("14")              '日時形式
            sw.WriteLine("True")            '日時形式後ハイフン有無
            sw.WriteLine("Nn")              'コンディション0
            sw.WriteLine("Ua")              'コンディション1
            sw.WriteLine("Ub")              'コンディション2
            sw.WriteLine("Uc")              'コンディション3
            sw.WriteLine("Ud")              'コンディション4
            sw.WriteLine("Ca")              'コンディション5
            sw.WriteLine("Cb")              'コンディション6
            sw.WriteLine("Cc")              'コンディション7
            sw.WriteLine("Cd")              'コンディション8
            sw.WriteLine("Rr")              'コンディション9
            sw.WriteLine("True")            'コンディション後ハイフン有無
            ' The purchase price is padded or cut to this many digits in genSKU.
            sw.WriteLine("6")               '仕入れ値桁数
            sw.WriteLine("False")           '仕入れ値後ハイフン有無
            sw.WriteLine(String.Empty)      '自由項目

            For i = 0 To cRepCount - 1
                sw.WriteLine(String.Empty)      '自己→FBA置換前
                sw.WriteLine(String.Empty)      '自己→FBA置換後
            Next

            For j = 0 To cRepCount - 1
                sw.WriteLine(String.Empty)      'FBA→自己置換前
                sw.WriteLine(String.Empty)      'FBA→自己置換後
            Next

            sw.WriteLine(cTabSku)

            Call sw.Close()
            Call sw.Dispose()
            sw = Nothing
            bRet = True

        Catch ex As Exception
            bRet = False
        End Try

        Return bRet

    End Function

    ''' <summary>
    ''' Pushes the loaded settings into the controls; the purchase-price box is always cleared
    ''' rather than restored.
    ''' </summary>
    Private Sub initForm()

        Try

            txtFirst.Text = _oSettings.sFirst
            txtShiire.Text = String.Empty
            txtFree.Text = _oSettings.sFree

            setCbxCond()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the condition combo box from scratch with ten rows in fixed order. Each row pairs a
    ''' code from the settings as value with a fixed Japanese label as display text.
    ''' </summary>
    Private Sub setCbxCond()

        Try

            Dim dtCb As DataTable
            Dim drCb As DataRow

            dtCb = New DataTable

            ' Clears the previous binding so a settings reload rebinds to the new table.
            cbxCondition.DataSource = Nothing

            dtCb.Columns.Add("VAL", GetType(String))
            dtCb.Columns.Add("DISP", GetType(String))

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond0
            drCb("DISP") = "新品"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond1
            drCb("DISP") = "中古 - ほぼ新品"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond2
            drCb("DISP") = "中古 - 非常に良い"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond3
            drCb("DISP") = "中古 - 良い"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond4
            drCb("DISP") = "中古 - 可"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond5
            drCb("DISP") = "コレクター - ほぼ新品"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond6
            drCb("DISP") = "コレクター - 非常に良い"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond7
            drCb("DISP") = "コレクター - 良い"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond8
            drCb("DISP") = "コレクター - 可"
            dtCb.Rows.Add(drCb)

            drCb = dtCb.NewRow
            drCb("VAL") = _oSettings.sCond9
            drCb("DISP") = "再生品"
            dtCb.Rows.Add(drCb)

            dtCb.AcceptChanges()

            ' ValueMember makes SelectedValue return the VAL code, which genSKU reads.
            cbxCondition.DataSource = dtCb
            cbxCondition.ValueMember = "VAL"
            cbxCondition.DisplayMember = "DISP"

        Catch ex As Exception
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Composes the SKU in this order: prefix, timestamp, selected condition code, price and free
    ''' text, each of the first four followed by an optional hyphen. With the default file and price
    ''' 1500 the result is A-yyyyMMddHHmmss-Nn-001500, with the current time filled in.
    ''' </summary>
    Private Sub genSKU()

        Try

            Dim iKeta As Integer
            Dim sZero As String
            Dim sShiire As String
            Dim sRet As String

            sRet = String.Empty

            iKeta = clsCm.nullToIntZero(_oSettings.sKeta)
            ' Left-pads the price with iKeta zeros so the Substring below can always take iKeta
            ' characters.
            sZero = New String("0"c, iKeta)

            sShiire = sZero & clsCm.inputCheckTB(txtShiire)

            sRet = sRet & clsCm.inputCheckTB(txtFirst)
            sRet = sRet & IIf(_oSettings.bHaifun1 = True, "-", String.Empty)

            ' Exactly "14" selects second precision; any other value, including empty, gives
            ' minute precision.
            sRet = sRet & IIf(_oSettings.sDateStyle.Equals("14"),
                              Now.ToString("yyyyMMddHHmmss"),
                              Now.ToString("yyyyMMddHHmm"))
            sRet = sRet & IIf(_oSettings.bHaifun2 = True, "-", String.Empty)

            sRet = sRet & clsCm.nullCheck(cbxCondition.SelectedValue)
            sRet = sRet & IIf(_oSettings.bHaifun3 = True, "-", String.Empty)

            ' Keeps the rightmost iKeta characters. With iKeta 6, 1500 becomes 0000001500 and then
            ' 001500, while 1234567 becomes 234567; iKeta 0 yields nothing.
            sRet = sRet & sShiire.Substring(sShiire.Length - iKeta)
            sRet = sRet & IIf(_oSettings.bHaifun4 = True, "-", String.Empty)
            sRet = sRet & clsCm.inputCheckTB(txtFree)

            txtSKU.Text = sRet

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Applies the replacement pairs of the selected direction to the source text and shows the
    ''' result in txtDest. Pairs run in slot order on the running result, so a later pair can act on
    ''' text an earlier one produced.
    ''' </summary>
    Private Sub descExchange()

        Try

            Dim sDesc As String

            Dim i As Integer
            Dim j As Integer

            sDesc = clsCm.inputCheckTB(txtSource)

            ' Empty input returns at once, leaving txtDest as it was.
            If sDesc.Equals(String.Empty) Then
                Exit Sub
            End If

            If optJiToFba.Checked Then

                For i = 0 To cRepCount - 1

                    ' Empty From slots are skipped because String.Replace throws on an empty
                    ' search string.
                    If _oSettings.sJiToFbaFrom(i).Length > 0 Then
                        sDesc = sDesc.Replace(_oSettings.sJiToFbaFrom(i), _oSettings.sJiToFbaTo(i))
                    End If

                Next

            Else

                For j = 0 To cRepCount - 1

                    If _oSettings.sFbaToJiFrom(j).Length > 0 Then
                        sDesc = sDesc.Replace(_oSettings.sFbaToJiFrom(j), _oSettings.sFbaToJiTo(j))
                    End If

                Next

            End If

            txtDest.Text = sDesc

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Generates the SKU, copies it to the clipboard and returns focus to the price box for the
    ''' next entry.
    ''' </summary>
    Private Sub btnExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExec.Click

        Try

            Call genSKU()
            Call Clipboard.SetText(txtSKU.Text)
            txtShiire.Focus()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Takes the clipboard text as source, converts it, and puts txtDest back on the clipboard. If
    ''' the clipboard text is empty, descExchange leaves txtDest unchanged, so its previous contents
    ''' are what get copied.
    ''' </summary>
    Private Sub btnExchange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExchange.Click

        Try

            txtSource.Text = clsCm.nullCheck(Clipboard.GetText)

            Call descExchange()

            Call Clipboard.SetText(txtDest.Text)

            txtDest.Focus()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click

        Try

            ' frmSetting is the default instance, so Visible tells whether it is already open and
            ' only one copy is shown.
            With frmSetting

                If .Visible Then
                    Call MessageBox.Show("すでに設定画面が開いています！", "システム",
                                         MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else

                    Call .Show()

                End If

            End With

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Rereads the settings file on demand. On failure the previous settings stay in force and the
    ''' controls are left untouched.
    ''' </summary>
    Private Sub btnReadSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSettings.Click

        Try

            If Not readSettings() Then
                Call MessageBox.Show("設定ファイル読込み失敗！", "エラー",
                                     MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Call initForm()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Try

            Call Application.Exit()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Selecting all on focus lets typing replace the whole field; txtFree and txtShiire do the
    ''' same.
    ''' </summary>
    Private Sub txtFirst_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirst.Enter

        Try

            txtFirst.SelectAll()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtFree_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFree.Enter

        Try

            txtFree.SelectAll()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtShiire_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiire.Enter

        Try

            txtShiire.SelectAll()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Order matters: setVariables sets the paths and clsCm that readSettings needs, and initForm
    ''' runs only after a successful read so the controls show loaded values.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Call setVariables()

            If Not readSettings() Then
                Call MessageBox.Show("設定ファイル読込み失敗！", "エラー",
                                     MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Call initForm()

        Catch ex As Exception
        End Try

    End Sub

End Class
