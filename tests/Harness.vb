Imports System.IO
Imports System.Threading

''' <summary>
''' Drives the program's forms on an STA thread against setting.csv in the scratch HOME that
''' test.runsettings gives the test host, and closes the message boxes that the jobs show.
''' </summary>
Module Harness

    Public ReadOnly SettingFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "RenvirenSedoriTools", "setting.csv")
    Public ReadOnly ShiftJis As Text.Encoding = Text.Encoding.GetEncoding("shift-jis")

    ''' <summary>Runs the test body on a new STA thread with no settings file, and rethrows its failure.</summary>
    Public Sub RunSta(ByVal body As Action)
        If Not SettingFile.StartsWith("/tmp/") Then Throw New InvalidOperationException("HOME is not the scratch folder: " & SettingFile)
        Dim folder = Path.GetDirectoryName(SettingFile)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("test body hung")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Shows a new main window, so that its Load handler runs.</summary>
    Public Function ShowMain() As frmMain
        Dim f As New frmMain
        f.Show()
        Return f
    End Function

    Public Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Brings up the tab pages that hold the button, as a user must, then clicks it.</summary>
    Public Sub Press(ByVal f As Form, ByVal name As String)
        Dim btn = Ctl(Of Button)(f, name)
        Dim c As Control = btn
        Do While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        btn.PerformClick()
    End Sub

    ''' <summary>Reads setting.csv as Shift-JIS bytes, with no byte order mark taken as another encoding.</summary>
    Public Function ReadLines() As String()
        Return ShiftJis.GetString(File.ReadAllBytes(SettingFile)).TrimEnd().Split({Environment.NewLine}, StringSplitOptions.None)
    End Function

    ''' <summary>Rewrites setting.csv with the given zero-based lines changed.</summary>
    Public Sub EditLines(ByVal ParamArray changes() As Object)
        Dim lines As String() = ReadLines()
        For i As Integer = 0 To changes.Length - 1 Step 2
            lines(CInt(changes(i))) = CStr(changes(i + 1))
        Next
        File.WriteAllLines(SettingFile, lines, ShiftJis)
    End Sub

    ''' <summary>Runs the action, closing each message box it shows; returns the boxes' captions.</summary>
    Public Function CloseDialogs(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim tmr As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                     If f.GetType.Name.Contains("MessageBox") Then
                                         captions.Add(f.Text)
                                         f.Close()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Dispose()
        End Try
        Return captions
    End Function

End Module
