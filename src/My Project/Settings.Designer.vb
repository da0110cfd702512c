Namespace My

    ''' <summary>
    ''' The program's settings: user-scoped ones are kept in user.config between runs, application-scoped
    ''' ones come from StartupTool.exe.config (app.config). LicenseKey1 is the key issued to a copy.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono's provider writes a user setting that was never set as an empty value, which reads back
        ' as "" (LicenseKey2 among them): setting each one to itself has its real value written.
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If value.Property.Attributes(GetType(Global.System.Configuration.UserScopedSettingAttribute)) IsNot Nothing Then
                    value.PropertyValue = value.PropertyValue
                End If
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox1() As String
            Get
                Return CType(Me("MinRchtxtbox1"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox2() As String
            Get
                Return CType(Me("MinRchtxtbox2"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox3() As String
            Get
                Return CType(Me("MinRchtxtbox3"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox4() As String
            Get
                Return CType(Me("MinRchtxtbox4"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox5() As String
            Get
                Return CType(Me("MinRchtxtbox5"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox6() As String
            Get
                Return CType(Me("MinRchtxtbox6"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox7() As String
            Get
                Return CType(Me("MinRchtxtbox7"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox8() As String
            Get
                Return CType(Me("MinRchtxtbox8"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MinRchtxtbox9() As String
            Get
                Return CType(Me("MinRchtxtbox9"), String)
            End Get
            Set(value As String)
                Me("MinRchtxtbox9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox1() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox1"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox2() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox2"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox3() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox3"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox4() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox4"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox5() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox5"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox6() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox6"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz1Rchtxtbox7() As String
            Get
                Return CType(Me("Wiz1Rchtxtbox7"), String)
            End Get
            Set(value As String)
                Me("Wiz1Rchtxtbox7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz2Rchtxtbox1() As String
            Get
                Return CType(Me("Wiz2Rchtxtbox1"), String)
            End Get
            Set(value As String)
                Me("Wiz2Rchtxtbox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz2Rchtxtbox2() As String
            Get
                Return CType(Me("Wiz2Rchtxtbox2"), String)
            End Get
            Set(value As String)
                Me("Wiz2Rchtxtbox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz2Rchtxtbox3() As String
            Get
                Return CType(Me("Wiz2Rchtxtbox3"), String)
            End Get
            Set(value As String)
                Me("Wiz2Rchtxtbox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz3Rchtxtbox1() As String
            Get
                Return CType(Me("Wiz3Rchtxtbox1"), String)
            End Get
            Set(value As String)
                Me("Wiz3Rchtxtbox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz3Rchtxtbox2() As String
            Get
                Return CType(Me("Wiz3Rchtxtbox2"), String)
            End Get
            Set(value As String)
                Me("Wiz3Rchtxtbox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz3Rchtxtbox3() As String
            Get
                Return CType(Me("Wiz3Rchtxtbox3"), String)
            End Get
            Set(value As String)
                Me("Wiz3Rchtxtbox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz4Rchtxtbox1() As String
            Get
                Return CType(Me("Wiz4Rchtxtbox1"), String)
            End Get
            Set(value As String)
                Me("Wiz4Rchtxtbox1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz4Rchtxtbox2() As String
            Get
                Return CType(Me("Wiz4Rchtxtbox2"), String)
            End Get
            Set(value As String)
                Me("Wiz4Rchtxtbox2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Wiz4Rchtxtbox3() As String
            Get
                Return CType(Me("Wiz4Rchtxtbox3"), String)
            End Get
            Set(value As String)
                Me("Wiz4Rchtxtbox3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk1ChkedList1() As Boolean
            Get
                Return CType(Me("Chk1ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk1ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk1ChkedList2() As Boolean
            Get
                Return CType(Me("Chk1ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk1ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk1ChkedList3() As Boolean
            Get
                Return CType(Me("Chk1ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk1ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk1ChkedList4() As Boolean
            Get
                Return CType(Me("Chk1ChkedList4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk1ChkedList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk1ChkedList5() As Boolean
            Get
                Return CType(Me("Chk1ChkedList5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk1ChkedList5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk1ChkedList6() As Boolean
            Get
                Return CType(Me("Chk1ChkedList6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk1ChkedList6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList1() As Boolean
            Get
                Return CType(Me("Chk2ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList2() As Boolean
            Get
                Return CType(Me("Chk2ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList3() As Boolean
            Get
                Return CType(Me("Chk2ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList4() As Boolean
            Get
                Return CType(Me("Chk2ChkedList4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList5() As Boolean
            Get
                Return CType(Me("Chk2ChkedList5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList6() As Boolean
            Get
                Return CType(Me("Chk2ChkedList6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList7() As Boolean
            Get
                Return CType(Me("Chk2ChkedList7"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk2ChkedList8() As Boolean
            Get
                Return CType(Me("Chk2ChkedList8"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk2ChkedList8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList1() As Boolean
            Get
                Return CType(Me("Chk3ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList2() As Boolean
            Get
                Return CType(Me("Chk3ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList3() As Boolean
            Get
                Return CType(Me("Chk3ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList4() As Boolean
            Get
                Return CType(Me("Chk3ChkedList4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList5() As Boolean
            Get
                Return CType(Me("Chk3ChkedList5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList6() As Boolean
            Get
                Return CType(Me("Chk3ChkedList6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk3ChkedList7() As Boolean
            Get
                Return CType(Me("Chk3ChkedList7"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk3ChkedList7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList1() As Boolean
            Get
                Return CType(Me("Chk4ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList2() As Boolean
            Get
                Return CType(Me("Chk4ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList3() As Boolean
            Get
                Return CType(Me("Chk4ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList4() As Boolean
            Get
                Return CType(Me("Chk4ChkedList4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList5() As Boolean
            Get
                Return CType(Me("Chk4ChkedList5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList6() As Boolean
            Get
                Return CType(Me("Chk4ChkedList6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList7() As Boolean
            Get
                Return CType(Me("Chk4ChkedList7"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList8() As Boolean
            Get
                Return CType(Me("Chk4ChkedList8"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk4ChkedList9() As Boolean
            Get
                Return CType(Me("Chk4ChkedList9"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk4ChkedList9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk5ChkedList1() As Boolean
            Get
                Return CType(Me("Chk5ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk5ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk5ChkedList2() As Boolean
            Get
                Return CType(Me("Chk5ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk5ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk5ChkedList3() As Boolean
            Get
                Return CType(Me("Chk5ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk5ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk6ChkedList1() As Boolean
            Get
                Return CType(Me("Chk6ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk6ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk6ChkedList2() As Boolean
            Get
                Return CType(Me("Chk6ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk6ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk6ChkedList3() As Boolean
            Get
                Return CType(Me("Chk6ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk6ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk6ChkedList4() As Boolean
            Get
                Return CType(Me("Chk6ChkedList4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk6ChkedList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList1() As Boolean
            Get
                Return CType(Me("Chk7ChkedList1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList2() As Boolean
            Get
                Return CType(Me("Chk7ChkedList2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList3() As Boolean
            Get
                Return CType(Me("Chk7ChkedList3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList4() As Boolean
            Get
                Return CType(Me("Chk7ChkedList4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList5() As Boolean
            Get
                Return CType(Me("Chk7ChkedList5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList6() As Boolean
            Get
                Return CType(Me("Chk7ChkedList6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Chk7ChkedList7() As Boolean
            Get
                Return CType(Me("Chk7ChkedList7"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Chk7ChkedList7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk1ChkedCnt() As Integer
            Get
                Return CType(Me("Chk1ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk1ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk2ChkedCnt() As Integer
            Get
                Return CType(Me("Chk2ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk2ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk3ChkedCnt() As Integer
            Get
                Return CType(Me("Chk3ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk3ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk4ChkedCnt() As Integer
            Get
                Return CType(Me("Chk4ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk4ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk5ChkedCnt() As Integer
            Get
                Return CType(Me("Chk5ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk5ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk6ChkedCnt() As Integer
            Get
                Return CType(Me("Chk6ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk6ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Chk7ChkedCnt() As Integer
            Get
                Return CType(Me("Chk7ChkedCnt"), Integer)
            End Get
            Set(value As Integer)
                Me("Chk7ChkedCnt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SaveFlg() As Boolean
            Get
                Return CType(Me("SaveFlg"), Boolean)
            End Get
            Set(value As Boolean)
                Me("SaveFlg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FileDir() As String
            Get
                Return CType(Me("FileDir"), String)
            End Get
            Set(value As String)
                Me("FileDir") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property LicenseKey1() As String
            Get
                Return CType(Me("LicenseKey1"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("未登録")> _
        Public Property LicenseKey2() As String
            Get
                Return CType(Me("LicenseKey2"), String)
            End Get
            Set(value As String)
                Me("LicenseKey2") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8080/help.html")> _
        Public ReadOnly Property HelpUrl() As String
            Get
                Return CType(Me("HelpUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8080/kousin.html")> _
        Public ReadOnly Property KousinUrl() As String
            Get
                Return CType(Me("KousinUrl"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.StartupTool.My.MySettings
            Get
                Return Global.StartupTool.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
