''' <summary>
''' Holds process-wide values as public module fields, so any code in the program can read or
''' overwrite them directly; none has an initializer, so each String starts as Nothing and
''' BypassProxy as False.
''' </summary>
Module Globals
    Public myUsername As String
    Public myPassword As String
    Public ProxyServerAdd As String
    Public BypassProxy As Boolean

    ' Globally Screen _Name for User
    Public Screen_NameG As String

    'Profile Globals used for notifications
    Public p_Name As String
    Public p_Username As String
    ''' <summary>
    ''' The counts here and p_StatusesCount are Strings, so arithmetic or comparison needs a numeric
    ''' conversion first.
    ''' </summary>
    Public p_Followers As String
    Public p_Followings As String
    Public Profile_Back_Color As String
    Public Profile_BK_Color As String
    Public Profile_Link_Color As String
    Public Profile_Text_Color As String
    Public Profile_Sidebar_Fill As String
    Public Profile_Sidebar_Border As String
    Public p_Device As String
    Public p_Location As String
    Public p_Description As String
    Public p_PhoneNum As String
    Public p_EmailAdd As String
    Public p_URL As String
    Public p_ID As String
    Public p_favorites As String
    Public p_ImageURL As String
    Public p_StatusesCount As String
End Module
