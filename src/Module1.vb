Module Module1

    ''' <summary>
    ''' Shared program-wide; starts as Nothing until assigned.
    ''' </summary>
    Public _member_name As String
    Public _member_name_title As String
    ''' <summary>
    ''' Preset text, but public and reassignable anywhere.
    ''' </summary>
    Public g_pro As String = "Super Soomm 2.0 | sample-site.example"

End Module
