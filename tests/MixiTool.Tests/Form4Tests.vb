''' <summary>
''' Form4 の OK、キャンセル、読み込みを、プログラムと同じくフォームを開いてボタンを押して確かめる。
''' </summary>
Public Class Form4Tests

    Private Shared ReadOnly Property Settings As Global.MixiTool.My.MySettings
        Get
            Return Global.MixiTool.My.Settings
        End Get
    End Property

    ''' <summary>
    ''' Show raises the form's Load event, so Form4_Load has already copied the stored presets into
    ''' the controls when this returns.
    ''' </summary>
    Private Shared Function OpenForm4() As Global.MixiTool.Form4
        Dim form As New Global.MixiTool.Form4()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>button を押し、その間に開いたメッセージボックスを閉じて、その見出しを返す。</summary>
    Private Shared Function ClickClosingMessageBoxes(ByVal button As Button) As List(Of String)
        ' Collects the title of every message box that the click opens, in the order they are
        ' closed.
        Dim captions As New List(Of String)
        Using timer As New Timer With {.Interval = 200}
            ' The tick has to fire while the click is still waiting on a message box. Closing that
            ' box lets the click handler carry on and return.
            AddHandler timer.Tick,
                Sub()
                    ' ToList copies the open forms first, because closing a box changes
                    ' Application.OpenForms during the loop.
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not TypeOf box Is Global.MixiTool.Form4 Then
                            captions.Add(box.Text)
                            box.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return captions
    End Function

    <Fact>
    Public Sub OkSavesTheTabsAndCloses()
        ' Reset brings back the default values, so values set by other tests cannot leak into what
        ' this test saves.
        Settings.Reset()
        Dim form = OpenForm4()
        form.IsSearch1.Checked = True
        form.ProfKeyword1.Text = "テニス"
        form.ProfIsProfile1.Checked = True
        form.ProfSeibetsuM1.Checked = True
        ' "9" and "25" only pass because of zero padding ("009" < "025"). Unpadded, "9" sorts
        ' after "25" and the check would fail.
        form.SearchOldFrom1.Text = "9"
        form.SearchOldTo1.Text = "25"
        form.ProfAddressNow1.SelectedItem = "東京都"
        form.ProfAddressFrom1.SelectedItem = "沖縄県"
        form.ProfSeibetsuW4.Checked = True
        ' Equal bounds must pass.
        form.SearchOldFrom4.Text = "30"
        form.SearchOldTo4.Text = "30"
        form.ProfSeibetsuO7.Checked = True
        form.SearchOldFrom8.Text = "20"
        ' An empty "to" is never compared, so this tab passes.
        form.SearchOldTo8.Text = ""

        ' An empty list means no warning or error box appeared.
        Assert.Empty(ClickClosingMessageBoxes(form.Button1))

        Assert.True(form.IsDisposed)
        ' A new instance reads what Save wrote to storage, not the in-memory values of the shared
        ' instance.
        Dim saved As New Global.MixiTool.My.MySettings()
        Assert.True(saved.IsSearch1)
        Assert.Equal("テニス", saved.ProfKeyword1)
        Assert.True(saved.ProfIsProfile1)
        Assert.Equal(1, saved.ProfSeibetsu1)
        Assert.Equal("9", saved.ProfOldFrom1)
        Assert.Equal("25", saved.ProfOldTo1)
        Assert.Equal("東京都", saved.ProfAddressNow1)
        Assert.Equal("沖縄県", saved.ProfAddressFrom1)
        Assert.Equal(2, saved.ProfSeibetsu4)
        Assert.Equal("30", saved.ProfOldFrom4)
        Assert.Equal("30", saved.ProfOldTo4)
        Assert.Equal(3, saved.ProfSeibetsu7)
        Assert.Equal("20", saved.ProfOldFrom8)
    End Sub

    <Fact>
    Public Sub OkWithBadAgeRangeSavesNothingAndShowsTheFirstBadTab()
        ' Set only in memory. Validation fails before any assignment, so this value must survive
        ' the click.
        Settings.ProfKeyword2 = "保存済み"
        Dim form = OpenForm4()
        form.ProfKeyword2.Text = "未保存"
        form.SearchOldFrom6.Text = "40"
        form.SearchOldTo6.Text = "20"
        ' Tab 9 is also bad. Checking stops at tab 6, so only one warning appears and tab 6 is the
        ' one selected.
        form.SearchOldFrom9.Text = "99"
        form.SearchOldTo9.Text = "1"

        Assert.Equal({"警告"}, ClickClosingMessageBoxes(form.Button1))

        Assert.Same(form.TabPage6, form.TabControl1.SelectedTab)
        Assert.True(form.Visible)
        Assert.Equal("保存済み", Settings.ProfKeyword2)
        form.Close()
    End Sub

    <Fact>
    Public Sub OkShowsAnErrorWhenSavingFailsAndStaysOpen()
        ' A handler that throws makes Save throw. The catch then shows the error box and skips
        ' Close.
        Dim failSave As System.Configuration.SettingsSavingEventHandler =
            Sub() Throw New System.IO.IOException("書き込めません")
        AddHandler Settings.SettingsSaving, failSave
        Try
            Dim form = OpenForm4()

            Assert.Equal({"エラー"}, ClickClosingMessageBoxes(form.Button1))

            Assert.True(form.Visible)
            form.Close()
        Finally
            ' Removed in Finally, so other tests that save are not affected.
            RemoveHandler Settings.SettingsSaving, failSave
        End Try
    End Sub

    <Fact>
    Public Sub CancelChangesNothingAndCloses()
        Settings.ProfKeyword3 = "保存済み"
        Settings.ProfSeibetsu3 = 1
        Dim form = OpenForm4()
        form.ProfKeyword3.Text = "変更"
        form.ProfSeibetsuW3.Checked = True

        ' Cancel writes nothing, so the stored values set above must stay.
        form.Button2.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal("保存済み", Settings.ProfKeyword3)
        Assert.Equal(1, Settings.ProfSeibetsu3)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheSavedPresets()
        Settings.IsSearch5 = True
        Settings.ProfKeyword5 = "読書"
        Settings.ProfIsProfile5 = True
        Settings.ProfSeibetsu5 = 2
        Settings.ProfOldFrom5 = "18"
        Settings.ProfOldTo5 = "40"
        Settings.ProfAddressNow5 = "大阪府"
        Settings.ProfAddressFrom5 = "京都府"
        ' 7 is outside 1 to 3 and falls to Case Else, which selects the O button.
        Settings.ProfSeibetsu8 = 7

        Dim form = OpenForm4()

        Assert.True(form.IsSearch5.Checked)
        Assert.Equal("読書", form.ProfKeyword5.Text)
        Assert.True(form.ProfIsProfile5.Checked)
        Assert.True(form.ProfSeibetsuW5.Checked)
        Assert.False(form.ProfSeibetsuM5.Checked Or form.ProfSeibetsuO5.Checked)
        Assert.Equal("18", form.SearchOldFrom5.Text)
        Assert.Equal("40", form.SearchOldTo5.Text)
        Assert.Equal("大阪府", form.ProfAddressNow5.Text)
        Assert.Equal("京都府", form.ProfAddressFrom5.Text)
        Assert.True(form.ProfSeibetsuO8.Checked)
        Assert.False(form.ProfSeibetsuM8.Checked Or form.ProfSeibetsuW8.Checked)
        form.Close()
    End Sub

End Class
