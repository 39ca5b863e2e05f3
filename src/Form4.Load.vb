' Copies saved user settings into the form's ten identical groups of search controls when the form
' loads. Each group has an IsSearch check box, a keyword box, a ProfIsProfile check box,
' SearchOldFrom/SearchOldTo boxes, two address boxes and three ProfSeibetsu radio buttons chosen
' from an integer setting. The groups are numbered 1 to 10, and each control reads the setting
' with the same number. Everything runs inside one Try block. An exception in any group is handed
' to CalraDor.DebugUtil.CatchException and ends the loading at that point.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first shown, so the controls display the
    ''' stored values from the start. The data only moves from My.Settings into the controls.
    ''' Nothing here writes back to the settings. A new field has to be added to all ten blocks,
    ''' using that block's number in both the control name and the setting name.
    ''' </summary>
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Group 1. Groups 2 to 10 below repeat these assignments exactly, changing only the
            ' number suffix.
            IsSearch1.Checked = My.Settings.IsSearch1
            ProfKeyword1.Text = My.Settings.ProfKeyword1
            ProfIsProfile1.Checked = My.Settings.ProfIsProfile1
            ' The names differ on the two sides: SearchOldFrom1 and SearchOldTo1 are filled from
            ' ProfOldFrom1 and ProfOldTo1, not from settings named SearchOld.
            SearchOldFrom1.Text = My.Settings.ProfOldFrom1
            SearchOldTo1.Text = My.Settings.ProfOldTo1
            ProfAddressNow1.Text = My.Settings.ProfAddressNow1
            ProfAddressFrom1.Text = My.Settings.ProfAddressFrom1
            ' Only one of the three buttons is set here. A stored 1 checks ProfSeibetsuM1 and a 2
            ' checks ProfSeibetsuW1. A 3, or any value outside 1 to 3 such as 0 or 5, checks
            ' ProfSeibetsuO1. So O is what an unset or unexpected value falls back to.
            Select Case My.Settings.ProfSeibetsu1
                Case 1
                    ProfSeibetsuM1.Checked = True
                Case 2
                    ProfSeibetsuW1.Checked = True
                Case 3
                    ProfSeibetsuO1.Checked = True
                Case Else
                    ProfSeibetsuO1.Checked = True
            End Select

            ' Group 2. It has the same structure as group 1, with the same mapping of 1, 2 and
            ' 3-or-other onto the M, W and O buttons.
            IsSearch2.Checked = My.Settings.IsSearch2
            ProfKeyword2.Text = My.Settings.ProfKeyword2
            ProfIsProfile2.Checked = My.Settings.ProfIsProfile2
            SearchOldFrom2.Text = My.Settings.ProfOldFrom2
            SearchOldTo2.Text = My.Settings.ProfOldTo2
            ProfAddressNow2.Text = My.Settings.ProfAddressNow2
            ProfAddressFrom2.Text = My.Settings.ProfAddressFrom2
            ' As in group 1, any value other than 1 or 2 checks ProfSeibetsuO2.
            Select Case My.Settings.ProfSeibetsu2
                Case 1
                    ProfSeibetsuM2.Checked = True
                Case 2
                    ProfSeibetsuW2.Checked = True
                Case 3
                    ProfSeibetsuO2.Checked = True
                Case Else
                    ProfSeibetsuO2.Checked = True
            End Select

            ' Group 3, filled from the settings with suffix 3.
            IsSearch3.Checked = My.Settings.IsSearch3
            ProfKeyword3.Text = My.Settings.ProfKeyword3
            ProfIsProfile3.Checked = My.Settings.ProfIsProfile3
            SearchOldFrom3.Text = My.Settings.ProfOldFrom3
            SearchOldTo3.Text = My.Settings.ProfOldTo3
            ProfAddressNow3.Text = My.Settings.ProfAddressNow3
            ProfAddressFrom3.Text = My.Settings.ProfAddressFrom3
            Select Case My.Settings.ProfSeibetsu3
                Case 1
                    ProfSeibetsuM3.Checked = True
                Case 2
                    ProfSeibetsuW3.Checked = True
                Case 3
                    ProfSeibetsuO3.Checked = True
                Case Else
                    ProfSeibetsuO3.Checked = True
            End Select

            ' Group 4, filled from the settings with suffix 4.
            IsSearch4.Checked = My.Settings.IsSearch4
            ProfKeyword4.Text = My.Settings.ProfKeyword4
            ProfIsProfile4.Checked = My.Settings.ProfIsProfile4
            SearchOldFrom4.Text = My.Settings.ProfOldFrom4
            SearchOldTo4.Text = My.Settings.ProfOldTo4
            ProfAddressNow4.Text = My.Settings.ProfAddressNow4
            ProfAddressFrom4.Text = My.Settings.ProfAddressFrom4
            Select Case My.Settings.ProfSeibetsu4
                Case 1
                    ProfSeibetsuM4.Checked = True
                Case 2
                    ProfSeibetsuW4.Checked = True
                Case 3
                    ProfSeibetsuO4.Checked = True
                Case Else
                    ProfSeibetsuO4.Checked = True
            End Select

            ' Group 5, filled from the settings with suffix 5.
            IsSearch5.Checked = My.Settings.IsSearch5
            ProfKeyword5.Text = My.Settings.ProfKeyword5
            ProfIsProfile5.Checked = My.Settings.ProfIsProfile5
            SearchOldFrom5.Text = My.Settings.ProfOldFrom5
            SearchOldTo5.Text = My.Settings.ProfOldTo5
            ProfAddressNow5.Text = My.Settings.ProfAddressNow5
            ProfAddressFrom5.Text = My.Settings.ProfAddressFrom5
            Select Case My.Settings.ProfSeibetsu5
                Case 1
                    ProfSeibetsuM5.Checked = True
                Case 2
                    ProfSeibetsuW5.Checked = True
                Case 3
                    ProfSeibetsuO5.Checked = True
                Case Else
                    ProfSeibetsuO5.Checked = True
            End Select

            ' Group 6, filled from the settings with suffix 6.
            IsSearch6.Checked = My.Settings.IsSearch6
            ProfKeyword6.Text = My.Settings.ProfKeyword6
            ProfIsProfile6.Checked = My.Settings.ProfIsProfile6
            SearchOldFrom6.Text = My.Settings.ProfOldFrom6
            SearchOldTo6.Text = My.Settings.ProfOldTo6
            ProfAddressNow6.Text = My.Settings.ProfAddressNow6
            ProfAddressFrom6.Text = My.Settings.ProfAddressFrom6
            Select Case My.Settings.ProfSeibetsu6
                Case 1
                    ProfSeibetsuM6.Checked = True
                Case 2
                    ProfSeibetsuW6.Checked = True
                Case 3
                    ProfSeibetsuO6.Checked = True
                Case Else
                    ProfSeibetsuO6.Checked = True
            End Select

            ' Group 7, filled from the settings with suffix 7.
            IsSearch7.Checked = My.Settings.IsSearch7
            ProfKeyword7.Text = My.Settings.ProfKeyword7
            ProfIsProfile7.Checked = My.Settings.ProfIsProfile7
            SearchOldFrom7.Text = My.Settings.ProfOldFrom7
            SearchOldTo7.Text = My.Settings.ProfOldTo7
            ProfAddressNow7.Text = My.Settings.ProfAddressNow7
            ProfAddressFrom7.Text = My.Settings.ProfAddressFrom7
            Select Case My.Settings.ProfSeibetsu7
                Case 1
                    ProfSeibetsuM7.Checked = True
                Case 2
                    ProfSeibetsuW7.Checked = True
                Case 3
                    ProfSeibetsuO7.Checked = True
                Case Else
                    ProfSeibetsuO7.Checked = True
            End Select

            ' Group 8, filled from the settings with suffix 8.
            IsSearch8.Checked = My.Settings.IsSearch8
            ProfKeyword8.Text = My.Settings.ProfKeyword8
            ProfIsProfile8.Checked = My.Settings.ProfIsProfile8
            SearchOldFrom8.Text = My.Settings.ProfOldFrom8
            SearchOldTo8.Text = My.Settings.ProfOldTo8
            ProfAddressNow8.Text = My.Settings.ProfAddressNow8
            ProfAddressFrom8.Text = My.Settings.ProfAddressFrom8
            Select Case My.Settings.ProfSeibetsu8
                Case 1
                    ProfSeibetsuM8.Checked = True
                Case 2
                    ProfSeibetsuW8.Checked = True
                Case 3
                    ProfSeibetsuO8.Checked = True
                Case Else
                    ProfSeibetsuO8.Checked = True
            End Select

            ' Group 9, filled from the settings with suffix 9.
            IsSearch9.Checked = My.Settings.IsSearch9
            ProfKeyword9.Text = My.Settings.ProfKeyword9
            ProfIsProfile9.Checked = My.Settings.ProfIsProfile9
            SearchOldFrom9.Text = My.Settings.ProfOldFrom9
            SearchOldTo9.Text = My.Settings.ProfOldTo9
            ProfAddressNow9.Text = My.Settings.ProfAddressNow9
            ProfAddressFrom9.Text = My.Settings.ProfAddressFrom9
            Select Case My.Settings.ProfSeibetsu9
                Case 1
                    ProfSeibetsuM9.Checked = True
                Case 2
                    ProfSeibetsuW9.Checked = True
                Case 3
                    ProfSeibetsuO9.Checked = True
                Case Else
                    ProfSeibetsuO9.Checked = True
            End Select

            ' Group 10, the last group. Its ProfSeibetsu value falls back to ProfSeibetsuO10 in
            ' the same way as the other groups.
            IsSearch10.Checked = My.Settings.IsSearch10
            ProfKeyword10.Text = My.Settings.ProfKeyword10
            ProfIsProfile10.Checked = My.Settings.ProfIsProfile10
            SearchOldFrom10.Text = My.Settings.ProfOldFrom10
            SearchOldTo10.Text = My.Settings.ProfOldTo10
            ProfAddressNow10.Text = My.Settings.ProfAddressNow10
            ProfAddressFrom10.Text = My.Settings.ProfAddressFrom10
            Select Case My.Settings.ProfSeibetsu10
                Case 1
                    ProfSeibetsuM10.Checked = True
                Case 2
                    ProfSeibetsuW10.Checked = True
                Case 3
                    ProfSeibetsuO10.Checked = True
                Case Else
                    ProfSeibetsuO10.Checked = True
            End Select

        Catch ex As Exception
            ' All ten groups share one Try, so a failure stops the remaining assignments. For
            ' example, a fault while reading group 4 leaves groups 1 to 3 loaded and groups 4 to
            ' 10 at whatever the designer set. The exception goes to CatchException along with the
            ' flag True, and the Load handler then returns normally.
            CalraDor.DebugUtil.CatchException(ex, True)
        End Try
    End Sub
End Class
