Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch1() As Boolean
            Get
                Return CType(Me("IsSearch1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword1() As String
            Get
                Return CType(Me("ProfKeyword1"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile1() As Boolean
            Get
                Return CType(Me("ProfIsProfile1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu1() As Integer
            Get
                Return CType(Me("ProfSeibetsu1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom1() As String
            Get
                Return CType(Me("ProfOldFrom1"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo1() As String
            Get
                Return CType(Me("ProfOldTo1"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow1() As String
            Get
                Return CType(Me("ProfAddressNow1"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom1() As String
            Get
                Return CType(Me("ProfAddressFrom1"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch2() As Boolean
            Get
                Return CType(Me("IsSearch2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword2() As String
            Get
                Return CType(Me("ProfKeyword2"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile2() As Boolean
            Get
                Return CType(Me("ProfIsProfile2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu2() As Integer
            Get
                Return CType(Me("ProfSeibetsu2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom2() As String
            Get
                Return CType(Me("ProfOldFrom2"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo2() As String
            Get
                Return CType(Me("ProfOldTo2"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow2() As String
            Get
                Return CType(Me("ProfAddressNow2"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom2() As String
            Get
                Return CType(Me("ProfAddressFrom2"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch3() As Boolean
            Get
                Return CType(Me("IsSearch3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword3() As String
            Get
                Return CType(Me("ProfKeyword3"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile3() As Boolean
            Get
                Return CType(Me("ProfIsProfile3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu3() As Integer
            Get
                Return CType(Me("ProfSeibetsu3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom3() As String
            Get
                Return CType(Me("ProfOldFrom3"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo3() As String
            Get
                Return CType(Me("ProfOldTo3"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow3() As String
            Get
                Return CType(Me("ProfAddressNow3"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom3() As String
            Get
                Return CType(Me("ProfAddressFrom3"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch4() As Boolean
            Get
                Return CType(Me("IsSearch4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword4() As String
            Get
                Return CType(Me("ProfKeyword4"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile4() As Boolean
            Get
                Return CType(Me("ProfIsProfile4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu4() As Integer
            Get
                Return CType(Me("ProfSeibetsu4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom4() As String
            Get
                Return CType(Me("ProfOldFrom4"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo4() As String
            Get
                Return CType(Me("ProfOldTo4"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow4() As String
            Get
                Return CType(Me("ProfAddressNow4"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom4() As String
            Get
                Return CType(Me("ProfAddressFrom4"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch5() As Boolean
            Get
                Return CType(Me("IsSearch5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword5() As String
            Get
                Return CType(Me("ProfKeyword5"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile5() As Boolean
            Get
                Return CType(Me("ProfIsProfile5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu5() As Integer
            Get
                Return CType(Me("ProfSeibetsu5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom5() As String
            Get
                Return CType(Me("ProfOldFrom5"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo5() As String
            Get
                Return CType(Me("ProfOldTo5"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow5() As String
            Get
                Return CType(Me("ProfAddressNow5"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom5() As String
            Get
                Return CType(Me("ProfAddressFrom5"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch6() As Boolean
            Get
                Return CType(Me("IsSearch6"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword6() As String
            Get
                Return CType(Me("ProfKeyword6"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile6() As Boolean
            Get
                Return CType(Me("ProfIsProfile6"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu6() As Integer
            Get
                Return CType(Me("ProfSeibetsu6"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom6() As String
            Get
                Return CType(Me("ProfOldFrom6"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo6() As String
            Get
                Return CType(Me("ProfOldTo6"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow6() As String
            Get
                Return CType(Me("ProfAddressNow6"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom6() As String
            Get
                Return CType(Me("ProfAddressFrom6"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch7() As Boolean
            Get
                Return CType(Me("IsSearch7"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword7() As String
            Get
                Return CType(Me("ProfKeyword7"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile7() As Boolean
            Get
                Return CType(Me("ProfIsProfile7"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu7() As Integer
            Get
                Return CType(Me("ProfSeibetsu7"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom7() As String
            Get
                Return CType(Me("ProfOldFrom7"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo7() As String
            Get
                Return CType(Me("ProfOldTo7"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow7() As String
            Get
                Return CType(Me("ProfAddressNow7"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom7() As String
            Get
                Return CType(Me("ProfAddressFrom7"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch8() As Boolean
            Get
                Return CType(Me("IsSearch8"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword8() As String
            Get
                Return CType(Me("ProfKeyword8"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile8() As Boolean
            Get
                Return CType(Me("ProfIsProfile8"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu8() As Integer
            Get
                Return CType(Me("ProfSeibetsu8"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom8() As String
            Get
                Return CType(Me("ProfOldFrom8"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo8() As String
            Get
                Return CType(Me("ProfOldTo8"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow8() As String
            Get
                Return CType(Me("ProfAddressNow8"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom8() As String
            Get
                Return CType(Me("ProfAddressFrom8"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch9() As Boolean
            Get
                Return CType(Me("IsSearch9"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword9() As String
            Get
                Return CType(Me("ProfKeyword9"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile9() As Boolean
            Get
                Return CType(Me("ProfIsProfile9"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu9() As Integer
            Get
                Return CType(Me("ProfSeibetsu9"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom9() As String
            Get
                Return CType(Me("ProfOldFrom9"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo9() As String
            Get
                Return CType(Me("ProfOldTo9"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow9() As String
            Get
                Return CType(Me("ProfAddressNow9"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom9() As String
            Get
                Return CType(Me("ProfAddressFrom9"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsSearch10() As Boolean
            Get
                Return CType(Me("IsSearch10"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsSearch10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfKeyword10() As String
            Get
                Return CType(Me("ProfKeyword10"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfKeyword10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ProfIsProfile10() As Boolean
            Get
                Return CType(Me("ProfIsProfile10"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProfIsProfile10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ProfSeibetsu10() As Integer
            Get
                Return CType(Me("ProfSeibetsu10"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ProfSeibetsu10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldFrom10() As String
            Get
                Return CType(Me("ProfOldFrom10"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldFrom10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfOldTo10() As String
            Get
                Return CType(Me("ProfOldTo10"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfOldTo10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressNow10() As String
            Get
                Return CType(Me("ProfAddressNow10"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressNow10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfAddressFrom10() As String
            Get
                Return CType(Me("ProfAddressFrom10"), String)
            End Get
            Set(ByVal value As String)
                Me("ProfAddressFrom10") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MixiTool.My.MySettings
            Get
                Return Global.MixiTool.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
