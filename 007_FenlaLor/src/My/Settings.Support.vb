Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The SMTP server DiaEmailSupport sends the support request through: a local server unless
        ''' the program's .config names another. Application settings, as nothing assigns them: Mono's
        ''' Save writes a user setting that was never assigned as empty.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property SupportMailServer() As String
            Get
                Return CType(Me("SupportMailServer"), String)
            End Get
            Set(ByVal value As String)
                Me("SupportMailServer") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("25")> _
        Public Property SupportMailPort() As Integer
            Get
                Return CType(Me("SupportMailPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SupportMailPort") = value
            End Set
        End Property

    End Class
End Namespace
