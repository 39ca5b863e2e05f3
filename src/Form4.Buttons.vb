' Checks and stores ten sets of profile search conditions, one per tab, into the application
' settings. Button1_Click first runs CheckSearchOld on each tab's age range in tab order, and
' stops at the first invalid tab after switching to it. Only when all ten checks pass does it copy
' every tab's controls into My.Settings, save them and close the form. Button2_Click closes the
' form without writing anything. Both handlers pass any exception to CatchException.
Imports CalraDor.DebugUtil

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All ten age checks run before any setting is assigned. A failed check therefore leaves
    ''' My.Settings unchanged and the form open, so the user can correct the range and click again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            '年齢設定を見る
            If Not CheckSearchOld(SearchOldFrom1, SearchOldTo1, TabPage1) Then Exit Sub
            ' Each check exits the handler at its first failure, so later tabs are not checked and
            ' only one warning appears per click. For example, if tabs 2 and 5 are both invalid,
            ' only tab 2 is shown and reported.
            If Not CheckSearchOld(SearchOldFrom2, SearchOldTo2, TabPage2) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom3, SearchOldTo3, TabPage3) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom4, SearchOldTo4, TabPage4) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom5, SearchOldTo5, TabPage5) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom6, SearchOldTo6, TabPage6) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom7, SearchOldTo7, TabPage7) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom8, SearchOldTo8, TabPage8) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom9, SearchOldTo9, TabPage9) Then Exit Sub
            If Not CheckSearchOld(SearchOldFrom10, SearchOldTo10, TabPage10) Then Exit Sub

            '記録する
            My.Settings.IsSearch1 = IsSearch1.Checked
            My.Settings.ProfKeyword1 = ProfKeyword1.Text
            My.Settings.ProfIsProfile1 = ProfIsProfile1.Checked
            ' The gender radio buttons are stored as a code: male gives 1, female gives 2, and the
            ' third button gives 3. If none is checked, the Else branch also stores 3, so "nothing
            ' selected" is saved the same way as the third option.
            If ProfSeibetsuM1.Checked Then
                My.Settings.ProfSeibetsu1 = 1
            ElseIf ProfSeibetsuW1.Checked Then
                My.Settings.ProfSeibetsu1 = 2
            ElseIf ProfSeibetsuO1.Checked Then
                My.Settings.ProfSeibetsu1 = 3
            Else
                My.Settings.ProfSeibetsu1 = 3
            End If
            ' The age bounds are saved as the raw text. The zero-padded strings built in
            ' CheckSearchOld are used only for the comparison and are never stored, so "9" is
            ' saved as "9", not "009".
            My.Settings.ProfOldFrom1 = SearchOldFrom1.Text
            My.Settings.ProfOldTo1 = SearchOldTo1.Text
            My.Settings.ProfAddressNow1 = ProfAddressNow1.Text
            My.Settings.ProfAddressFrom1 = ProfAddressFrom1.Text

            ' Tabs 2 to 10 repeat tab 1's block with their own numbered controls and settings. A
            ' change to the stored fields or to the gender codes has to be made in all ten blocks
            ' to keep the tabs consistent.
            My.Settings.IsSearch2 = IsSearch2.Checked
            My.Settings.ProfKeyword2 = ProfKeyword2.Text
            My.Settings.ProfIsProfile2 = ProfIsProfile2.Checked
            If ProfSeibetsuM2.Checked Then
                My.Settings.ProfSeibetsu2 = 1
            ElseIf ProfSeibetsuW2.Checked Then
                My.Settings.ProfSeibetsu2 = 2
            ElseIf ProfSeibetsuO2.Checked Then
                My.Settings.ProfSeibetsu2 = 3
            Else
                My.Settings.ProfSeibetsu2 = 3
            End If
            My.Settings.ProfOldFrom2 = SearchOldFrom2.Text
            My.Settings.ProfOldTo2 = SearchOldTo2.Text
            My.Settings.ProfAddressNow2 = ProfAddressNow2.Text
            My.Settings.ProfAddressFrom2 = ProfAddressFrom2.Text

            My.Settings.IsSearch3 = IsSearch3.Checked
            My.Settings.ProfKeyword3 = ProfKeyword3.Text
            My.Settings.ProfIsProfile3 = ProfIsProfile3.Checked
            If ProfSeibetsuM3.Checked Then
                My.Settings.ProfSeibetsu3 = 1
            ElseIf ProfSeibetsuW3.Checked Then
                My.Settings.ProfSeibetsu3 = 2
            ElseIf ProfSeibetsuO3.Checked Then
                My.Settings.ProfSeibetsu3 = 3
            Else
                My.Settings.ProfSeibetsu3 = 3
            End If
            My.Settings.ProfOldFrom3 = SearchOldFrom3.Text
            My.Settings.ProfOldTo3 = SearchOldTo3.Text
            My.Settings.ProfAddressNow3 = ProfAddressNow3.Text
            My.Settings.ProfAddressFrom3 = ProfAddressFrom3.Text

            My.Settings.IsSearch4 = IsSearch4.Checked
            My.Settings.ProfKeyword4 = ProfKeyword4.Text
            My.Settings.ProfIsProfile4 = ProfIsProfile4.Checked
            If ProfSeibetsuM4.Checked Then
                My.Settings.ProfSeibetsu4 = 1
            ElseIf ProfSeibetsuW4.Checked Then
                My.Settings.ProfSeibetsu4 = 2
            ElseIf ProfSeibetsuO4.Checked Then
                My.Settings.ProfSeibetsu4 = 3
            Else
                My.Settings.ProfSeibetsu4 = 3
            End If
            My.Settings.ProfOldFrom4 = SearchOldFrom4.Text
            My.Settings.ProfOldTo4 = SearchOldTo4.Text
            My.Settings.ProfAddressNow4 = ProfAddressNow4.Text
            My.Settings.ProfAddressFrom4 = ProfAddressFrom4.Text

            My.Settings.IsSearch5 = IsSearch5.Checked
            My.Settings.ProfKeyword5 = ProfKeyword5.Text
            My.Settings.ProfIsProfile5 = ProfIsProfile5.Checked
            If ProfSeibetsuM5.Checked Then
                My.Settings.ProfSeibetsu5 = 1
            ElseIf ProfSeibetsuW5.Checked Then
                My.Settings.ProfSeibetsu5 = 2
            ElseIf ProfSeibetsuO5.Checked Then
                My.Settings.ProfSeibetsu5 = 3
            Else
                My.Settings.ProfSeibetsu5 = 3
            End If
            My.Settings.ProfOldFrom5 = SearchOldFrom5.Text
            My.Settings.ProfOldTo5 = SearchOldTo5.Text
            My.Settings.ProfAddressNow5 = ProfAddressNow5.Text
            My.Settings.ProfAddressFrom5 = ProfAddressFrom5.Text

            My.Settings.IsSearch6 = IsSearch6.Checked
            My.Settings.ProfKeyword6 = ProfKeyword6.Text
            My.Settings.ProfIsProfile6 = ProfIsProfile6.Checked
            If ProfSeibetsuM6.Checked Then
                My.Settings.ProfSeibetsu6 = 1
            ElseIf ProfSeibetsuW6.Checked Then
                My.Settings.ProfSeibetsu6 = 2
            ElseIf ProfSeibetsuO6.Checked Then
                My.Settings.ProfSeibetsu6 = 3
            Else
                My.Settings.ProfSeibetsu6 = 3
            End If
            My.Settings.ProfOldFrom6 = SearchOldFrom6.Text
            My.Settings.ProfOldTo6 = SearchOldTo6.Text
            My.Settings.ProfAddressNow6 = ProfAddressNow6.Text
            My.Settings.ProfAddressFrom6 = ProfAddressFrom6.Text

            My.Settings.IsSearch7 = IsSearch7.Checked
            My.Settings.ProfKeyword7 = ProfKeyword7.Text
            My.Settings.ProfIsProfile7 = ProfIsProfile7.Checked
            If ProfSeibetsuM7.Checked Then
                My.Settings.ProfSeibetsu7 = 1
            ElseIf ProfSeibetsuW7.Checked Then
                My.Settings.ProfSeibetsu7 = 2
            ElseIf ProfSeibetsuO7.Checked Then
                My.Settings.ProfSeibetsu7 = 3
            Else
                My.Settings.ProfSeibetsu7 = 3
            End If
            My.Settings.ProfOldFrom7 = SearchOldFrom7.Text
            My.Settings.ProfOldTo7 = SearchOldTo7.Text
            My.Settings.ProfAddressNow7 = ProfAddressNow7.Text
            My.Settings.ProfAddressFrom7 = ProfAddressFrom7.Text

            My.Settings.IsSearch8 = IsSearch8.Checked
            My.Settings.ProfKeyword8 = ProfKeyword8.Text
            My.Settings.ProfIsProfile8 = ProfIsProfile8.Checked
            If ProfSeibetsuM8.Checked Then
                My.Settings.ProfSeibetsu8 = 1
            ElseIf ProfSeibetsuW8.Checked Then
                My.Settings.ProfSeibetsu8 = 2
            ElseIf ProfSeibetsuO8.Checked Then
                My.Settings.ProfSeibetsu8 = 3
            Else
                My.Settings.ProfSeibetsu8 = 3
            End If
            My.Settings.ProfOldFrom8 = SearchOldFrom8.Text
            My.Settings.ProfOldTo8 = SearchOldTo8.Text
            My.Settings.ProfAddressNow8 = ProfAddressNow8.Text
            My.Settings.ProfAddressFrom8 = ProfAddressFrom8.Text

            My.Settings.IsSearch9 = IsSearch9.Checked
            My.Settings.ProfKeyword9 = ProfKeyword9.Text
            My.Settings.ProfIsProfile9 = ProfIsProfile9.Checked
            If ProfSeibetsuM9.Checked Then
                My.Settings.ProfSeibetsu9 = 1
            ElseIf ProfSeibetsuW9.Checked Then
                My.Settings.ProfSeibetsu9 = 2
            ElseIf ProfSeibetsuO9.Checked Then
                My.Settings.ProfSeibetsu9 = 3
            Else
                My.Settings.ProfSeibetsu9 = 3
            End If
            My.Settings.ProfOldFrom9 = SearchOldFrom9.Text
            My.Settings.ProfOldTo9 = SearchOldTo9.Text
            My.Settings.ProfAddressNow9 = ProfAddressNow9.Text
            My.Settings.ProfAddressFrom9 = ProfAddressFrom9.Text

            My.Settings.IsSearch10 = IsSearch10.Checked
            My.Settings.ProfKeyword10 = ProfKeyword10.Text
            My.Settings.ProfIsProfile10 = ProfIsProfile10.Checked
            If ProfSeibetsuM10.Checked Then
                My.Settings.ProfSeibetsu10 = 1
            ElseIf ProfSeibetsuW10.Checked Then
                My.Settings.ProfSeibetsu10 = 2
            ElseIf ProfSeibetsuO10.Checked Then
                My.Settings.ProfSeibetsu10 = 3
            Else
                My.Settings.ProfSeibetsu10 = 3
            End If
            My.Settings.ProfOldFrom10 = SearchOldFrom10.Text
            My.Settings.ProfOldTo10 = SearchOldTo10.Text
            My.Settings.ProfAddressNow10 = ProfAddressNow10.Text
            My.Settings.ProfAddressFrom10 = ProfAddressFrom10.Text

            ' Before this call the new values exist only in the in-memory settings. Save writes
            ' them to storage so they are available on the next run. Close comes after Save, so a
            ' failure while saving skips the close and goes to the Catch block.
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            ' Any exception from the checks, the assignments or Save lands here. Because Me.Close
            ' is the last statement in the Try, the form stays open after an error.
            CatchException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the range on one tab is acceptable and False after warning the user.
    ''' Button1_Click relies on this to stop saving. Side effects happen only on failure: the tab is
    ''' selected and a warning is shown.
    ''' </summary>
    Private Function CheckSearchOld(ByVal textFrom As TextBox, ByVal textTo As TextBox, ByVal tab As TabPage) As Boolean
        ' Padding to three characters with zeros lets a string comparison follow numeric order.
        ' For example, "9" becomes "009" and "25" becomes "025", so "009" < "025" as 9 < 25.
        ' Without padding, "9" > "25" as strings. An empty "from" becomes "000" and an empty "to"
        ' is not compared, so a blank bound never fails the check.
        Dim fromPadded As String = textFrom.Text.PadLeft(3, "0"c)
        Dim toPadded As String = textTo.Text.PadLeft(3, "0"c)

        ' A range fails only when the upper bound is filled in and the padded lower bound sorts
        ' after it. For example, from "30" and to "5" give "030" > "005", so the check fails.
        ' Equal bounds, such as "20" and "20", pass because the test is strictly greater.
        If (textTo.Text <> "" AndAlso fromPadded > toPadded) Then
            ' The offending tab is brought to the front before the warning appears, so the user
            ' sees the fields that need correcting when the message closes.
            Me.TabControl1.SelectedTab = tab
            ShowMessageWarning(SEARCH_OLD_ERROR_TEXT)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Closes the form without touching My.Settings, so edits made on any tab since the last save
    ''' are discarded.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            CatchException(ex, True)
        End Try
    End Sub

End Class
