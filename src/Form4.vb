<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'Windows デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls come in sets with the suffixes 8, 9 and 10. Each set repeats the same kinds of
    ''' input: a profile check box, a keyword text box, two age text boxes, two address combo boxes
    ''' and three radio buttons. Code that reads a set by its suffix must keep every field in that
    ''' set on the same suffix.
    ''' </summary>
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ProfIsProfile8 As System.Windows.Forms.CheckBox
    Friend WithEvents ProfKeyword8 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' The age bounds are plain text boxes, so their Text values are strings and must be parsed
    ''' before they can be compared as numbers. SEARCH_OLD_ERROR_TEXT is the message for a TO value
    ''' below FROM.
    ''' </summary>
    Friend WithEvents SearchOldTo9 As System.Windows.Forms.TextBox
    Friend WithEvents SearchOldFrom9 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ProfAddressFrom9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves any Handles-clause handlers onto the new
    ''' instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents ProfAddressNow9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents ProfSeibetsuO9 As System.Windows.Forms.RadioButton
    Friend WithEvents ProfSeibetsuW9 As System.Windows.Forms.RadioButton
    Friend WithEvents ProfSeibetsuM9 As System.Windows.Forms.RadioButton
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ProfIsProfile9 As System.Windows.Forms.CheckBox
    Friend WithEvents ProfKeyword9 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same FROM and TO age rule applies to this pair in set 10.
    ''' </summary>
    Friend WithEvents SearchOldTo10 As System.Windows.Forms.TextBox
    Friend WithEvents SearchOldFrom10 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents ProfAddressFrom10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ProfAddressNow10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ProfSeibetsuO10 As System.Windows.Forms.RadioButton
    Friend WithEvents ProfSeibetsuW10 As System.Windows.Forms.RadioButton
    Friend WithEvents ProfSeibetsuM10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ProfIsProfile10 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ProfKeyword10 is the last input field of set 10. Label70 follows it but is not part of the
    ''' numbered input sets.
    ''' </summary>
    Friend WithEvents ProfKeyword10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These declarations belong to designer-generated code, and the Windows Forms designer
    ''' rewrites them when the form is edited. Renaming or retyping a control by hand here can be
    ''' overwritten, so change controls through the designer instead.
    ''' </summary>
    Friend WithEvents Label70 As System.Windows.Forms.Label

    ''' <summary>検索オプション「[年齢TO]は、[年齢FROM]以上の値にしてください」</summary>
    Private Const SEARCH_OLD_ERROR_TEXT As String = "[年齢TO]は、[年齢FROM]以上の値にしてください"

End Class
