''' <summary>
''' Edits the application's settings with a form whose controls map one-to-one onto the lines of a
''' Shift-JIS text file at _sSettingFileFullPath. On Load, initVariables creates the clsCommon
''' helper, and then readSettings fills the controls from the file one line at a time. Either save
''' button runs saveSettings, which rewrites the whole file from the controls. The file has 51 lines
''' in a fixed order: 18 for the SKU pattern, eight source/target pairs (16 lines) each for the ALT
''' and BLT blocks, and one for the default tab. readSettings and saveSettings must visit the
''' controls in exactly the same order, because only a line's position says which setting it holds.
''' </summary>
Public Class frmSetting

    '///////////////////////////////////////////////////////////////
    'variables for form
    Private clsCm As clsCommon                          'クラスコモン変数

    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    '** Function name   : initVariables
    '** Description     : Initializing variables for form
    '** Arg.            : none
    '** Return          : none
    '** Make            : 2016/04/04
    '** Update          :
    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    Private Sub initVariables()
        ' Swallowing the exception here lets Load go on to readSettings even if the helper could
        ' not be built. readSettings and saveSettings both call clsCm for every text line, so this
        ' must run before either of them.
        Try
            ' One helper instance serves the form for its lifetime and is shared by the read and
            ' save paths.
            clsCm = New clsCommon

        Catch ex As Exception
        End Try
    End Sub

    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    '** Function name   : readSettings
    '** Description     : Read parameter of application
    '** Arg.            : none
    '** Return          : Ture or False(Boolean)
    '** Make            : 2016/04/06
    '** Update          : 2016/04/19
    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    Private Function readSettings() As Boolean
        ' Declared outside Try so that the Catch can close it.
        Dim obj_sr_Read As IO.StreamReader = Nothing

        ' A single Try covers the whole read, so any failure on any of the 51 lines gives one
        ' False result and no partial success flag.
        Try
            ' The reader uses the same Shift-JIS encoding that saveSettings writes with, so text
            ' saved by the form decodes the same way here. If the file does not exist, the
            ' constructor throws before any control is set, and the method returns False with
            ' every control at its designer default.
            obj_sr_Read = New IO.StreamReader(_sSettingFileFullPath, System.Text.Encoding.GetEncoding("shift-jis"))
            ' Holds the two lines that must be tested before use, the date style and the default
            ' tab; the other lines go straight into their controls.
            Dim sTmpSetting As String

            'SKU生成:先頭固定文字
            Me.txtFirst.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:ハイフン(日時と入力値の間)
            Me.chkHaifun1.Checked = Boolean.Parse(obj_sr_Read.ReadLine())
            'SKU生成:日時形式(14桁/12桁)
            sTmpSetting = clsCm.nullCheck(obj_sr_Read.ReadLine())
            ' Only the exact text "12" selects the 12-digit option, and the 14-digit option is
            ' left untouched in that case.
            If sTmpSetting.Equals("12") Then
                Me.optDateStyle12.Checked = True
            Else
                ' Other text goes through CBool. The "14" that saveSettings writes is a nonzero
                ' number, so CBool("14") is True and the 14-digit option is checked. Text that is
                ' neither a number nor True/False makes CBool throw into the Catch, so no control
                ' after this line is filled.
                Me.optDateStyle14.Checked = CBool(sTmpSetting)
            End If
            'SKU生成:ハイフン(日時とコンディションの間)
            Me.chkHaifun2.Checked = Boolean.Parse(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「新品」
            Me.txtCondNew.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「ほぼ新品（U）」
            Me.TxtCondUsed1.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「非常に良い（U）」
            Me.TxtCondUsed2.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「良い（U）」
            Me.TxtCondUsed3.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「可（U）」
            Me.TxtCondUsed4.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「ほぼ新品（C）」
            Me.TxtCondColl1.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「非常に良い（C）」
            Me.TxtCondColl2.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「良い（C）」
            Me.TxtCondColl3.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:コンディション「可（C）」
            Me.TxtCondColl4.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:「再生品」
            Me.txtCondRe.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:ハイフン(コンディションと仕入額の間)
            Me.chkHaifun3.Checked = Boolean.Parse(obj_sr_Read.ReadLine())
            'SKU生成:仕入額桁数
            Me.txtKeta.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'SKU生成:ハイフン(仕入額と自由項目の間)
            Me.chkHaifun4.Checked = Boolean.Parse(obj_sr_Read.ReadLine())
            'SKU生成:自由項目
            Me.txtFree.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())

            'ALT1版:変換元文字
            Me.txtFrom1a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT1版:変換先文字
            Me.txtTo1a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT2版:変換元文字
            Me.txtFrom2a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT2版:変換先文字
            Me.txtTo2a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT3版:変換元文字
            Me.txtFrom3a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT3版:変換先文字
            Me.txtTo3a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT4版:変換元文字
            Me.txtFrom4a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT4版:変換先文字
            Me.txtTo4a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT5版:変換元文字
            Me.txtFrom5a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT5版:変換先文字
            Me.txtTo5a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT6版:変換元文字
            Me.txtFrom6a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT6版:変換先文字
            Me.txtTo6a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT7版:変換元文字
            Me.txtFrom7a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT7版:変換先文字
            Me.txtTo7a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT8版:変換元文字
            Me.txtFrom8a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'ALT8版:変換先文字
            Me.txtTo8a.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())

            'BLT1版:変換元文字
            Me.txtFrom1b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT1版:変換先文字
            Me.txtTo1b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT2版:変換元文字
            Me.txtFrom2b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT2版:変換先文字
            Me.txtTo2b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT3版:変換元文字
            Me.txtFrom3b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT3版:変換先文字
            Me.txtTo3b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT4版:変換元文字
            Me.txtFrom4b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT4版:変換先文字
            Me.txtTo4b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT5版:変換元文字
            Me.txtFrom5b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT5版:変換先文字
            Me.txtTo5b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT6版:変換元文字
            Me.txtFrom6b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT6版:変換先文字
            Me.txtTo6b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT7版:変換元文字
            Me.txtFrom7b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT7版:変換先文字
            Me.txtTo7b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT8版:変換元文字
            Me.txtFrom8b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())
            'BLT8版:変換先文字
            Me.txtTo8b.Text = clsCm.nullCheck(obj_sr_Read.ReadLine())

            'デフォルトタブ
            sTmpSetting = clsCm.nullCheck(obj_sr_Read.ReadLine())
            ' Only an exact match with cTabSku selects the SKU tab. Any other value, including
            ' cTabDesc, falls through to optDesc, so the description tab is the fallback.
            If sTmpSetting.Equals(cTabSku) Then
                Me.optSKU.Checked = True
            Else
                Me.optDesc.Checked = True
            End If
            ' The reader is released before returning, so the file is not held open while the form
            ' is shown and saveSettings can open it for writing.
            obj_sr_Read.Close()
            obj_sr_Read.Dispose()
            obj_sr_Read = Nothing

            ' Reading stops after the default-tab line, so extra lines after it are ignored and
            ' the method still reports success.
            Return True

        Catch ex As Exception
            ' A missing line or a hyphen flag other than "True"/"False" makes Boolean.Parse throw
            ' and ends up here. Controls filled before the failing line keep the file's values,
            ' and later ones keep their designer defaults. A save after that writes this mix back
            ' to the file. The reader is closed, so that save can open the file.
            If obj_sr_Read IsNot Nothing Then obj_sr_Read.Close()
            ' Load turns this result into an error box but keeps the form open.
            Return False
        End Try

    End Function

    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    '** Function name   : saveSettings
    '** Description     : Save parameter of application
    '** Arg.            : none
    '** Return          : True or False(Boolean)
    '** Make            : 2016/04/06
    '** Update          : 2016/04/18
    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    Private Function saveSettings() As Boolean
        Dim objSW As IO.StreamWriter

        ' Open and write errors are caught below and reported only through the Boolean result,
        ' which btnSave_Click turns into a message.
        Try
            ' Append is False, so the file is created, or emptied when it opens, and then
            ' rewritten in the order readSettings expects. Flags are written with
            ' Checked.ToString, giving "True" or "False", which Boolean.Parse in readSettings
            ' accepts. The date style is written as "14" when the 14-digit option is checked and
            ' as "12" otherwise.
            objSW = New IO.StreamWriter(_sSettingFileFullPath, False, System.Text.Encoding.GetEncoding("shift-jis"))

            'SKU生成:先頭固定文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFirst))
            'SKU生成:ハイフン(日時と入力値の間)
            objSW.WriteLine(Me.chkHaifun1.Checked.ToString)
            'SKU生成:日時形式(14桁/12桁)
            objSW.WriteLine(IIf(Me.optDateStyle14.Checked = True, "14", "12"))
            'SKU生成:ハイフン(日時とコンディションの間)
            objSW.WriteLine(Me.chkHaifun2.Checked.ToString)
            'SKU生成:コンディション「新品」
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtCondNew))
            'SKU生成:コンディション「ほぼ新品（U）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondUsed1))
            'SKU生成:コンディション「非常に良い（U）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondUsed2))
            'SKU生成:コンディション「良い（U）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondUsed3))
            'SKU生成:コンディション「可（U）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondUsed4))
            'SKU生成:コンディション「ほぼ新品（C）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondColl1))
            'SKU生成:コンディション「非常に良い（C）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondColl2))
            'SKU生成:コンディション「良い（C）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondColl3))
            'SKU生成:コンディション「可（C）」
            objSW.WriteLine(clsCm.inputCheckTB(Me.TxtCondColl4))
            'SKU生成:「再生品」
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtCondRe))
            'SKU生成:ハイフン(コンディションと仕入額の間)
            objSW.WriteLine(Me.chkHaifun3.Checked.ToString)
            'SKU生成:仕入額桁数
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtKeta))
            'SKU生成:ハイフン(仕入額と自由項目の間)
            objSW.WriteLine(Me.chkHaifun4.Checked.ToString)
            'SKU生成:自由項目
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFree))

            'ALT1版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom1a))
            'ALT1版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo1a))
            'ALT2版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom2a))
            'ALT2版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo2a))
            'ALT3版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom3a))
            'ALT3版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo3a))
            'ALT4版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom4a))
            'ALT4版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo4a))
            'ALT5版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom5a))
            'ALT5版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo5a))
            'ALT6版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom6a))
            'ALT6版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo6a))
            'ALT7版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom7a))
            'ALT7版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo7a))
            'ALT8版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom8a))
            'ALT8版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo8a))

            'BLT1版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom1b))
            'BLT1版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo1b))
            'BLT2版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom2b))
            'BLT2版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo2b))
            'BLT3版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom3b))
            'BLT3版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo3b))
            'BLT4版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom4b))
            'BLT4版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo4b))
            'BLT5版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom5b))
            'BLT5版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo5b))
            'BLT6版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom6b))
            'BLT6版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo6b))
            'BLT7版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom7b))
            'BLT7版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo7b))
            'BLT8版:変換元文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtFrom8b))
            'BLT8版:置換後文字
            objSW.WriteLine(clsCm.inputCheckTB(Me.txtTo8b))

            'デフォルトタブ
            If Me.optSKU.Checked Then
                ' The constant itself is written, so the Equals(cTabSku) test in readSettings
                ' matches on the next load.
                objSW.WriteLine(cTabSku)
            Else
                ' Any state other than optSKU checked saves cTabDesc, which readSettings maps back
                ' to optDesc because it does not equal cTabSku.
                objSW.WriteLine(cTabDesc)
            End If
            ' Close flushes the buffered lines to disk, and only after it does the file hold all
            ' 51 lines.
            objSW.Close()
            objSW.Dispose()
            objSW = Nothing

            ' True means every line was written and the writer was closed.
            Return True

        Catch ex As Exception
            ' Any failure to open or write ends here, with no retry. The caller only shows an
            ' error box, and the controls keep their current values, so the user can try to save
            ' again.
            Return False
        End Try

    End Function

    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    '** Function name   : frmSetting_Load
    '** Description     : Event of Loading form
    '** Arg.            : none
    '** Return          : none
    '** Make            : 2016/04/04
    '** Update          : 2016/04/24
    '///////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////
    Private Sub frmSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' initVariables has to run before readSettings, because readSettings reads every text line
        ' through clsCm.
        Try
            '初期設定
            initVariables()

            '設定の読込み
            If readSettings() = False Then
                ' The form still opens after this message, so the user can enter values and save a
                ' complete 51-line file from the controls.
                MessageBox.Show("設定ファイル読込み失敗！", "システム", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
        End Try

    End Sub

    '///////////////////////////////////////////////////////////////
    '** Function name   : btnExit_Click
    '** Description     : Event of click 'Exit' button
    '** Arg.            : sender(object), e(EventArgs)
    '** Return          : none
    '** Make            : 2016/04/08
    '** Update          : 2016/04/08
    '///////////////////////////////////////////////////////////////
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closing the form drops any edits not saved with a save button, because nothing on this
        ' path writes the file.
        Try
            '画面破棄
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    '///////////////////////////////////////////////////////////////
    '** Function name   : btnSave_Click
    '** Description     : Event of click 'Save' Button
    '** Arg.            : sender(object), e(EventArgs)
    '** Return          : none
    '** Make            : 2016/04/18
    '** Update          :
    '///////////////////////////////////////////////////////////////
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click, btnSave2.Click
        ' btnSave and btnSave2 share this handler, so both write the same full set of controls,
        ' including values on parts of the form the user did not change.
        Try

            ' saveSettings reports failure by returning False rather than by throwing, so its
            ' result alone decides which message the user sees.
            If saveSettings() Then
                ' Success is reported only after the writer has closed, so the file on disk
                ' already matches the form.
                MessageBox.Show("設定を保存しました！", "システム", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' A failed save leaves the form open with its values, so the user can save again
                ' once the file can be written.
                MessageBox.Show("設定ファイル保存失敗！", "システム", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
