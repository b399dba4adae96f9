Namespace My

    ' The user-scoped settings that Form1 restores when it loads and writes back when it closes.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12")> _
        Public Property Rate() As String
            Get
                Return CType(Me("Rate"), String)
            End Get
            Set(value As String)
                Me("Rate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12000")> _
        Public Property SellPrice() As String
            Get
                Return CType(Me("SellPrice"), String)
            End Get
            Set(value As String)
                Me("SellPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1800")> _
        Public Property DeliverySeller() As String
            Get
                Return CType(Me("DeliverySeller"), String)
            End Get
            Set(value As String)
                Me("DeliverySeller") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2500")> _
        Public Property DeliveryCustomer() As String
            Get
                Return CType(Me("DeliveryCustomer"), String)
            End Get
            Set(value As String)
                Me("DeliveryCustomer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("200")> _
        Public Property BoxFee() As String
            Get
                Return CType(Me("BoxFee"), String)
            End Get
            Set(value As String)
                Me("BoxFee") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property RadioButton_Seller() As Boolean
            Get
                Return CType(Me("RadioButton_Seller"), Boolean)
            End Get
            Set(value As Boolean)
                Me("RadioButton_Seller") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property chkWindowForm() As Boolean
            Get
                Return CType(Me("chkWindowForm"), Boolean)
            End Get
            Set(value As Boolean)
                Me("chkWindowForm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property chkCoupangStart() As Boolean
            Get
                Return CType(Me("chkCoupangStart"), Boolean)
            End Get
            Set(value As Boolean)
                Me("chkCoupangStart") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
