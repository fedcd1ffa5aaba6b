Namespace Global.Perfect.Common.Constants

    Public Class SysOption

        Private Shared m_Language As String = "VN"

        ''' <summary>
        ''' The user's language, "VN" or "EN"; the host sets it.
        ''' </summary>
        Public Shared Property Language() As String
            Get
                Return m_Language
            End Get
            Set(ByVal value As String)
                m_Language = value
            End Set
        End Property

    End Class

End Namespace
