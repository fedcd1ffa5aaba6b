Namespace Global.Perfect.ERP

    ''' <summary>
    ''' A role: one row of table SYS_GROUP.
    ''' </summary>
    Public Class SYS_GROUP

        ''' <summary>
        ''' Key of the role. xucGroupAdd26 reads, updates and deletes rows by it, and an empty value
        ''' makes its SetData show empty fields.
        ''' </summary>
        Private m_Group_ID As String
        Private m_Group_Name As String
        ''' <summary>
        ''' English name, stored beside Group_Name; the editor trims both when it reads them back.
        ''' </summary>
        Private m_Group_NameEn As String
        Private m_Description As String
        ''' <summary>
        ''' False in a new instance; a NULL Active column is loaded as False as well.
        ''' </summary>
        Private m_Active As Boolean

        ''' <summary>
        ''' The string properties start as Nothing, and a TextBox given Nothing shows empty text, so
        ''' SetData(New SYS_GROUP) clears the editor.
        ''' </summary>
        Public Property Group_ID() As String
            Get
                Return m_Group_ID
            End Get
            Set(ByVal value As String)
                m_Group_ID = value
            End Set
        End Property

        Public Property Group_Name() As String
            Get
                Return m_Group_Name
            End Get
            Set(ByVal value As String)
                m_Group_Name = value
            End Set
        End Property

        Public Property Group_NameEn() As String
            Get
                Return m_Group_NameEn
            End Get
            Set(ByVal value As String)
                m_Group_NameEn = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return m_Description
            End Get
            Set(ByVal value As String)
                m_Description = value
            End Set
        End Property

        Public Property Active() As Boolean
            Get
                Return m_Active
            End Get
            Set(ByVal value As Boolean)
                m_Active = value
            End Set
        End Property

    End Class

End Namespace
