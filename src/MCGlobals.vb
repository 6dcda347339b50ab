''' <summary>
''' The signed-in user's rights in the asset module. The larger program sets them at sign-in; here
''' the start (My.Application) grants them.
''' </summary>
Module MCGlobals
    Public AllowAdd As Boolean
    Public AllowUpdate As Boolean
    Public AllowDelete As Boolean
End Module
