<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test runs in RunSta, which deletes the settings folder first, so ShowMain's load writes a
''' default setting.csv; tests then change it by zero-based line index and press btnReadSettings to
''' reload.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub FirstStartWritesDefaultsAndFillsForm()
        RunSta(Sub()
                   Dim f = ShowMain()
                   Dim lines = ReadLines()
                   ' The default file has 51 lines, the last naming the tab the main window opens
                   ' on, so "SKU" selects the SKU tab.
                   Assert.Equal(51, lines.Length)
                   Assert.Equal("SKU", lines(50))
                   Assert.Equal("A", Ctl(Of TextBox)(f, "txtFirst").Text)
                   Dim cbx = Ctl(Of ComboBox)(f, "cbxCondition")
                   Dim codes As New List(Of String)
                   For i As Integer = 0 To cbx.Items.Count - 1
                       ' SelectedValue gives only the current item's code, so each index is
                       ' selected in turn to read all ten.
                       cbx.SelectedIndex = i
                       codes.Add(CStr(cbx.SelectedValue))
                   Next
                   Assert.Equal({"Nn", "Ua", "Ub", "Uc", "Ud", "Ca", "Cb", "Cc", "Cd", "Rr"}, codes)
                   Assert.Same(Ctl(Of TabPage)(f, "objTbSKUGen"), Ctl(Of TabControl)(f, "objTab").SelectedTab)
               End Sub)
    End Sub

    <Fact>
    Public Sub SkuGenerationFollowsSettings()
        RunSta(Sub()
                   Dim f = ShowMain()
                   Dim sku = Ctl(Of TextBox)(f, "txtSKU")
                   Ctl(Of TextBox)(f, "txtShiire").Text = "1280"
                   Press(f, "btnExec")
                   ' Defaults put hyphens between parts and pad the price to six digits: 1280
                   ' becomes 001280 after the 14-digit date and condition Nn.
                   Assert.Matches("^A-\d{14}-Nn-001280$", sku.Text)
                   ' Each generated SKU is also copied to the clipboard.
                   Assert.Equal(sku.Text, Clipboard.GetText)

                   ' 12-digit date, the first three hyphens off, the last on, free text "Z".
                   EditLines(1, "False", 2, "12", 3, "False", 14, "False", 16, "True", 17, "Z")
                   Press(f, "btnReadSettings")
                   ' Index 3 picks Uc from the default condition list.
                   Ctl(Of ComboBox)(f, "cbxCondition").SelectedIndex = 3
                   Ctl(Of TextBox)(f, "txtShiire").Text = "1234567"
                   Press(f, "btnExec")
                   ' Trace: A, 12 digits of date, Uc, then 1234567 kept to its last six digits,
                   ' 234567, with only the last hyphen, before Z.
                   Assert.Matches("^A\d{12}Uc234567-Z$", sku.Text)
                   Assert.Equal(sku.Text, Clipboard.GetText)
               End Sub)
    End Sub

    <Fact>
    Public Sub DescriptionConversionRewritesClipboard()
        RunSta(Sub()
                   Dim f = ShowMain()
                   Dim dest = Ctl(Of TextBox)(f, "txtDest")
                   ' Pair 2 has an empty "from"; pair 3 rewrites what pair 1 put in.
                   EditLines(18, "自己発送", 19, "FBA納品", 21, "X", 22, "FBA納品", 23, "FBA倉庫",
                             34, "FBA", 35, "自己")
                   Press(f, "btnReadSettings")

                   Clipboard.SetText("自己発送です")
                   Press(f, "btnExchange")
                   ' Trace: 自己発送です becomes FBA納品です through pair 1, pair 2 matches nothing, and
                   ' pair 3 turns it into FBA倉庫です.
                   Assert.Equal("FBA倉庫です", dest.Text)
                   Assert.Equal("FBA倉庫です", Clipboard.GetText)

                   ' The reverse option uses the pair at indices 34 and 35, so FBA倉庫です becomes
                   ' 自己倉庫です.
                   Ctl(Of RadioButton)(f, "optFbaToJi").Checked = True
                   Clipboard.SetText("FBA倉庫です")
                   Press(f, "btnExchange")
                   Assert.Equal("自己倉庫です", dest.Text)

                   ' With an empty clipboard the conversion leaves the last result in place.
                   Clipboard.Clear()
                   Press(f, "btnExchange")
                   Assert.Equal("自己倉庫です", dest.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReloadingSettingsRefillsFormOrReportsFailure()
        RunSta(Sub()
                   Dim f = ShowMain()
                   ' Index 4 holds the first condition code, and DESCRIPTION at index 50 opens the
                   ' main window on the description tab.
                   EditLines(0, "B", 4, "Xx", 17, "free", 50, "DESCRIPTION")
                   Press(f, "btnReadSettings")
                   Assert.Equal("B", Ctl(Of TextBox)(f, "txtFirst").Text)
                   Assert.Equal("free", Ctl(Of TextBox)(f, "txtFree").Text)
                   Dim cbx = Ctl(Of ComboBox)(f, "cbxCondition")
                   cbx.SelectedIndex = 0
                   Assert.Equal("Xx", cbx.SelectedValue)
                   Assert.Same(Ctl(Of TabPage)(f, "objTbRepDesc"), Ctl(Of TabControl)(f, "objTab").SelectedTab)

                   ' A hyphen flag that is not a boolean makes the reload fail, with exactly one
                   ' error box.
                   EditLines(1, "yes")
                   Assert.Equal({"エラー"}, CloseDialogs(Sub() Press(f, "btnReadSettings")))
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsWindowLoadsSavesAndCloses()
        RunSta(Sub()
                   Dim f = ShowMain()
                   Dim before = ReadLines()
                   Press(f, "btnSetting")
                   Dim s = Application.OpenForms.OfType(Of frmSetting).Single
                   Assert.Equal("A", Ctl(Of TextBox)(s, "txtFirst").Text)
                   Assert.Equal("Rr", Ctl(Of TextBox)(s, "txtCondRe").Text)
                   Assert.Equal("6", Ctl(Of TextBox)(s, "txtKeta").Text)
                   Assert.False(Ctl(Of CheckBox)(s, "chkHaifun4").Checked)
                   ' A second press while the settings window is open shows a system box instead
                   ' of opening another window.
                   Assert.Equal({"システム"}, CloseDialogs(Sub() Press(f, "btnSetting")))
                   Assert.Single(Application.OpenForms.OfType(Of frmSetting))

                   Ctl(Of TextBox)(s, "txtFrom1a").Text = "自己発送"
                   Ctl(Of TextBox)(s, "txtTo1a").Text = "FBA納品"
                   Ctl(Of TextBox)(s, "txtTo8b").Text = "last"
                   Ctl(Of RadioButton)(s, "optDateStyle12").Checked = True
                   Ctl(Of RadioButton)(s, "optDesc").Checked = True
                   Assert.Equal({"システム"}, CloseDialogs(Sub() Press(s, "btnSave2")))
                   ' Only the edited fields change in the file: date style at 2, the first pair at
                   ' 18 and 19, txtTo8b at 49 and the tab at 50.
                   before(2) = "12" : before(18) = "自己発送" : before(19) = "FBA納品" : before(49) = "last" : before(50) = "DESCRIPTION"
                   Assert.Equal(before, ReadLines())

                   Ctl(Of TextBox)(s, "txtFirst").Text = "B"
                   CloseDialogs(Sub() Press(s, "btnSave"))
                   Assert.Equal("B", ReadLines()(0))

                   ' The reload picks up B, the 12-digit date and the saved pair, and the empty
                   ' price pads to 000000.
                   Press(f, "btnReadSettings")
                   Assert.Same(Ctl(Of TabPage)(f, "objTbRepDesc"), Ctl(Of TabControl)(f, "objTab").SelectedTab)
                   Press(f, "btnExec")
                   Assert.Matches("^B-\d{12}-Nn-000000$", Ctl(Of TextBox)(f, "txtSKU").Text)
                   Clipboard.SetText("自己発送")
                   Press(f, "btnExchange")
                   Assert.Equal("FBA納品", Ctl(Of TextBox)(f, "txtDest").Text)

                   Ctl(Of TextBox)(s, "txtFirst").Text = "C"
                   ' Exit disposes the settings window without saving, so C never reaches the
                   ' file.
                   Press(s, "btnExit")
                   Assert.True(s.IsDisposed)
                   Assert.Equal("B", ReadLines()(0))

                   ' Reopened, it reads the saved 12-digit style, description tab and pair.
                   Press(f, "btnSetting")
                   s = Application.OpenForms.OfType(Of frmSetting).Single
                   Assert.True(Ctl(Of RadioButton)(s, "optDateStyle12").Checked)
                   Assert.True(Ctl(Of RadioButton)(s, "optDesc").Checked)
                   Assert.Equal("FBA納品", Ctl(Of TextBox)(s, "txtTo1a").Text)

                   ' A bad hyphen flag fails the read, yet the file is let go, so a save still writes it.
                   s.Close()
                   EditLines(1, "yes")
                   Assert.Equal({"システム"}, CloseDialogs(Sub() Press(f, "btnSetting")))
                   s = Application.OpenForms.OfType(Of frmSetting).Single
                   CloseDialogs(Sub() Press(s, "btnSave"))
                   ' The save writes the form's state, replacing yes with True.
                   Assert.Equal("True", ReadLines()(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitEndsProgramAndEnteringBoxesSelectsText()
        RunSta(Sub()
                   Dim f = ShowMain()
                   ' Making a box active selects its whole text, so the length is 3 even though
                   ' the caret was set to the start.
                   For Each name In {"txtFirst", "txtShiire", "txtFree"}
                       Dim t = Ctl(Of TextBox)(f, name)
                       t.Text = "abc"
                       t.Select(0, 0)
                       f.ActiveControl = t
                       Assert.Equal(3, t.SelectionLength)
                   Next
                   ' Exit on the main window closes every open form.
                   Press(f, "btnExit")
                   Assert.Empty(Application.OpenForms)
               End Sub)
    End Sub

End Class
